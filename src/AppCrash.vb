''' <summary>
''' Crash report window. Tag names the program that failed and TextBox1 holds the report.
''' allowUnblock = False means the report can only be closed, not unblocked to carry on.
''' </summary>
Public Class AppCrash
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a topmost, fixed-size dialog for a failed program. On Load it builds the header from
    ''' Tag, may relabel the button, and logs the report text. Set Tag, TextBox1.Text and
    ''' allowUnblock before showing the form, because Load reads them only once.
    ''' </summary>
    Public allowUnblock As Boolean = True
    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .Size = New Size(560, 36), .Font = New Font("Calibri", 18.0!)}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(14, 56), .Size = New Size(556, 190), .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .BackColor = Color.FromArgb(40, 40, 40), .ForeColor = Color.White, .Text = "A problem occurred and the program was stopped."}
    Friend WithEvents Button1 As New Button With {.Location = New Point(450, 256), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Close"}

    Public Sub New()
        Me.Text = "Application Error"
        Me.ClientSize = New Size(584, 304)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.Controls.Add(Label1)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub AppCrash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Convert.ToString turns a Tag of Nothing into an empty string, so the header still shows.
        Label1.Text = Convert.ToString(Me.Tag) & " has encountered a problem"
        If allowUnblock = True Then Button1.Text = "Unblock"
        ' Logs whatever TextBox1 holds at Load, which is the default message unless the caller
        ' replaced it.
        ICEngine.log("[AppCrash] [" & Convert.ToString(Me.Tag) & "] " & TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Closes the form whether the button reads "Close" or "Unblock".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
