''' <summary>
''' Hover panel of the antivirus icon on the dock: the icon and the name of the running antivirus.
''' </summary>
Public Class avpan
    Inherits System.Windows.Forms.Form

    Friend PictureBox1 As New PictureBox With {.Location = New Point(8, 8), .Size = New Size(32, 32), .SizeMode = PictureBoxSizeMode.Zoom}
    Friend Label1 As New Label With {.Location = New Point(48, 8), .Size = New Size(170, 40)}

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.StartPosition = FormStartPosition.Manual
        Me.ClientSize = New Size(226, 56)
        Me.Controls.Add(PictureBox1)
        Me.Controls.Add(Label1)
    End Sub

    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

    ' Opens just above the mouse, which is on the dock icon.
    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        If Me.Visible Then Me.Location = New Point(Cursor.Position.X - Me.Width \ 2, Cursor.Position.Y - Me.Height - 24)
        MyBase.OnVisibleChanged(e)
    End Sub
End Class
