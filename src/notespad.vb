''' <summary>
''' Plain text editor: File > New, Open..., Save, Save As... and Exit.
''' </summary>
Public Class notespad
    Inherits System.Windows.Forms.Form

    ''' <summary>The file being edited; empty until the text is opened from or saved to a file.</summary>
    Public filepath As String = ""
    ''' <summary>
    ''' With AcceptsTab, Tab inserts a tab character instead of moving focus out of the editor.
    ''' </summary>
    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .AcceptsReturn = True, .AcceptsTab = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Font = New Font("Consolas", 10.0!)}
    Friend WithEvents MenuStrip1 As New MenuStrip
    Friend WithEvents FileToolStripMenuItem As New ToolStripMenuItem With {.Text = "File"}
    Friend WithEvents NewToolStripMenuItem As New ToolStripMenuItem With {.Text = "New"}
    Friend WithEvents OpenToolStripMenuItem As New ToolStripMenuItem With {.Text = "Open..."}
    Friend WithEvents SaveToolStripMenuItem As New ToolStripMenuItem With {.Text = "Save"}
    Friend WithEvents SaveAsToolStripMenuItem As New ToolStripMenuItem With {.Text = "Save As..."}
    Friend WithEvents ExitToolStripMenuItem As New ToolStripMenuItem With {.Text = "Exit"}

    Public Sub New()
        Me.Text = "Notepad"
        Me.ClientSize = New Size(640, 440)
        Me.StartPosition = FormStartPosition.CenterScreen
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {NewToolStripMenuItem, OpenToolStripMenuItem, SaveToolStripMenuItem, SaveAsToolStripMenuItem, ExitToolStripMenuItem})
        MenuStrip1.Items.Add(FileToolStripMenuItem)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(MenuStrip1)
        Me.MainMenuStrip = MenuStrip1
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        ' New clears the text without asking about unsaved changes. It also forgets the path, so
        ' the next Save asks for a file.
        TextBox1.Clear()
        filepath = ""
        Me.Text = "Notepad"
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Using dlg As New OpenFileDialog With {.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"}
            If dlg.ShowDialog() = DialogResult.OK Then
                Try
                    ' The path and title change only after a successful read. If opening fails,
                    ' the editor keeps both its old text and its old save target.
                    TextBox1.Text = My.Computer.FileSystem.ReadAllText(dlg.FileName)
                    filepath = dlg.FileName
                    Me.Text = "Notepad | " & filepath
                Catch ex As Exception
                    ICEngine.errorHandler("Notepad", "Unable to open " & dlg.FileName & ": " & ex.Message)
                End Try
            End If
        End Using
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' Save and Save As work through each other. Save with no path clicks Save As, which sets
        ' the path and clicks Save again, and the write happens in that second call. Exit Sub
        ' keeps the first call from writing to an empty path. Cancelling the Save As dialog writes
        ' nothing.
        If filepath = "" Then
            SaveAsToolStripMenuItem.PerformClick()
            Exit Sub
        End If
        Try
            ' False overwrites the file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(filepath, TextBox1.Text, False)
        Catch ex As Exception
            ICEngine.errorHandler("Notepad", "Unable to save " & filepath & ": " & ex.Message)
        End Try
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        Using dlg As New SaveFileDialog With {.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"}
            If dlg.ShowDialog() = DialogResult.OK Then
                ' The path and title change before the write happens. If the write fails, the
                ' editor still points at the new file.
                filepath = dlg.FileName
                Me.Text = "Notepad | " & filepath
                SaveToolStripMenuItem.PerformClick()
            End If
        End Using
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closes without checking for unsaved changes.
        Me.Close()
    End Sub
End Class
