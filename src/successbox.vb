''' <summary>
''' Message box: Label1 is the title and Label2 the text; OK closes it. Also used for errors, so
''' callers set Label2 (and Label1) before Show.
''' </summary>
Public Class successbox
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .AutoSize = True, .Font = New Font("Calibri", 20.0!), .Text = "Success"}
    Friend WithEvents Label2 As New Label With {.Location = New Point(14, 60), .Size = New Size(460, 90), .Font = New Font("Calibri", 12.0!), .Text = "The operation completed successfully."}
    Friend WithEvents Button1 As New Button With {.Location = New Point(354, 160), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "OK"}

    Public Sub New()
        Me.Text = "CoreGUI"
        Me.ClientSize = New Size(486, 208)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.AcceptButton = Button1
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
