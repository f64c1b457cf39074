''' <summary>
''' Open with Arguments: runs the program in appdir with the arguments typed in TextBox1.
''' </summary>
Public Class rpg
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(470, 20), .Text = "Program:"}
    ''' <summary>
    ''' Program path, passed on unchecked when Run is clicked.
    ''' </summary>
    Friend WithEvents appdir As New TextBox With {.Location = New Point(14, 34), .Size = New Size(466, 24)}
    Friend WithEvents Label2 As New Label With {.Location = New Point(12, 66), .Size = New Size(470, 20), .Text = "Arguments:"}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(14, 88), .Size = New Size(466, 24)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(360, 124), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Run"}
    Friend WithEvents Button2 As New Button With {.Location = New Point(234, 124), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Cancel"}

    Public Sub New()
        Me.Text = "Open with Arguments"
        Me.ClientSize = New Size(494, 172)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.AcceptButton = Button1
        ' Escape triggers Cancel, which closes the dialog without running anything.
        Me.CancelButton = Button2
        Me.Controls.Add(Label1)
        Me.Controls.Add(appdir)
        Me.Controls.Add(Label2)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both boxes are passed to ICEngine.startProc as typed, and the dialog closes afterwards.
        ' An empty arguments box gives an empty string. Enter triggers this handler through
        ' AcceptButton.
        ICEngine.startProc(appdir.Text, TextBox1.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
