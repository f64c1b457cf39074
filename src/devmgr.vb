''' <summary>
''' Window opened by "devmgr".
''' </summary>
Public Class devmgr
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "devmgr"
        Me.Size = New Size(480, 320)
    End Sub
End Class
