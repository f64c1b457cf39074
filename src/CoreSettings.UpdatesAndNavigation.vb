Imports System.Management
Imports System.Threading
Imports System.Timers
Imports System.Net
Imports Microsoft
Imports System.Net.Sockets
Imports System.Threading.Thread
Imports Microsoft.Win32
Imports System.IO
Imports System
Imports System.Text
Imports CoreGUI.ICEngine
Imports System.Net.Security


Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        dockwatch.Show()
    End Sub
    ''' <summary>
    ''' A new installaddfeat instance is created on each call, so repeated calls open separate
    ''' windows.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs)
        Dim dmgr As New installaddfeat
        dmgr.Show()
    End Sub

    ''' <summary>
    ''' Deletes each leftover download or staging file in turn. A failure, such as a missing or
    ''' locked file, passes a message to cs, and the loop moves on to the next path.
    ''' </summary>
    Sub updcleanup()
        Dim deletefiles() As String = {"c:\cgui\lver.txt", "c:\cgui\ltyp.txt", "c:\cgui\lbui.txt", "c:\cgui\potupd.exe", "c:\cgui\programs\onlineupdates\cgui.exe", "c:\cgui\programs\onlineupdates\cguiaupd32.exe", "c:\cgui\programs\onlineupdates\latestbuild.inf", "c:\cgui\programs\onlineupdates\latestdate.inf", "c:\cgui\programs\onlineupdates\latestversion.inf"}
        For i = 0 To deletefiles.Length - 1
            cs("[CoreSettings] [GLV] Cleaning up left over file: " + deletefiles(i))
            Try
                My.Computer.FileSystem.DeleteFile(deletefiles(i))
                cs("[CoreSettings] [GLV] Removed leftover file " + deletefiles(i) + " successfully.")
            Catch ex As Exception
                cs("[CoreSettings] [GLV] Unable to remove leftover file " + deletefiles(i) + " it may be in use by the updater.")
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Checks connectivity, downloads the version chain and the candidate executable, stages them
    ''' under onlineupdates, and uses MD5 to decide whether an update exists. Results go only into
    ''' fields. updateStatus holds progress text that setUpdateStatus_Tick copies to Label46.
    ''' updateAvailable, updateFailed and updateFailureReason hold the outcome. downloadedUpdateMd5
    ''' is stored here and checked again by Button19_Click_1 before the updater starts.
    ''' </summary>
    Sub getUpdate()
        updateStatus = "Please wait while checking for updates..."
        cs("[CoreSettings] [GLV] Please wait while checking for updates. CoreGUI may freeze for a few moments.")
        cs("[CoreSettings] [GLV] Performing update cleanup before checking again to prevent conflicting files.")
        cs("[CoreSettings] [GLV] Please wait while verifying your internet connectivity...")
        If My.Computer.Network.IsAvailable = True Then
            cs("[CoreSettings] [GLV] Local connection established, checking internet connection...")
            updateStatus = "Checking Internet Connection"
            ' UpdateDnsServers is read as a comma-separated list. Every entry is pinged, even
            ' after one has answered, and a single reply is enough to go on. With three entries
            ' where only the second answers, canrun ends at 1 and the download proceeds.
            Dim DNS() As String = My.Settings.UpdateDnsServers.Split(","c)
            Dim canrun As Integer = 0
            For i = 0 To DNS.Length - 1
                Try
                    ' A False reply is turned into an exception so it shares the Catch with ping
                    ' errors, and canrun stays unchanged for that entry.
                    If Not My.Computer.Network.Ping(DNS(i)) Then Throw New TimeoutException()
                    canrun = 1
                    cs("[CoreSettings] [GLV] Successful ping for internet connection test: " + DNS(i))
                Catch ex As Exception
                    cs("[CoreSettings] [GLV] Unable to ping for internet connection test: " + DNS(i))
                End Try
            Next
            If canrun > 0 Then
                cs("[CoreSettings] [GLV] Enough DNS servers have been contacted to proceed with the update. Downloading the latest and greatest now!")
                Dim latestversion As String = ""
                Dim latestbuildtype As String = ""
                Dim lbui As String = ""
                cs("[CoreSettings] [GLV] Downloading required update files...0 of 4.")
                Try
                    Dim cgui_updater_installed
                    updateStatus = "Checking if the updater is installed..."


                    ' The updater executable is downloaded only when it isn't already present. An
                    ' existing copy is kept as it is.
                    cgui_updater_installed = CheckForFile("c:\cgui\programs\OnlineUpdates\CGUIAUPD32.exe")
                    If cgui_updater_installed = True Then
                    Else


                        'if the updater is not installed
                        My.Computer.Network.DownloadFile(My.Settings.UpdateBaseAddress + "/instadl/ai/cgui/cguiaupd32/aarch32/v1.0.0/CGUIAUPDaarch32.exe", "c:\cgui\programs\OnlineUpdates\CGUIAUPD32.exe")


                    End If

                    updateStatus = "Downloading Update Files...1 of 4"
                    ' The four downloads form a chain. The version text read from the first file
                    ' becomes a folder in the second address. The build type from the second is
                    ' added for the third, and the build number from the third is added for the
                    ' fourth. With version V, type T and build B, the executable comes from
                    ' infdev/V/T/B/coregui.exe under UpdateBaseAddress.
                    My.Computer.Network.DownloadFile(My.Settings.UpdateBaseAddress + "/instadl/ai/cgui/infdev/enterprise.txt", "c:\cgui\lver.txt")
                    latestversion = My.Computer.FileSystem.ReadAllText("c:\cgui\lver.txt")
                    cs("[CoreSettings] [GLV] Downloading required update files...1 of 4.")
                    updateStatus = "Downloading Update Files...2 of 4 (" + latestversion + ")"
                    My.Computer.Network.DownloadFile(My.Settings.UpdateBaseAddress + "/instadl/ai/cgui/infdev/" + latestversion + "/latest.txt", "c:\cgui\ltyp.txt")
                    latestbuildtype = My.Computer.FileSystem.ReadAllText("c:\cgui\ltyp.txt")
                    cs("[CoreSettings] [GLV] Downloading required update files...2 of 4.")
                    updateStatus = "Downloading Update Files...3 of 4"
                    My.Computer.Network.DownloadFile(My.Settings.UpdateBaseAddress + "/instadl/ai/cgui/infdev/" + latestversion + "/" + latestbuildtype + "/latest.txt", "c:\cgui\lbui.txt")
                    lbui = My.Computer.FileSystem.ReadAllText("c:\cgui\lbui.txt")
                    cs("[CoreSettings] [GLV] Downloading required update files...3 of 4 (" + lbui + ")")
                    cs("[CoreSettings] [GLV] Determined latest build as CoreGUI " + latestversion + " build " + lbui)
                    Dim buildDescription As String = "CoreGUI " + latestversion + " build " + lbui
                    updateStatus = "Downloading Update Files...4 of 4 (" + buildDescription + ")"
                    My.Computer.Network.DownloadFile(My.Settings.UpdateBaseAddress + "/instadl/ai/cgui/infdev/" + latestversion + "/" + latestbuildtype + "/" + lbui + "/coregui.exe", "c:\cgui\potupd.exe")
                    cs("[CoreSettings] [GLV] Downloading required update files...4 of 4.")
                    updateStatus = "Migrating Files..."
                    ' movef and movet are paired by index, so both arrays must keep the same
                    ' length and order. For example, the second file, ltyp.txt, ends up as
                    ' latestdate.inf. The first failed move marks the update as failed and leaves
                    ' the method, so later files stay where they were.
                    Dim movef() As String = {"c:\cgui\lver.txt", "c:\cgui\ltyp.txt", "c:\cgui\lbui.txt", "c:\cgui\potupd.exe"}
                    Dim movet() As String = {"c:\cgui\programs\onlineupdates\latestversion.inf", "c:\cgui\programs\onlineupdates\latestdate.inf", "c:\cgui\programs\onlineupdates\latestbuild.inf", "c:\cgui\programs\onlineupdates\cgui.exe"}
                    For i = 0 To movef.Length - 1
                        cs("[CoreSettings] Moving file " + (i + 1).ToString + " of " + movef.Length.ToString + "...")
                        If ICEngine.MoveFile(movef(i), movet(i), True) Then
                            cs("[CoreSettings] Moving file " + (i + 1).ToString + " of " + movef.Length.ToString + "...done!")
                        Else
                            updateFailed = True
                            updateAvailable = False
                            updateFailureReason = "Failure moving files, check System Log for more information."
                            Exit Sub
                        End If
                    Next
                    updateStatus = "Cleaning up leftovers..."


                    cs("[CoreSettings] [GLV] Cleaning up old files...")


                    ' After successful moves these temporary files are normally gone, so the
                    ' missing-file branch is the usual path. The delete runs only for files that a
                    ' move left behind.
                    Dim deletefiles() As String = {"c:\cgui\lver.txt", "c:\cgui\ltyp.txt", "c:\cgui\lbui.txt"}
                    For i = 0 To deletefiles.Length - 1

                        cs("[CoreSettings] [GLV] Cleaning up left over file: " + i.ToString)
                        If ICEngine.CheckForFile(deletefiles(i)) Then
                            ' Defining the file remover here again
                            Try
                                My.Computer.FileSystem.DeleteFile(deletefiles(i))
                                cs("[CoreSettings] [GLV] Removed leftover file " + deletefiles(i) + " successfully.")
                            Catch ex As Exception
                                cs("[CoreSettings] [GLV] Unable to remove leftover file " + deletefiles(i) + " it may be in use by the updater.")
                            End Try
                        Else
                            cs("Not removing " + deletefiles(i) + ", it doesn't exist and has likely been migrated already.")
                        End If
                    Next
                    updateStatus = "Verifying update file..."
                    Dim newBuildMd5 As String = Nothing
                    Dim installedBuildMd5 As String = Nothing
                    cs("Comparing new versions...please wait...")
                    ' The candidate's MD5 is kept in downloadedUpdateMd5 so that Button19_Click_1
                    ' can detect a changed file before installing.
                    newBuildMd5 = eMD5this("c:\cgui\programs\onlineupdates\cgui.exe")
                    cs("Update: " + newBuildMd5 + " [" + buildDescription + "]")
                    downloadedUpdateMd5 = newBuildMd5
                    installedBuildMd5 = eMD5this("c:\cgui\coregui.exe")
                    cs("In place: " + installedBuildMd5)
                    ' Equal hashes for the staged and installed executables mean the installed
                    ' build already matches, so the method ends with no update flagged. Different
                    ' hashes flag one and keep the build description in updateStatus.
                    If installedBuildMd5 = newBuildMd5 Then
                        updateStatus = buildDescription + Environment.NewLine + "You're up to date."
                        updateAvailable = False
                        updateFailed = False
                        Exit Sub
                    Else
                        updateStatus = "New update available!" + Environment.NewLine + buildDescription
                        updateAvailable = True
                        updateFailed = False
                    End If
                Catch ex As Exception
                    ' Any download, read or hashing error ends here with updateFailed set. This
                    ' path does not change updateAvailable.
                    cs("[CoreSettings] [GLV] [ERROR] Unable to get latest version information: " + ex.Message())
                    updateFailureReason = "Unable to get latest CoreGUI version from server. Please check your connectivity and try again. " + ex.Message()
                    updateFailed = True
                End Try
            Else
                updateFailureReason = "A local connection was established but no DNS servers could be contacted to ensure internet connectivity. Please retry using the CoreGUI updater application." + Environment.NewLine + "No further information is provided due to the nature of this request."
                updateFailed = True
            End If
        Else
            updateFailureReason = "A local network connection was not found or could not be established. Please check your internet connection, adapters, cable or WiFi connectivity settings and try  again." + Environment.NewLine + "No further information has been provided due to the nature of this error."
            updateFailed = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the status field to Label46 on each tick, so text written by getUpdate reaches the
    ''' screen without getUpdate touching the label. Errors from the assignment are ignored.
    ''' </summary>
    Private Sub setUpdateStatus_Tick(sender As Object, e As EventArgs) Handles setUpdateStatus.Tick
        Try
            Label46.Text = updateStatus
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' The button's text decides which of two jobs it does. When the text is Install Update, the
    ''' required folders are ensured, the staged executable is hashed again, and the updater starts
    ''' only if that hash still equals downloadedUpdateMd5. Any other text starts an update check:
    ''' the button is disabled and a marquee progress bar is shown before doAsyncGetUpdate is
    ''' called.
    ''' </summary>
    Private Sub Button19_Click_1(sender As Object, e As EventArgs) Handles Button19.Click
        ' Install or check for updates code here
        Button86.Visible = False
        If Button19.Text = "Install Update" Then
            Dim installdir As String = "C:\CGUI\"
            Dim installdirs() As String = {"aps", "inst", "inf", "events", "programs", "programs\bstrap", "programs\f1", "programs\tasklistz", "programs\coresettings"}
            For i = 0 To installdirs.Length - 1
                OngoingThing.Log("Validating " + installdir + installdirs(i))
                ' The counter starts at 0 and the total is Length - 1, so the nine folders show 0
                ' of 8 through 8 of 8.
                Label46.Text = "Validating required directories..." & i & " of " & (installdirs.Length - 1)
                ' A folder that can't be created aborts the install and is reported through
                ' ICEngine.errorHandler. Folders already checked or created are left in place.
                Dim dirExists = CheckForDir(installdir + installdirs(i))
                If dirExists = True Then
                    OngoingThing.Log("Validating " + installdir + installdirs(i) + " complete!")
                ElseIf dirExists = False Then
                    OngoingThing.Log("Validating " + installdir + installdirs(i) + " failed, making...")
                    Try
                        My.Computer.FileSystem.CreateDirectory(installdir + installdirs(i))
                        OngoingThing.Log("Validating " + installdir + installdirs(i) + " making complete!")
                    Catch ex As Exception
                        OngoingThing.Log("Validating " + installdir + installdirs(i) + " making failed!")
                        Label46.Text = "An error occurred whilst trying to install an update. Please check the log for more information."
                        ICEngine.errorHandler("CoreGUI Updater", "CoreGUI Updater was unable to create a required directory: " + installdir + installdirs(i))
                        Exit Sub
                    End Try
                End If
            Next
            Label46.Text = "Starting the updater..."
            cs("[CoreSettings] [GLV] Verifying update before run....")
            ' Comparing with the hash taken at download time catches a staged file that changed
            ' after the check. A mismatch cancels with a checksum error and turns the button back
            ' into Check for Updates, so the next click runs a fresh check.
            If (eMD5this("c:\cgui\programs\onlineupdates\cgui.exe") = downloadedUpdateMd5) Then
                Try
                    Process.Start("c:\cgui\programs\onlineupdates\cguiaupd32.exe")
                    Label46.Text = "Please continue the update from the updater application."
                Catch ex As Exception
                    cs("[CoreSettings] [GLV] [ERROR] Unable to start the update application. Please restart CoreGUI and try again.")
                End Try
            Else
                Label46.Text = "Anti-tamper protection prevented the updater from starting."
                cs("[CoreSettings] [GLV] The update file specified differs from the original update file. The update has been blocked")
                cancelUpdateSchedule("GLV", "The update failed to complete a security check to make sure the downloaded file is the one being installed.", "ERR_CHECKSUM_MISMATCH")
                Button19.Text = "Check for Updates"
            End If
            Exit Sub
        End If
        ' Disabling the button stops a second check from being started by another click.
        ' cancelUpdateSchedule enables it again.
        Button19.Enabled = False
        ProgressBar1.Visible = True
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 100
        doAsyncGetUpdate()
    End Sub

    ''' <summary>
    ''' Shows an AppCrash window with allowUnblock off. Its text combines errortxt, additionalex and
    ''' the caller code. The update controls are then restored: the button is enabled and the
    ''' progress bar hidden. This runs inside a Try, so an error there doesn't affect the report
    ''' already shown.
    ''' </summary>
    Sub cancelUpdateSchedule(caller As String, errortxt As String, additionalex As String)
        Dim updatererror As New AppCrash()
        With updatererror
            .allowUnblock = False
            .Tag = "CoreSettings"
            .TextBox1.Text = "CoreSettings could not check for updates because " + errortxt + Environment.NewLine + Environment.NewLine + "If further information was provided, it will be displayed below here: " + Environment.NewLine + additionalex + Environment.NewLine + "CODE: " + caller
        End With
        updatererror.Show()
        Try
            Label46.Text = "Unable to check for updates. Please check the error log."
            Button19.Enabled = True
            ProgressBar1.Visible = False
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The fmgrv2_newdir dialog is reused as a name prompt, filled in with the current computer
    ''' name. A gotnm of declined exits early, and so does a name equal to the current one.
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        Dim ren As New fmgrv2_newdir
        ren.Label1.Text = "Core Settings // Rename Computer"
        ren.Label2.Text = "Type a new computer hostname:"
        ren.TextBox1.Text = My.Computer.Name
        ren.ShowDialog()
        If ren.gotnm = "declined" Then
            Exit Sub
        Else
            If ren.gotnm = My.Computer.Name Then
                Exit Sub
            Else
                Try
                    ' Only 1 to 63 letters, digits and hyphens are accepted, so PC-01 passes while
                    ' my pc fails on the space. This also keeps spaces and other separators out of
                    ' the netdom argument string.
                    If Not System.Text.RegularExpressions.Regex.IsMatch(ren.gotnm, "^[A-Za-z0-9-]{1,63}$") Then
                        cs("[RenameComputer] Invalid computer name: " + ren.gotnm)
                        Exit Sub
                    End If
                    cs("[Rename Computer] Starting netdom renamecomputer %computername% /newname " + ren.gotnm + " /force")
                    ' netdom is given the old name, the new name and /force. It is started without
                    ' waiting, so its result is not checked here.
                    Process.Start("netdom", "renamecomputer " + My.Computer.Name + " /newname " + ren.gotnm + " /force")
                Catch ex As Exception
                    cs("[RenameComputer] Unable to start NETDOM: " + ex.Message)
                End Try
            End If
        End If
    End Sub


    Private Sub Button9_Click_2(sender As Object, e As EventArgs)
        ' A new atogui instance is created here, unlike Button9_Click_3, which shows the shared
        ' default instance.
        Dim ipconfig As New atogui
        ipconfig.Show()
    End Sub

    ''' <summary>
    ''' Maps a page name to a tab, sets Button13's heading, and gives the dock button alas a
    ''' matching short label. Both specs and Specs lead to the same tab. An unknown name falls back
    ''' to the main menu and returns False, leaving alas.Text as it was. A doubled &amp;&amp; in
    ''' button text shows as one ampersand, because a single &amp; marks a keyboard mnemonic.
    ''' </summary>
    Function switchSetTab(newtab As String)
        Select Case newtab
            Case "Main Menu"
                TabControl1.SelectedTab = TabMainMenu
                Button13.Text = "CoreGUI Settings"
                alas.Text = "Settings"
            Case "About"
                TabControl1.SelectedTab = TabAbout
                Button13.Text = "About CoreGUI"
                alas.Text = "About"
            Case "Network"
                TabControl1.SelectedTab = TabConnectivity2
                Button13.Text = "Connectivity"
                alas.Text = "Connectivity"
            Case "Display"
                TabControl1.SelectedTab = TabDisplay
                Button13.Text = "Display"
                alas.Text = "Display"
            Case "Personalisation"
                TabControl1.SelectedTab = TabPersonalisation
                Button13.Text = "Dock && Personalisation"
                alas.Text = "Dock"
            Case "Activation"
                TabControl1.SelectedTab = TabActivation
                Button13.Text = "Windows Activation"
                alas.Text = "Activation"
            Case "Updates"
                TabControl1.SelectedTab = TabUpdates
                Button13.Text = "CoreGUI && Windows Updates"
                alas.Text = "Updates"
            Case "Additional Dependancies"
                TabControl1.SelectedTab = TabAdditionalDependancies
                Button13.Text = "Additional Dependancies && Features On Demand"
                alas.Text = "Additional Dependancies"
            Case "specs"
                TabControl1.SelectedTab = TabSpecs
                Button13.Text = "PC Specs"
                alas.Text = "PC Specs"
            Case "Storage"
                TabControl1.SelectedTab = TabStorage
                Button13.Text = "Storage"
                alas.Text = "Storage"
            Case "Main Menu 2"
                TabControl1.SelectedTab = TabMainMenu2
                Button13.Text = "CoreGUI Settings"
                alas.Text = "Settings"
            Case "Main Menu 3"
                TabControl1.SelectedTab = TabMainMenu3
                Button13.Text = "CoreGUI Settings"
                alas.Text = "Settings"
            Case "Main Menu List View"
                TabControl1.SelectedTab = TabMainMenuLV
                Button13.Text = "CoreGUI Settings"
                alas.Text = "Settings"
            Case "Specs"
                TabControl1.SelectedTab = TabSpecs
                Button13.Text = "PC Specs"
                alas.Text = "PC Specs"
            Case "Diagnostics"
                TabControl1.SelectedTab = TabDiagnostics
                Button13.Text = "Diagnostics"
                alas.Text = "Diagnostics"
            Case "Drivers"
                TabControl1.SelectedTab = TabDrivers
                Button13.Text = "System Drivers"
                alas.Text = "System Drivers"
            Case "Power"
                TabControl1.SelectedTab = tabPower
                Button13.Text = "Power Settings"
                alas.Text = "Power Settings"
            Case Else
                TabControl1.SelectedTab = TabMainMenu
                Button13.Text = "CoreGUI Settings"
                Return False
        End Select
        Return True
    End Function

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        switchSetTab("Main Menu")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        switchSetTab("About")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        switchSetTab("Network")
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        switchSetTab("Display")
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        switchSetTab("Storage")
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        switchSetTab("Activation")
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        switchSetTab("Updates")
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        switchSetTab("Additional Dependancies")
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        switchSetTab("Personalisation")
    End Sub


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        switchSetTab("Main Menu 3")
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        switchSetTab("Main Menu 2")
    End Sub

    Private Sub Button57_Click_1(sender As Object, e As EventArgs) Handles Button57.Click
        switchSetTab("Specs")
    End Sub

    Private Sub Button55_Click_1(sender As Object, e As EventArgs) Handles Button55.Click
        switchSetTab("Diagnostics")
    End Sub

    Private Sub TabAbout_Click(sender As Object, e As EventArgs) Handles TabAbout.Click

    End Sub

    ''' <summary>
    ''' Moving both buttons to the back of the z-order lets overlapping controls be drawn over them.
    ''' </summary>
    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        Button12.SendToBack()
        Button13.SendToBack()
    End Sub

    Private Sub icon_ypc_Click(sender As Object, e As EventArgs) Handles icon_ypc.Click
        Dim ipConfigWindow As New ipconf
        ipConfigWindow.Show()
        ipConfigWindow.BringToFront()
    End Sub

    Private Sub CoreSettings_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll

    End Sub

    Private Sub Button9_Click_3(sender As Object, e As EventArgs) Handles Button9.Click
        atogui.Show()
    End Sub

    ''' <summary>
    ''' cmd /k keeps the console open after wmic finishes, so the product key it prints stays
    ''' readable. If cmd fails to start, nothing is shown.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        Try
            Process.Start("cmd", "/k wmic path softwarelicensingservice get OA3xOriginalProductKey")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Opens the portable tool when its folder and executable are both present. In every other
    ''' case, checkRWInstall removes what is there and downloads it again. The status label is set
    ''' first and changes again only if a start is attempted.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' RWEverything
        Label25.Text = "Verifying your installation of RWEverything..."
        If My.Computer.FileSystem.DirectoryExists("C:\cgui\programs\rweverything") = True Then
            If My.Computer.FileSystem.FileExists("C:\cgui\programs\rweverything\rw\win32\portable\rw.exe") = True Then
                ' Open
                Try
                    Process.Start("C:\cgui\programs\rweverything\rw\win32\portable\rw.exe")
                    Label25.Text = "RWEverything is starting now..."
                Catch ex As Exception
                    Label25.Text = "Unable to start RWEverything: " + ex.Message
                End Try
            Else
                checkRWInstall()
            End If
        Else
            checkRWInstall()
        End If
    End Sub

    ''' <summary>
    ''' An existing folder is deleted with all its contents before downloadRW runs, so the download
    ''' starts from an empty folder when the delete succeeds. A failed delete is ignored and the
    ''' download still runs.
    ''' </summary>
    Sub checkRWInstall()
        ICEngine.log("Checking RW Install now.")
        If My.Computer.FileSystem.DirectoryExists("C:\cgui\programs\rweverything") = True Then
            Try
                My.Computer.FileSystem.DeleteDirectory("c:\cgui\programs\rweverything", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch
            End Try
            downloadRW()
        Else
            downloadRW()
        End If

    End Sub

    ''' <summary>
    ''' Runs on the calling thread, so both the download and the 1.2 second pause block it. The zip
    ''' is downloaded, and a PowerShell script that expands it and starts the tool is written beside
    ''' it. A console then changes the execution policy, and after the pause the script is started.
    ''' Any failure is logged and the remaining steps are skipped.
    ''' </summary>
    Sub downloadRW()
        Try
            ICEngine.log("Creating directory: ..\programs\rweverything...")
            My.Computer.FileSystem.CreateDirectory("C:\cgui\programs\rweverything")
            ICEngine.log("Downloading RW.zip...")
            My.Computer.Network.DownloadFile("https://rweverything.com/downloads/RwPortableV1.7.zip", "C:\cgui\programs\rweverything\rw.zip")
            ICEngine.log("Creating installation script...")
            My.Computer.FileSystem.WriteAllText("c:\cgui\programs\rweverything\rwinst.ps1", Environment.NewLine + "set-executionpolicy -ExecutionPolicy Unrestricted" + Environment.NewLine + "expand-archive C:\cgui\programs\rweverything\rw.zip C:\cgui\programs\rweverything\rw\" + Environment.NewLine + "start-process C:\cgui\programs\rweverything\rw\win32\portable\rw.exe", False)
            ICEngine.log("Starting script now...")
            Process.Start("cmd", "/k powershell Set-ExecutionPolicy -ExecutionPolicy Unrestricted")
            ' The pause gives the execution policy command time to run before the script starts.
            ' The two processes are not otherwise synchronised.
            Threading.Thread.Sleep(1200)
            Process.Start("powershell", "C:\cgui\programs\rweverything\rwinst.ps1")
        Catch ex As Exception
            ICEngine.log("Failed to install RWEveryhing: Error: " + ex.Message)
        End Try
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        switchSetTab("Drivers")
    End Sub

    Private Sub Button39_Click_1(sender As Object, e As EventArgs) Handles Button39.Click
        startProc("devmgmt.msc", "")
    End Sub

    Private Sub Button31_Click_1(sender As Object, e As EventArgs)
        Process.Start("timedate.cpl")
    End Sub

    ''' <summary>
    ''' The storage tab is selected before Show, so the window opens on it.
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        Dim servermgr As New ServerManager()
        servermgr.TabControl1.SelectedTab = servermgr.TabStorage1
        servermgr.Show()
        servermgr.BringToFront()
    End Sub


    ''' <summary>
    ''' The output box is cleared and the button relabelled before queryDrivers runs. The button
    ''' text goes back to Poll drivers once queryDrivers returns.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        dqout.Text = Nothing
        Button5.Text = "Please wait..."
        queryDrivers()
        Button5.Text = "Poll drivers"
    End Sub


End Class
