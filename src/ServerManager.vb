''' <summary>
''' CoreGUI Server Manager; CoreSettings opens it on TabStorage1 or TabPage3.
''' </summary>
Public Class ServerManager
    Inherits System.Windows.Forms.Form

    Friend TabControl1 As New TabControl With {.Dock = DockStyle.Fill}
    Friend TabStorage1 As New TabPage With {.Text = "Storage"}
    Friend TabPage3 As New TabPage With {.Text = "TabPage3"}

    Public Sub New()
        Me.Text = "CoreGUI Server Manager"
        Me.Size = New Size(640, 420)
        TabControl1.TabPages.Add(TabStorage1)
        TabControl1.TabPages.Add(TabPage3)
        Me.Controls.Add(TabControl1)
    End Sub
End Class
