''' <summary>
''' New file dialog: TextBox1 is the file name and TextBox2 its content. result is "write" after OK.
''' </summary>
Public Class fmgrv2_cnf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caller's only signal: "write" after OK and empty after Cancel. Closing with the close
    ''' box leaves the value as it was, which is empty for a new dialog. The dialog only sets this
    ''' flag; it does not write the name or the content itself.
    ''' </summary>
    Public result As String = ""
    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .Size = New Size(470, 36), .Font = New Font("Calibri", 16.0!), .Text = "fmgrv2 // Create New File"}
    Friend WithEvents Label2 As New Label With {.Location = New Point(14, 52), .Size = New Size(468, 20), .Text = "File name:"}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(16, 74), .Size = New Size(464, 24)}
    Friend WithEvents Label3 As New Label With {.Location = New Point(14, 106), .Size = New Size(468, 20), .Text = "Content:"}
    Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(16, 128), .Size = New Size(464, 180), .Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}
    Friend WithEvents Button1 As New Button With {.Location = New Point(362, 318), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "OK"}
    Friend WithEvents Button2 As New Button With {.Location = New Point(236, 318), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Cancel"}

    Public Sub New()
        Me.Text = "fmgrv2"
        Me.ClientSize = New Size(494, 366)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Escape maps to Cancel. No AcceptButton is set, so Enter does not confirm the dialog, and
        ' in the multiline content box it adds a line.
        Me.CancelButton = Button2
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(TextBox2)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' OK does not check TextBox1. An empty file name still returns "write", so the caller must
        ' handle blank names.
        result = "write"
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        result = ""
        Me.Close()
    End Sub
End Class
