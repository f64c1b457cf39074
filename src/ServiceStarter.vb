''' <summary>
''' Window opened by "CSH".
''' </summary>
Public Class ServiceStarter
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "CSH"
        Me.Size = New Size(480, 320)
    End Sub
End Class
