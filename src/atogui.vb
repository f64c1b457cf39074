''' <summary>
''' Window opened by "Activate Windows".
''' </summary>
Public Class atogui
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Activate Windows"
        Me.Size = New Size(480, 320)
    End Sub
End Class
