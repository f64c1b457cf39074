''' <summary>
''' Adds a program for an extension (TextBox2, without the dot) to
''' c:\cgui\programs\openwithcgui\ext\&lt;ext&gt;\ext.conf, which OpenWithCGUI reads: line 1 holds the
''' comma-separated names and line 2 the matching program paths.
''' </summary>
Public Class ExtensionAssociationEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(470, 20), .Text = "Application name:"}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(14, 34), .Size = New Size(466, 24)}
    Friend WithEvents Label2 As New Label With {.Location = New Point(12, 66), .Size = New Size(470, 20), .Text = "Extension:"}
    Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(14, 88), .Size = New Size(466, 24)}
    Friend WithEvents Label3 As New Label With {.Location = New Point(12, 120), .Size = New Size(470, 20), .Text = "Application path:"}
    Friend WithEvents TextBox3 As New TextBox With {.Location = New Point(14, 142), .Size = New Size(466, 24)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(360, 178), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Add"}
    Friend WithEvents Button2 As New Button With {.Location = New Point(234, 178), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Cancel"}

    Public Sub New()
        Me.Text = "Add an application to this extension"
        Me.ClientSize = New Size(494, 226)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.CancelButton = Button2
        Me.Controls.Add(Label1)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(TextBox2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(TextBox3)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The extension becomes a folder name, so "txt" gives
        ' c:\cgui\programs\openwithcgui\ext\txt\ext.conf.
        Dim extdir As String = "c:\cgui\programs\openwithcgui\ext\" + TextBox2.Text
        Dim conf As String = extdir + "\ext.conf"
        Dim names As String = TextBox1.Text
        Dim paths As String = TextBox3.Text
        Try
            ' Only an existing conf is merged; otherwise the folder is created first so the write
            ' below has somewhere to go.
            If CheckForFile(conf) Then
                ' Keeps the existing entries and adds this one at the end of both lines.
                Dim lines() As String = My.Computer.FileSystem.ReadAllText(conf).Replace(vbCr, "").Split(vbLf)
                ' Names and paths are paired by their position in the comma-separated lists, so an
                ' entry must not contain a comma. With fewer than two lines, the old content is
                ' dropped and only the new entry is written.
                If lines.Length > 1 Then
                    ' For example, "Notepad" plus "Paint" gives "Notepad,Paint", and the paths
                    ' line grows the same way.
                    names = lines(0) + "," + names
                    paths = lines(1) + "," + paths
                End If
            Else
                My.Computer.FileSystem.CreateDirectory(extdir)
            End If
            ' The False argument overwrites the file, so only these two lines remain and any third
            ' line is lost.
            My.Computer.FileSystem.WriteAllText(conf, names + Environment.NewLine + paths, False)
            log("[ExtensionAssociationEditor] Added " + TextBox1.Text + " (" + TextBox3.Text + ") for ." + TextBox2.Text)
            ' The dialog closes only after a successful write; on an exception it stays open with
            ' its fields intact.
            Me.Close()
        Catch ex As Exception
            errorHandler("Extension Association Editor", "Unable to write " + conf + ": " + ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
