''' <summary>
''' Displays a text file in a window. init shows the form first, then checks the path and loads the
''' whole file into TextBox1, titling the window with the path. A missing file goes to errorHandler,
''' and a read failure is only logged, so in both cases the window stays open with its earlier text.
''' </summary>
Public Class parsetext
    Private Sub parsetext_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        log("[parsetext] welcome to parsetext.")
        log("[parsetext] if no init has started, you'll just get 3 dots. Review ongoingthing log for further information")
    End Sub
    Sub init(file As String)
        log("[parsetext] init called, vardump file: " & file)
        Me.Show()
        log("[parsetext] validating file...")
        If CheckForFile(file) = True Then
            log("[parsetext] Checked, it exists. Attempt read...")
            Try
                Me.TextBox1.Text = My.Computer.FileSystem.ReadAllText(file)
                Me.Text = "parsetext | " & file
                log("[parsetext] init finished!")
            Catch ex As Exception
                log("[parsetext] an error occurred loading the file..." & ex.Message)
            End Try
        Else
            errorHandler("parsetext text viewer", "The file requested could not be found. It may have been moved or deleted.")
        End If
        log("[parsetext] existing initialisation sub...")
    End Sub
End Class
