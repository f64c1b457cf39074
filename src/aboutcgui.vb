''' <summary>
''' Product Information / About: the program's name and version.
''' </summary>
Public Class aboutcgui
    Inherits System.Windows.Forms.Form

    Friend Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(296, 40)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(233, 60), .Size = New Size(75, 25), .Text = "OK"}

    Public Sub New()
        Me.Text = "Product Information / About..."
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(320, 95)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Button1)
        ' The name and version come from Form1's default instance and are read once, when this
        ' form is built.
        Label1.Text = Form1.appname & " " & Form1.appver
    End Sub

    ''' <summary>
    ''' OK only closes this window.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
