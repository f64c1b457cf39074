''' <summary>
''' Editor for the text file in configlocation (set before Show): Load reads it into TextBox1 and
''' Save writes TextBox1 back to it.
''' </summary>
Public Class advSampleConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the file to edit. It must be set before Show, because Load reads it only once. Save
    ''' writes to whatever path it holds when the button is clicked.
    ''' </summary>
    Public configlocation As String = ""
    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Font = New Font("Consolas", 10.0!)}
    Friend WithEvents Button1 As New Button With {.Dock = DockStyle.Bottom, .Height = 34, .FlatStyle = FlatStyle.Flat, .Text = "Save"}

    Public Sub New()
        Me.Text = "Configuration Editor"
        Me.ClientSize = New Size(600, 420)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub advSampleConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Configuration Editor | " & configlocation
        ' Reads only when ICEngine.CheckForFile accepts the path. Otherwise the box stays empty,
        ' and a later Save creates or replaces the file with that text.
        If ICEngine.CheckForFile(configlocation) Then
            Try
                TextBox1.Text = My.Computer.FileSystem.ReadAllText(configlocation)
            Catch ex As Exception
                ICEngine.errorHandler("Configuration Editor", "Unable to read " & configlocation & ": " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Passing False overwrites rather than appends, so after a successful save the file
            ' holds exactly TextBox1's text.
            My.Computer.FileSystem.WriteAllText(configlocation, TextBox1.Text, False)
            ' The confirmation stays up for 3000 ms; a failed write goes to the error handler
            ' instead.
            ICEngine.timedInformationBox("Configuration Editor", "Saved " & configlocation, 3000)
        Catch ex As Exception
            ICEngine.errorHandler("Configuration Editor", "Unable to save " & configlocation & ": " & ex.Message)
        End Try
    End Sub
End Class
