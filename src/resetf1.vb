''' <summary>
''' Window opened by "Reload F1".
''' </summary>
Public Class resetf1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Reload F1"
        Me.Size = New Size(480, 320)
    End Sub
End Class
