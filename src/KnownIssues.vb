''' <summary>
''' Window opened by "Known Issues".
''' </summary>
Public Class KnownIssues
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Known Issues"
        Me.Size = New Size(480, 320)
    End Sub
End Class
