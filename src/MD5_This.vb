''' <summary>
''' MD5 hash viewer: Button1 shows ICEngine.eMD5this of the file path in TextBox1.
''' </summary>
Public Class MD5_This
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(470, 20), .Text = "File:"}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(14, 34), .Size = New Size(466, 24)}
    Friend WithEvents Label2 As New Label With {.Location = New Point(12, 66), .Size = New Size(470, 20), .Text = "MD5:"}
    ''' <summary>
    ''' Read-only and in a fixed-width font, so the 32-character hash can be copied but not edited.
    ''' </summary>
    Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(14, 88), .Size = New Size(466, 24), .ReadOnly = True, .Font = New Font("Consolas", 10.0!)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(360, 124), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "MD5 This"}

    Public Sub New()
        Me.Text = "MD5 This"
        Me.ClientSize = New Size(494, 172)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Pressing Enter in the path box runs the same hash as clicking the button.
        Me.AcceptButton = Button1
        Me.Controls.Add(Label1)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(TextBox2)
        Me.Controls.Add(Button1)
    End Sub

    ''' <summary>
    ''' An empty or bad path makes eMD5this throw; the error goes to a message box and TextBox2
    ''' keeps its previous hash.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            TextBox2.Text = ICEngine.eMD5this(TextBox1.Text)
        Catch ex As Exception
            ICEngine.errorHandler("MD5 This", "Unable to hash " & TextBox1.Text & ": " & ex.Message)
        End Try
    End Sub
End Class
