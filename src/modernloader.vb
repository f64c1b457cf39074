''' <summary>
''' Loading window; Form1 writes "DigDown: &lt;app&gt;" into label2 while it is visible.
''' </summary>
Public Class modernloader
    Inherits System.Windows.Forms.Form

    Friend label2 As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = "Loading..."}

    Public Sub New()
        Me.Text = "Loading"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(300, 80)
        Me.Controls.Add(label2)
    End Sub
End Class
