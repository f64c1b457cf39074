''' <summary>
''' Lowdll: asks for the location of a DLL and the name of the application in it, and hands both to Form1.lowDLL.
''' </summary>
Public Class lowDLL
    Inherits System.Windows.Forms.Form

    Friend Label1 As New Label With {.Location = New Point(12, 12), .AutoSize = True, .Text = "DLL location"}
    Friend TextBox1 As New TextBox With {.Location = New Point(12, 30), .Size = New Size(336, 20)}
    Friend Label2 As New Label With {.Location = New Point(12, 58), .AutoSize = True, .Text = "Application name"}
    Friend TextBox2 As New TextBox With {.Location = New Point(12, 76), .Size = New Size(336, 20)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(273, 106), .Size = New Size(75, 25), .Text = "Load"}

    Public Sub New()
        Me.Text = "Lowdll"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(360, 140)
        Me.Controls.AddRange(New Control() {Label1, TextBox1, Label2, TextBox2, Button1})
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.lowDLL(TextBox1.Text, TextBox2.Text, True)
        Me.Close()
    End Sub
End Class
