''' <summary>
''' Install Additional Features window, opened by CoreSettings' Manage button.
''' </summary>
Public Class installaddfeat
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Install Additional Features"
        Me.Size = New Size(480, 320)
    End Sub
End Class
