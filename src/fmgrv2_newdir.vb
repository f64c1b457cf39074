''' <summary>
''' Name prompt for a new folder or a rename. gotnm holds the name typed on OK, or "declined" when
''' the prompt is cancelled or closed.
''' </summary>
Public Class fmgrv2_newdir
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "declined" is the sentinel for no answer. It is also the starting value, so closing with the
    ''' close box counts as a cancel. A name typed as declined cannot be told apart from a cancel.
    ''' </summary>
    Public gotnm As String = "declined"
    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .Size = New Size(470, 36), .Font = New Font("Calibri", 16.0!), .Text = "fmgrv2 // New Folder"}
    Friend WithEvents Label2 As New Label With {.Location = New Point(14, 56), .Size = New Size(468, 40), .Font = New Font("Calibri", 11.0!), .Text = "Type a name for the new folder:"}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(16, 100), .Size = New Size(464, 24)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(362, 140), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "OK"}
    Friend WithEvents Button2 As New Button With {.Location = New Point(236, 140), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Cancel"}

    Public Sub New()
        Me.Text = "fmgrv2"
        Me.ClientSize = New Size(494, 188)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Enter in TextBox1 triggers Button1 and Escape triggers Button2, so both keys give the
        ' same results as the buttons.
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Copies the text exactly as typed, with no trimming or checks. An empty box returns an
        ' empty string, not "declined".
        gotnm = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        gotnm = "declined"
        Me.Close()
    End Sub
End Class
