''' <summary>
''' Window opened by "Install/UnInstall CoreGUI".
''' </summary>
Public Class Setupz1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Install/UnInstall CoreGUI"
        Me.Size = New Size(480, 320)
    End Sub
End Class
