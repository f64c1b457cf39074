''' <summary>
''' Properties of the file or folder in fileprop (set before Show): name, location, type, size and
''' dates.
''' </summary>
Public Class fprop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path to describe. It must be set before Show, because Load reads it only once.
    ''' </summary>
    Public fileprop As String = ""
    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .BackColor = Color.FromArgb(25, 25, 25), .ForeColor = Color.White, .Font = New Font("Consolas", 10.0!)}
    Friend WithEvents Button1 As New Button With {.Dock = DockStyle.Bottom, .Height = 34, .FlatStyle = FlatStyle.Flat, .Text = "Close"}

    Public Sub New()
        Me.Text = "Properties"
        Me.ClientSize = New Size(460, 260)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub fprop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim nl = Environment.NewLine
        Try
            ' Folders are tested first. A path that is neither a folder nor a file gets the "does
            ' not exist" text instead of any properties.
            If IO.Directory.Exists(fileprop) Then
                Dim d As New IO.DirectoryInfo(fileprop)
                Me.Text = "Properties | " & d.Name
                Dim size As Long = 0
                Dim sizeText As String
                Try
                    ' Adds up the length of every file in all subfolders. Any exception during the
                    ' walk, such as a folder it may not read, drops the whole total and shows
                    ' "Unknown" with the message. Files of 1,200 and 34,000 bytes show "35,200
                    ' bytes", with separators following the current culture.
                    For Each f As IO.FileInfo In d.GetFiles("*", IO.SearchOption.AllDirectories)
                        size += f.Length
                    Next
                    sizeText = size.ToString("N0") & " bytes"
                Catch ex As Exception
                    sizeText = "Unknown (" & ex.Message & ")"
                End Try
                TextBox1.Text = "Name:      " & d.Name & nl & "Location:  " & d.FullName & nl & "Type:      Folder" & nl &
                    "Size:      " & sizeText & nl & "Created:   " & d.CreationTime.ToString & nl &
                    "Modified:  " & d.LastWriteTime.ToString & nl & "Accessed:  " & d.LastAccessTime.ToString
            ElseIf IO.File.Exists(fileprop) Then
                Dim f As New IO.FileInfo(fileprop)
                Me.Text = "Properties | " & f.Name
                ' Extension includes its dot, so notes.txt shows ".txt File", and a name with no
                ' extension shows just " File".
                TextBox1.Text = "Name:      " & f.Name & nl & "Location:  " & f.FullName & nl & "Type:      " & f.Extension & " File" & nl &
                    "Size:      " & f.Length.ToString("N0") & " bytes" & nl & "Created:   " & f.CreationTime.ToString & nl &
                    "Modified:  " & f.LastWriteTime.ToString & nl & "Accessed:  " & f.LastAccessTime.ToString & nl &
                    "Read-only: " & f.IsReadOnly.ToString
            Else
                TextBox1.Text = "The file or folder " & fileprop & " does not exist or has been moved."
            End If
        Catch ex As Exception
            ' Catches failures reading the folder or file details and replaces the whole text with
            ' this message.
            TextBox1.Text = "Unable to read the properties of " & fileprop & ": " & ex.Message
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
