Imports System.Security
Imports System.IO
Imports System.Security.Cryptography
Imports System.Runtime.CompilerServices
Imports System.Management


Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on TrackBar2_Scroll can attach to it. That handler
    ''' treats a value of 1 as on and any other value as off.
    ''' </summary>
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar

    ''' <summary>
    ''' Mirrors the box onto Form1.curscrnres visibility: checked shows it and unchecked hides it,
    ''' which is what the one-line assignments in the next two handlers also do.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = False Then
            Form1.curscrnres.Visible = False
        Else
            Form1.curscrnres.Visible = True
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        Form1.crtm.Visible = CheckBox7.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        Form1.curnet.Visible = CheckBox8.Checked
    End Sub

    ''' <summary>
    ''' Setupz1 is shown first and this form is closed afterwards, so the other window is already
    ''' open when this one goes.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs)
        Setupz1.Show()
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        NetAdapters.Show()
    End Sub

    ''' <summary>
    ''' The always-on-top choice is stored as the existence of F1-aot.inf, not its contents.
    ''' Checking the box writes the file if it is missing, and unchecking deletes it. File errors
    ''' are swallowed, so Form1.TopMost still changes when the marker can't be written or removed.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Form1.TopMost = True
            ' An existing marker is left as it is. The paths differ only in letter case, which the
            ' Windows file system ignores.
            If CheckForFile("C:\cgui\inf\F1-aot.inf") = True Then
            Else
                Try
                    My.Computer.FileSystem.WriteAllText("C:\CGUI\INF\F1-aot.inf", "True", False)
                Catch ex As Exception

                End Try
            End If
        Else
            Form1.TopMost = False
            If CheckForFile("C:\cgui\inf\F1-aot.inf") = True Then
                Try
                    My.Computer.FileSystem.DeleteFile("C:\cgui\inf\f1-aot.inf")
                Catch ex As Exception

                End Try
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs three checks in order and colours one icon per stage: DodgerBlue for a pass and Crimson
    ''' for a failure. A stage runs only when the one before it passed. Icons are not reset first,
    ''' so an icon for a stage that isn't reached keeps its colour from an earlier click.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If My.Computer.Network.IsAvailable = True Then
            icon_ypc.BackColor = Color.DodgerBlue
            Try
                ' An exception from the loopback ping lands in the outer Catch. That turns
                ' icon_ypc back to Crimson and leaves the network and internet icons unchanged.
                My.Computer.Network.Ping("localhost")
                icon_network.BackColor = Color.DodgerBlue
                Try
                    ' Ping returns False on a timeout instead of throwing. Turning that into an
                    ' exception lets one Catch handle both a missing reply and a ping error.
                    If Not My.Computer.Network.Ping(My.Settings.ConnectivityHost) Then Throw New TimeoutException()
                    icon_internet.BackColor = Color.DodgerBlue
                Catch ex As Exception
                    icon_internet.BackColor = Color.Crimson
                End Try
            Catch ex As Exception
                icon_ypc.BackColor = Color.Crimson
            End Try
        Else
            icon_ypc.BackColor = Color.Crimson

        End If
    End Sub

    ''' <summary>
    ''' Dividing the bar value by 1000 gives the opacity, applied to this form and to Form1. For
    ''' example, 850 gives 0.85. The value is also written as text to f1ops.dll, which Button26
    ''' empties. The label divides by 10 instead, so 850 shows as 85%.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        Form1.appopacit = TrackBar1.Value / 1000
        Me.Opacity = Form1.appopacit
        Form1.Opacity = Form1.appopacit
        Try
            My.Computer.FileSystem.WriteAllText("c:\cgui\inf\f1ops.dll", Form1.appopacit.ToString, False)
        Catch ex As Exception

        End Try
        opacstat.Text = TrackBar1.Value / 10 & "%"
    End Sub

    ''' <summary>
    ''' Follows the confirmation pattern shared by Button23, Button22, Button26 and Button31. STRES
    ''' is shown, and confrestzdrp receives this form's title and the clicked button's text. After
    ''' the modal dialog returns, STRES.RS decides whether the action runs. STRES is closed on every
    ''' path, including when the action is skipped.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        STRES.Show()
        Dim dialog As New confrestzdrp
        dialog.AppNM = Me.Text
        dialog.apptp = Button1.Text
        dialog.ShowDialog()
        If STRES.RS = True Then


            If STRES.RS = True Then
                ' Only the updater's presence is checked beforehand. A failure to start it is
                ' swallowed with no message.
                If My.Computer.FileSystem.FileExists("c:\cgui\cguiupd.exe") = True Then
                    Try
                        Process.Start("c:\cgui\cguiupd.exe")
                    Catch ex As Exception

                    End Try
                Else
                    MsgBox("Missing CoreGUI Dependancy. Please install this from additional dependancies and then try again.", MsgBoxStyle.Critical)
                End If
            Else
            End If
        Else
        End If
        STRES.Close()
    End Sub

    ''' <summary>
    ''' After getSpecs returns, the text in PCSpecs is cached to specs.inf. If the write fails, the
    ''' failure is logged and cachewarning is shown, while the text already on screen stays.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        log("[CoreSettings] Getting computer specifications...")
        getSpecs()
        log("[CoreSettings] Complete.")
        Try
            log("[CoreSettings] Caching specifications for quicker access....")
            My.Computer.FileSystem.WriteAllText("c:\cgui\programs\coresettings\specs.inf", PCSpecs.Text, False)
            log("[CoreSettings] Caching complete.")
        Catch ex As Exception
            log("[CoreSettings] Failed to Cache. Showing warning now...")
            cachewarning.Show()
        End Try
    End Sub

    ''' <summary>
    ''' The downloads block the calling thread, and the FreezeWRN message is shown before they
    ''' start. If the autostart folder is missing, it is created and the method calls itself once
    ''' more. On that second pass the folder exists, so it goes straight to the downloads. If
    ''' creating the folder throws, the inner Catch ends the method, so the recursion does not
    ''' repeat.
    ''' </summary>
    Public Sub InstallAdDependancies()

        MsgBox(errorSTRs.FreezeWRN)
        Dim autostartDir As String = "c:\cgui\autostart"
        Try
            If My.Computer.FileSystem.DirectoryExists(autostartDir) Then
                Try
                    ' The three downloads run in sequence inside one Try. The first exception
                    ' skips the rest and shows its message.
                    My.Computer.Network.DownloadFile("https://www.downloads.example/instadl/ai/cgui/cguiwp32/v1.0.2/cguiwp32.exe", "c:\cgui\autostart\cguiwp32.exe")
                    My.Computer.Network.DownloadFile("http://www.downloads.example/instadl/ai/cgui/cguiwp32/def/wp32.png", "c:\cgui\wp32.png")
                    My.Computer.Network.DownloadFile("https://www.downloads.example/instadl/ai/cgui/cguiupd/CGUIUPD.exe", "c:\cgui\CGUIUPD.exe")

                    ' Only the image file is checked after downloading. The two executables are
                    ' not verified here.
                    If My.Computer.FileSystem.FileExists("c:\cgui\wp32.png") Then

                    Else
                        MsgBox("Failure to download wp32 dependancies.")
                    End If

                    MsgBox("Additional Dependancies successfully installed")
                Catch ex As Exception
                    MsgBox("Failure to install Additional Dependancies: " & ex.Message)
                End Try
            Else
                Try
                    My.Computer.FileSystem.CreateDirectory(autostartDir)
                    InstallAdDependancies()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim dialog As New installaddfeat
        dialog.Show()
    End Sub

    ''' <summary>
    ''' The account name is compared as text. Running as the local system account is refused before
    ''' sconfig is launched, and a failed launch is ignored.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim currentUser As String

        currentUser = My.User.Name

        If currentUser = "NT AUTHORITY\SYSTEM" Then
            MsgBox("Can't launch SCONFIG under System/NT AUTHORITY due to instability issues.", MsgBoxStyle.Critical)
        Else
            Try
                Process.Start("sconfig")
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' ShowDialog blocks until personalisationRT closes, so Me.Show runs only afterwards and
        ' brings this form back.
        personalisationRT.ShowDialog()
        Me.Show()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        STRES.Show()
        Dim dialog As New confrestzdrp
        dialog.AppNM = Me.Text
        dialog.apptp = Button23.Text
        dialog.ShowDialog()
        If STRES.RS = True Then


            If STRES.RS = True Then
                Try
                    Application.Restart()
                Catch ex As Exception

                End Try
            Else
            End If
        Else
        End If
        STRES.Close()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        STRES.Show()
        Dim dialog As New confrestzdrp
        dialog.AppNM = Me.Text
        dialog.apptp = Button22.Text
        dialog.ShowDialog()
        If STRES.RS = True Then


            If STRES.RS = True Then
                ' Every running cguiwp32 process is killed before a new one starts from the
                ' autostart folder. The Try wraps the whole loop, so one failed Kill leaves any
                ' later processes running. The start is attempted either way, and successbox
                ' appears once the attempt returns.
                Dim appwp32 As Process() = Process.GetProcessesByName("cguiwp32")
                If appwp32.Count > 0 Then
                    Try
                        For Each pro As Process In Process.GetProcessesByName("cguiwp32")
                            pro.Kill()
                        Next
                    Catch ex As Exception

                    End Try
                Else

                End If
                Try
                    Process.Start("c:\cgui\autostart\cguiwp32.exe")
                Catch ex As Exception

                End Try
                successbox.Show()
            Else
            End If
        Else
        End If
        STRES.Close()
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        NetAdapters.Show()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        NetAdapters.Show()
    End Sub

    ''' <summary>
    ''' Closing the default instance disposes it. The next access through the default-instance name
    ''' creates a new form, so Show opens a fresh NetAdapters window.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Try
            NetAdapters.Close()
            NetAdapters.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs)
        Form1.ToolStrip1.BackgroundImage = Nothing
        Form1.ToolStrip1.ForeColor = System.Drawing.Color.Black
        Form1.ToolStrip1.BackColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' Shows the confirmation dialog without setting AppNM or apptp, then reports the value of
    ''' STRES.RS as a single letter, F or T.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        STRES.Show()
        Dim dialog As New confrestzdrp
        dialog.ShowDialog()
        If STRES.RS = False Then
            MsgBox("F")
        Else
            If STRES.RS = True Then
                MsgBox("T")
            Else
            End If
        End If
        STRES.Close()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        STRES.Show()
        Dim dialog As New confrestzdrp
        dialog.AppNM = Me.Text
        dialog.apptp = Button26.Text
        dialog.ShowDialog()
        If STRES.RS = True Then


            If STRES.RS = True Then
                ' Overwriting f1ops.dll with an empty string clears the opacity value that
                ' TrackBar1_Scroll saves there.
                My.Computer.FileSystem.WriteAllText("c:\cgui\inf\f1ops.dll", "", False)
                successbox.Show()

            Else
            End If
        Else
        End If
        STRES.Close()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        STRES.Show()
        Dim dialog As New confrestzdrp
        dialog.AppNM = Me.Text
        dialog.apptp = Button31.Text
        dialog.ShowDialog()
        If STRES.RS = True Then

            If STRES.RS = True Then
                InstAdDep_S1.Show()
            Else
            End If
        Else
        End If
        STRES.Close()
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Try
            Process.Start("diskmgmt.msc")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Try
            Process.Start("diskpart")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Try
            Process.Start("http://www.downloads.example")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A value of 1 turns the feature on: the flag is set, Form1.ForceUpdateProcs is called at
    ''' once, and ToolStripButton4 is disposed, which also takes it off its toolbar. Any other value
    ''' hands the switch-off to a DisableShowAppsOnTaskbar window, kept on top so it is not hidden
    ''' behind this form.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        If TrackBar2.Value = 1 Then
            log("Attempting to start application monitor....")
            Form1.showAppsOnTaskbar = True
            Form1.ForceUpdateProcs()
            Form1.ToolStripButton4.Dispose()


        Else
            Dim dialog As New DisableShowAppsOnTaskbar
            dialog.TopMost = True
            dialog.Show()


        End If


    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Dim dialog As New tasklistz
        dialog.Show()
        dialog.BringToFront()
    End Sub

    ''' <summary>
    ''' Drives a DisableShowAppsOnTaskbar window from code. Its label is changed and the window is
    ''' shown. PerformClick then raises Button2's Click at once, as if the user had pressed it.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs)
        Dim theInstance As New DisableShowAppsOnTaskbar
        theInstance.TopMost = True
        theInstance.Label1.Text = "Apply default theme"
        theInstance.Show()
        theInstance.Button2.PerformClick()
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Try
            Process.Start("ms-settings:windowsupdate")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Tag is assigned before Show, so it is already set when the window's Load event fires.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Dim dialog As New Sign2App
        dialog.Tag = "PAPTEST"
        dialog.Show()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        MD5_This.Show()
    End Sub

    ''' <summary>
    ''' The update-checker policy is a single line that replaces the content of
    ''' AutomaticUpdates\policy.cgui. Checked writes DisableChecker=true and unchecked writes
    ''' DisableChecker=false. A write error's message is passed to bstrap.cs.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        bstrap.cs("Detect Update policy change...")
        Dim programsDir As String = "c:\cgui\programs\"


        If CheckBox2.Checked = True Then
            bstrap.cs("Turning automatic update checker off...")
            Try
                My.Computer.FileSystem.WriteAllText(programsDir & "AutomaticUpdates\policy.cgui", "DisableChecker=true", False)
            Catch ex As Exception
                bstrap.cs(ex.Message)
            End Try
        Else
            bstrap.cs("Turning automatic update checker on...")
            Try
                My.Computer.FileSystem.WriteAllText(programsDir & "AutomaticUpdates\policy.cgui", "DisableChecker=false", False)

            Catch ex As Exception
                bstrap.cs(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Counts clicks in secmate. Each click while the value is below 3 adds one, so the third click
    ''' brings it to 3. From the fourth click on, the value stays at 3 and only the debug line is
    ''' written.
    ''' </summary>
    Private Sub branchversion_Click(sender As Object, e As EventArgs) Handles branchversion.Click
        'SECMATE...DO NOT DISTRIBUTE

        If secmate = 3 Then
            Debug.WriteLine("[i] SECMATE TRIGGERED")
            Try

            Catch ex As Exception

            End Try
        Else
            Debug.WriteLine("[i] SECMATE triggered update from " & secmate & " to " & secmate + 1)
            secmate = secmate + 1

        End If
    End Sub

    ''' <summary>
    ''' If the about window fails to open, the error text and the CoreSettings tag are stored on
    ''' Form1 before UnsignedCrash is called, so both are set when that method runs.
    ''' </summary>
    Private Sub Label30_Click(sender As Object, e As EventArgs) Handles Label30.Click
        Try
            Dim dialog As New aboutcgui
            dialog.Show()
        Catch ex As Exception
            Form1.unsignedAppCrashLog = ex.Message
            Form1.UnsignedAppCrashTag = "CoreSettings"
            Form1.UnsignedCrash()
        End Try
    End Sub

    Private Sub Button9_Click_1(sender As Object, e As EventArgs)
        Dim dialog As New UpdaterV2
        dialog.Show()
        dialog.BringToFront()
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Dim dialog As New ServiceStarter
        dialog.Show()
        dialog.BringToFront()
    End Sub

    ''' <summary>
    ''' How the dock button is removed depends on the mode. In multithreaded mode,
    ''' OngoingThing.middleman is asked to remove multithreadedDockLink, and that item is also taken
    ''' off Form1.ToolStrip2. Otherwise the alas button is removed; its text is kept in step with
    ''' the current tab by switchSetTab. Errors are reported rather than thrown, so closing
    ''' continues.
    ''' </summary>
    Private Sub CoreSettings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If isMultiThreadedModeEnabled = True Then
            'we are working with MultiThreadedMode. LEt's go through the relevant steps and un-load cleanly, as we should
            Try
                OngoingThing.middleman("dock-remove", multithreadedDockLink)
                Form1.ToolStrip2.Items.Remove(multithreadedDockLink)
            Catch ex As Exception
                OngoingThing.Log("[CoreSettings] Error occurred whilst removing the dock icons in Multithreaded mode whilst closing. The specific error was: " & ex.Message)
            End Try
        Else
            'no multi-thread mode, let's do things the old school way.
            Try
                Form1.ToolStrip2.Items.Remove(alas)
            Catch ex As Exception
                ExMsg("[CoreSettings] (Not Multithreaded) " & ex.Message & " whilst closing.")
            End Try
        End If
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        lowDLL.Show()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Dim resetDialog As New resetf1
        resetDialog.Show()
        resetDialog.BringToFront()

    End Sub

    Private Sub Label32_Click(sender As Object, e As EventArgs) Handles Label32.Click
        Dim wineres As Int32
        ' MsgBox returns a MsgBoxResult, stored here as its integer value and compared with Yes.
        wineres = MsgBox("Using WINE under Linux? CoreGUI can enable some enhancement and change some features to better suit it. Do you want to apply these now?", MsgBoxStyle.YesNo, "WINE detection")

        If wineres = MsgBoxResult.Yes Then
            'enable the slim32 wp32
            If CheckForFile("C:\cgui\autostart\cguiwp32.exe") = True Then
                ' After the delete, the autostart executable is replaced by a short text file with
                ' the same name. The file still exists but no longer holds a runnable program.
                ' Nothing changes when the file is missing or the delete returns False, yet the
                ' closing message is still shown.
                If DeleteFile("C:\cgui\autostart\cguiwp32.exe") = True Then
                    Try
                        My.Computer.FileSystem.WriteAllText("c:\cgui\autostart\cguiwp32.exe", "Disabled by WINE tweaks [cgui].", False)
                    Catch ex As Exception

                    End Try
                Else

                End If
            Else

            End If


            MsgBox("Finished applying settings now. Please restart CoreGUI when you're ready.")
        Else

        End If
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ' The flag is cleared just before the test, so the Else branch runs and the message
        ' appears on every click.
        errorSTRs.IsWineSystem = False
        If errorSTRs.IsWineSystem = True Then
        Else
            MsgBox("Stealth Mode enabled.")
        End If
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        GetDiskInfo()

    End Sub
    ''' <summary>
    ''' Rebuilds the driview grid: the rows are cleared, then one row is added per drive. Each row
    ''' holds a 1-based and 0-based number, the drive name, the volume label, the two sizes and the
    ''' drive type. A failure reading one drive's sizes only zeroes that row's numbers. An error
    ''' anywhere else stops the whole pass and is logged.
    ''' </summary>
    Public Sub GetDiskInfo()
        Dim logPrefix As String = "[CoreSettings] [DiskInfo] "

        Dim diskNumberText As String
        Dim totalGb As Long
        Dim freeGb As Long
        Dim volumeLabel As String
        OngoingThing.Log(logPrefix & "Getting disk information now...")
        Try
            driview.Rows.Clear()
            Dim drivesz As DriveInfo() = DriveInfo.GetDrives()
            Dim ordinal As Long

            ordinal = 0
            For Each drive In DriveInfo.GetDrives
                ordinal = ordinal + 1
                OngoingThing.Log(logPrefix & "Getting disk information for disk " & ordinal & "(" & ordinal - 1 & ")...")
                ' For the third drive, ordinal is 3 and the label reads 3 (2).
                diskNumberText = ordinal & " (" & ordinal - 1 & ")"
                ' OrElse stops before VolumeLabel is read on a drive that isn't ready, where
                ' reading it throws. Comparing a String with Nothing using = is also true for an
                ' empty label, so both cases show Not Set.
                If Not drive.IsReady OrElse drive.VolumeLabel = Nothing Then
                    volumeLabel = "Not Set"
                Else
                    volumeLabel = drive.VolumeLabel
                End If
                Try

                    ' Each division gives a Double that is rounded back to Long on assignment, so
                    ' rounding happens at every step. The sizes are divided by 1024 four times in
                    ' all. For example, 1,099,511,627,776 bytes becomes 1,073,741,824, then
                    ' 1,048,576, then 1,024, then 1.
                    freeGb = drive.AvailableFreeSpace / 1024


                    totalGb = drive.TotalSize / 1024

                    freeGb = freeGb / 1024

                    totalGb = totalGb / 1024
                    Dim criticalnotice As String
                    criticalnotice = "These are separated as there were issues with handling storage over 1PB"
                    freeGb = freeGb / 1024
                    totalGb = totalGb / 1024
                Catch ex As Exception
                    ' AvailableFreeSpace and TotalSize throw on a drive that isn't ready, such as
                    ' an empty optical drive. That lands here, and the row shows 0 for both sizes.
                    freeGb = 0
                    totalGb = 0
                    OngoingThing.Log(logPrefix & "Error caught. " & ex.Message & "! Please report this to the developers.")

                End Try
                ' Each row is inserted at the top, then the grid is sorted ascending on the first
                ' column's text. The final order therefore comes from the sort, not from the
                ' insert position.
                driview.Rows.Insert(0, New Object() {diskNumberText, drive.Name, volumeLabel, freeGb & " GB", totalGb & " GB", drive.DriveType.ToString})
                driview.Sort(driview.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

            Next
            OngoingThing.Log(logPrefix & "Getting disk information now...done!")
        Catch ex As Exception
            OngoingThing.Log(logPrefix & "Getting Disk Information was cancelled due to a fatal error: " & ex.Message & "! Please report this to the developers.")

        End Try
    End Sub

    ''' <summary>
    ''' Writes TRUE or FALSE to the SOWARN policy file, replacing its content. This handler also
    ''' runs when checkpolicy_SOWARN changes the box's state, and then it writes back the value that
    ''' was just read.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        Try
            CoreSettingsLog("Applications/Startup", "Updating Policy now...")
            If CheckBox3.CheckState = CheckState.Checked Then
                CoreSettingsLog("Applications/Startup", "Updating Policy to ENABLED")
                My.Computer.FileSystem.WriteAllText(policypath_sowarn, "TRUE", False)
            Else
                My.Computer.FileSystem.WriteAllText(policypath_sowarn, "FALSE", False)
                CoreSettingsLog("Applications/Startup", "Updating Policy to DISABLED")
            End If
            CoreSettingsLog("Applications/Startup", "Policy update complete.")
        Catch ex As Exception
            CoreSettingsLog("Applications/Startup", "Updating SOWARN policy failed. ERROR Caught @ " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The policy is read again each time this tab is entered, so the box follows the file even if
    ''' the file changed in the meantime.
    ''' </summary>
    Private Sub TabPage18_Enter(sender As Object, e As EventArgs) Handles TabPage18.Enter
        CoreSettingsLog("Applications/Startup", "Verifying SOWARN policy now...")
        checkpolicy_SOWARN()
    End Sub
End Class
