''' <summary>
''' Dimmed backdrop shown behind confrestzdrp. RS holds the answer given there (True = Yes).
''' Callers use the default instance: Show, ShowDialog a confrestzdrp, read RS, then Close.
''' </summary>
Public Class STRES
    Inherits System.Windows.Forms.Form

    Public RS As Boolean = False

    Public Sub New()
        Me.Text = "CoreGUI"
        Me.FormBorderStyle = FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
        Me.BackColor = Color.Black
        Me.Opacity = 0.6
        Me.ShowInTaskbar = False
    End Sub
End Class
