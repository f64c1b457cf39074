''' <summary>
''' Window opened by "Wallpaper".
''' </summary>
Public Class CHWP32BROWSER
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Wallpaper"
        Me.Size = New Size(480, 320)
    End Sub
End Class
