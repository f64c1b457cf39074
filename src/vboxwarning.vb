''' <summary>
''' Warning that CoreGUI runs in a virtual machine; Form1.Startup appends the kind of machine to Text.
''' </summary>
Public Class vboxwarning
    Inherits System.Windows.Forms.Form

    Friend Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(356, 60), .Text = "CoreGUI is running in a virtual machine. Some features may not work as expected."}
    Friend WithEvents Button1 As New Button With {.Location = New Point(293, 80), .Size = New Size(75, 25), .Text = "OK"}

    Public Sub New()
        Me.Text = "Virtual Machine Detected"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(380, 115)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
