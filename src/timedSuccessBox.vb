''' <summary>
''' Information box that closes itself when Timer1 ticks. Timer1 starts in Load, so a caller sets
''' Timer1.Interval before Show, or stops Timer1 after Show to keep the box open.
''' </summary>
Public Class timedSuccessBox
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Dock = DockStyle.Top, .Height = 40, .Font = New Font("Calibri", 14.0!), .Text = "Information"}
    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .BorderStyle = BorderStyle.None, .BackColor = Color.FromArgb(25, 25, 25), .ForeColor = Color.White}
    Friend WithEvents ProgressBar1 As New ProgressBar With {.Dock = DockStyle.Bottom, .Height = 8, .Style = ProgressBarStyle.Marquee}
    Friend WithEvents Timer1 As New Timer With {.Interval = 5000}

    Public Sub New()
        Me.Text = "Information"
        Me.ClientSize = New Size(420, 180)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(ProgressBar1)
        Me.Controls.Add(Label1)
    End Sub

    Private Sub timedSuccessBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
