''' <summary>
''' Downloads four support files into folders under c:\cgui, skipping any file already on disk, and
''' posts progress lines to curstat. The stpause timer delays the start and then calls iAD, while
''' Timer1 animates the status label on its own. Every failure goes through unsignedCrash, which
''' reads the shared unsignedAppCrashLog field, so that field is set first. Success shows a
''' successbox, failure an AppCrash form, and either way this form closes.
''' </summary>
Public Class InstAdDep_S1
    Public UnsignedAppCrashTag As String = "Additional Dependancies Installer"
    ''' <summary>
    ''' Fallback text for unsignedCrash; each error path in iAD assigns its own message first.
    ''' </summary>
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    ''' <summary>
    ''' Opens an AppCrash form tagged with this installer's name, appends the current log text to
    ''' its TextBox1, shows it, then closes this form.
    ''' </summary>
    Public Sub unsignedCrash()
        Dim crashReport As New AppCrash
        crashReport.Tag = UnsignedAppCrashTag
        crashReport.TextBox1.AppendText(Environment.NewLine & unsignedAppCrashLog)
        crashReport.Show()
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Tag counts dots: from 0 it appends a dot on five ticks (Tag 0 to 4), and on the sixth
        ' tick, with Tag at 5, resets text and counter.
        If Timer1.Tag > 4 Then
            Label1.Text = "Installing Additional Dependancies"
            Timer1.Tag = 0
        Else
            Label1.Text = Label1.Text & "."
            Timer1.Tag = Timer1.Tag + 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the downloads in a fixed order, each guarded by FileExists so a rerun fetches only what
    ''' is missing. A missing autostart folder is created and iAD starts over, repeating the opening
    ''' progress lines.
    ''' </summary>
    Public Async Sub iAD()
        curstat.AppendText(Environment.NewLine & "Welcome to iAD...")
        curstat.AppendText(Environment.NewLine & "Defining...")
        Dim autostartDir As String = "c:\cgui\autostart"
        curstat.AppendText(Environment.NewLine() & "Checking for existing files..")
        Try
            'catcher
            curstat.AppendText(Environment.NewLine & "Catcher enabled.")
            curstat.AppendText(Environment.NewLine & "Verifying folder directories...")
            If My.Computer.FileSystem.DirectoryExists(autostartDir) Then
                Try
                    curstat.AppendText(Environment.NewLine & "Downloading files...0 of 3")
                    If My.Computer.FileSystem.FileExists("c:\cgui\autostart\cguiwp32.exe") Then
                        curstat.AppendText(Environment.NewLine & "Downloading files...0 of 3...File already exists!")
                    Else
                        ' DownloadFile blocks, so it runs on a pool thread; awaiting it resumes on
                        ' the form's thread before curstat is touched again.
                        Await Task.Run(Sub() My.Computer.Network.DownloadFile(My.Settings.AdDepBaseAddress & "/instadl/ai/cgui/cguiwp32/v1.0.5%20dev/cguiwp32.exe", "c:\cgui\autostart\cguiwp32.exe"))
                    End If
                    curstat.AppendText(Environment.NewLine & "Downloading files...1 of 3")
                    If My.Computer.FileSystem.FileExists("c:\cgui\wp32.png") Then
                        curstat.AppendText(Environment.NewLine & "Downloading files...1 of 3...File already exists!")
                    Else
                        ' wp32.png comes over plain http from the same address.
                        Await Task.Run(Sub() My.Computer.Network.DownloadFile(My.Settings.AdDepBaseAddress.Replace("https://", "http://") & "/instadl/ai/cgui/cguiwp32/def/wp32.png", "c:\cgui\wp32.png"))
                    End If
                    curstat.AppendText(Environment.NewLine & "Downloading files...2 of 3")
                    If My.Computer.FileSystem.FileExists("c:\cgui\CGUIUPD.exe") Then
                        curstat.AppendText(Environment.NewLine & "Downloading files...2 of 3...File already exists!")
                    Else
                        Await Task.Run(Sub() My.Computer.Network.DownloadFile(My.Settings.AdDepBaseAddress & "/instadl/ai/cgui/cguiupd/infdev/v1.0.3/1620/CGUIUPD.exe", "c:\cgui\CGUIUPD.exe"))
                    End If
                    curstat.AppendText(Environment.NewLine & "Downloading files...3 of 3")
                    curstat.AppendText(Environment.NewLine & "Downloading CGUIMD v0.0.1 b1844")
                    If My.Computer.FileSystem.FileExists("c:\cgui\CGUIMD.exe") Then
                        curstat.AppendText(Environment.NewLine & "Downloading files...3 of 3...File already exists!")
                    Else
                        Await Task.Run(Sub() My.Computer.Network.DownloadFile(My.Settings.AdDepBaseAddress & "/instadl/ai/cgui/cguimd/v0.0.1/1844/CGUIMD.exe", "c:\cgui\CGUIMD.exe"))
                    End If
                    ' Success is judged by wp32.png alone; the three executables are not
                    ' re-checked.
                    If My.Computer.FileSystem.FileExists("c:\cgui\wp32.png") Then
                        curstat.AppendText(Environment.NewLine & "Downloading files...complete!")
                        Dim FI As New successbox
                        successbox.Show()
                        Me.Close()
                    Else
                        unsignedAppCrashLog = "Required files to finish installation were not found or are corrupt."
                        unsignedCrash()
                    End If
                Catch ex As Exception
                    unsignedAppCrashLog = "An unexpected error caused the installer to crash and didn't report where the error occurred. " &
                        Environment.NewLine & "More specifically, " & ex.Message
                    unsignedCrash()
                End Try
            Else
                Try
                    My.Computer.FileSystem.CreateDirectory(autostartDir)
                    ' iAD is an Async Sub, so this call is not awaited; the new run reports errors
                    ' through its own Try blocks.
                    iAD()
                Catch ex As Exception
                    unsignedAppCrashLog = "Required directories could not be created. Please check file permissions for the CGUI folder." &
                        Environment.NewLine & "More specifically, " & ex.Message
                    unsignedCrash()
                End Try
            End If
        Catch ex As Exception
            unsignedAppCrashLog = "An unexpected error caused the installer to crash and didn't report where the error occurred. " &
                Environment.NewLine & "More specifically, " & ex.Message
            unsignedCrash()
        End Try
    End Sub

    Private Sub stpause_Tick(sender As Object, e As EventArgs) Handles stpause.Tick
        ' Counting from 0, Tag reaches 10 after ten ticks, so iAD starts on the eleventh, and the
        ' timer stops and resets.
        If stpause.Tag = 10 Then
            stpause.Stop()
            stpause.Tag = 0
            iAD()
        Else
            stpause.Tag = stpause.Tag + 1
        End If
    End Sub

    Private Sub InstAdDep_S1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
