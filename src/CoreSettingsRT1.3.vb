Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class CoreSettingsRT1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabDiagnostics As System.Windows.Forms.TabPage
    Friend WithEvents TabSpecs As System.Windows.Forms.TabPage
    Friend WithEvents TabAbout As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents EasyAccess1 As System.Windows.Forms.TabPage
    Friend WithEvents EasyAccess2 As System.Windows.Forms.TabPage

    Sub checkpolicy_SOWARN()
        Try
            'new function to check policy for sowarn
            CoreSettingsLog("Applications/Startup", "Verifying SOWARN policy now...")
            CoreSettingsLog("Applications/Startup", "Reading policy file...")
            If My.Computer.FileSystem.FileExists(policypath_sowarn) Then
                If ICEngine.CheckPolicy("SOWARN") = True Then
                    CheckBox3.CheckState = CheckState.Checked
                Else
                    CheckBox3.CheckState = CheckState.Unchecked
                End If
            Else
                Try
                    CoreSettingsLog("Applications/Startup", "Updating policy file as no policy file exists.")
                    My.Computer.FileSystem.WriteAllText(policypath_sowarn, "TRUE", False)
                    checkpolicy_SOWARN()
                Catch eX As Exception
                    CoreSettingsLog("Applications/Startup", "POLICY ERROR! Please RESTART CoreGUI: " + eX.Message.ToString)
                End Try
            End If
        Catch ex As Exception
            CoreSettingsLog("Applications/Startup", "Check Policy Verification failed! Error caught @ " + ex.Message.ToString)
        End Try
    End Sub

    Sub CoreSettingsLog(ByVal subnm As String, ByVal s2l As String)
        Try
            OngoingThing.Log("[CoreSettings] [" + subnm + "] " + s2l)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs)
        Try
            Form1.updatenotif.Visible = True
            CoreSettingsLog("[Updates]", "Starting automatic updates service with OnDemand...")
            Form1.AutoUpdateCheck.Start()
            CoreSettingsLog("[Updates]", "Service started successfully.")
            Dim success As New successbox
            success.Label2.Text = "Checking for updates. Please check for the " + Environment.NewLine + "update icon in the dock."
            success.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        dockwatch.Show()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs)
        Dim i As New installaddfeat
        i.Show()
    End Sub

    Private Sub Button21_Click_1(sender As Object, e As EventArgs) Handles Button21.Click
        Dim s As New devmgr
        s.Show()
    End Sub

    Sub updcleanup()
        Dim tbl() As String = {"c:\cgui\lver.txt", "c:\cgui\ltyp.txt", "c:\cgui\lbui.txt", "c:\cgui\potupd.exe", _
                               "c:\cgui\programs\onlineupdates\cgui.exe", "c:\cgui\programs\onlineupdates\cguiaupd32.exe", _
                               "c:\cgui\programs\onlineupdates\latestbuild.inf", "c:\cgui\programs\onlineupdates\latestdate.inf", "c:\cgui\programs\onlineupdates\latestversion.inf"}
        For i = 0 To tbl.Length - 1
            OngoingThing.Log("[CoreSettings] [GLV] Cleaning up left over file: " + CStr(tbl(i)))
            Try
                My.Computer.FileSystem.DeleteFile(tbl(i))
                OngoingThing.Log("[CoreSettings] [GLV] Removed leftover file " + CStr(tbl(i)) + " successfully.")
            Catch ex As Exception
                OngoingThing.Log("[CoreSettings] [GLV] Unable to remove leftover file " + CStr(tbl(i)) + " it may be in use by the updater.")
            End Try
        Next
    End Sub

    Private Sub Button19_Click_1(sender As Object, e As EventArgs) Handles Button19.Click
        If Button19.Text = "Install Update" Then
            OngoingThing.Log("[CoreSettings] [GLV] Verifying update before run....")
            Dim hashcheck As String = eMD5this("c:\cgui\programs\onlineupdates\cgui.exe").ToString
            If hashcheck = storedupdate5.ToString Then
                Try
                    Process.Start("c:\cgui\programs\onlineupdates\cguiaupd32.exe")
                Catch ex As Exception
                    OngoingThing.Log("[CoreSettings] [GLV] [ERROR] Unable to start the update application. Please restart CoreGUI and try again.")
                End Try
            Else
                OngoingThing.Log("[CoreSettings] [GLV] The update file specified differs from the original update file. The update has been blocked")
                cancelUpdateSchedule("GLV", "The update failed to complete a security check to make sure the downloaded file is the one being installed.", "ERR_CHECKSUM_MISMATCH")
                Button19.Text = "Check for Updates"
            End If
            Return
        End If
        Button19.Enabled = False
        ProgressBar1.Visible = True
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 100
        Label46.Text = "Please wait while checking for updates..."
        OngoingThing.Log("[CoreSettings] [GLV] Please wait while checking for updates. CoreGUI may freeze for a few moments.")
        OngoingThing.Log("[CoreSettings] [GLV] Performing update cleanup before checking again to prevent conflicting files.")
        updcleanup()
        OngoingThing.Log("[CoreSettings] [GLV] Please wait while verifying your internet connectivity...")
        If My.Computer.Network.IsAvailable = True Then
            OngoingThing.Log("[CoreSettings] [GLV] Local connection established, checking internet connection...")
            Dim DNSList_CF As String() = {"8.8.8.8", "8.8.4.4", "1.1.1.1"}
            Dim DNSList_CFSuccess As Integer = 0
            For i = 0 To DNSList_CF.Length - 1
                Try
                    My.Computer.Network.Ping(DNSList_CF(i))
                    DNSList_CFSuccess = 1
                    OngoingThing.Log("[CoreSettings] [GLV] Successful ping for internet connection test: " + DNSList_CF(i).ToString)
                Catch ex As Exception
                    OngoingThing.Log("[CoreSettings] [GLV] Unable to ping for internet connection test: " + DNSList_CF(i).ToString)
                End Try
            Next
            If DNSList_CFSuccess > 0 Then
                OngoingThing.Log("[CoreSettings] [GLV] Enough DNS servers have been contacted to proceed with the update. Calling MD5This to get information on the current version.")
                Dim latestvernm As String = ""
                Dim latesttypnm As String = ""
                Dim latestbuild As String = ""
                OngoingThing.Log("[CoreSettings] [GLV] Downloading required update files...0 of 4.")
                Try
                    If My.Computer.FileSystem.FileExists("c:\cgui\programs\OnlineUpdates\CGUIAUPD32.exe") Then

                    Else
                        My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/cguiaupd32/aarch32/v1.0.0/CGUIAUPDaarch32.exe", "c:\cgui\programs\OnlineUpdates\CGUIAUPD32.exe")
                    End If
                    Label46.Text = "Downloading latest update..."
                    My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/aarch32.txt", "c:\cgui\lver.txt")
                    latestvernm = My.Computer.FileSystem.ReadAllText("c:\cgui\lver.txt")
                    OngoingThing.Log("[CoreSettings] [GLV] Downloading required update files...1 of 4.")
                    My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" + latestvernm + "/latest.txt", "c:\cgui\ltyp.txt")
                    latesttypnm = My.Computer.FileSystem.ReadAllText("c:\cgui\ltyp.txt")
                    OngoingThing.Log("[CoreSettings] [GLV] Downloading required update files...2 of 4.")
                    My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" + latestvernm + "/" + latesttypnm + "/latest.txt", "c:\cgui\lbui.txt")
                    latestbuild = My.Computer.FileSystem.ReadAllText("c:\cgui\lbui.txt")
                    OngoingThing.Log("[CoreSettings] [GLV] Downloading required update files...3 of 4.")
                    OngoingThing.Log("[CoreSettings] [GLV] Determined latest build as CoreGUI " + latestvernm + " build " + latestbuild)
                    Dim latestupdatebuild As String = "CoreGUI " + latestvernm + " build " + latestbuild
                    My.Computer.Network.DownloadFile("https://downloads.example/instadl/ai/cgui/infdev/" + latestvernm + "/" + latesttypnm + "/" + latestbuild + "/coregui.exe", "c:\cgui\potupd.exe")
                    OngoingThing.Log("[CoreSettings] [GLV] Downloading required update files...4 of 4.")
                    Label46.Text = "Comparing new installation file..."
                    OngoingThing.Log("[CoreSettings] [GLV] Migrating files, please wait...0 of 4")
                    My.Computer.FileSystem.MoveFile("c:\cgui\lver.txt", "c:\cgui\programs\onlineupdates\latestversion.inf")
                    OngoingThing.Log("[CoreSettings] [GLV] Migrating files, please wait...1 of 4")
                    My.Computer.FileSystem.MoveFile("c:\cgui\ltyp.txt", "c:\cgui\programs\onlineupdates\latestdate.inf")
                    OngoingThing.Log("[CoreSettings] [GLV] Migrating files, please wait...2 of 4")
                    My.Computer.FileSystem.MoveFile("c:\cgui\lbui.txt", "c:\cgui\programs\onlineupdates\latestbuild.inf")
                    OngoingThing.Log("[CoreSettings] [GLV] Migrating files, please wait...3 of 4")
                    My.Computer.FileSystem.MoveFile("c:\cgui\potupd.exe", "c:\cgui\programs\onlineupdates\cgui.exe")
                    OngoingThing.Log("[CoreSettings] [GLV] Migrating files, please wait...4 of 4")
                    OngoingThing.Log("[CoreSettings] [GLV] Cleaning up old files...")
                    Dim tbl() As String = {"c:\cgui\lver.txt", "c:\cgui\ltyp.txt", "c:\cgui\lbui.txt"}
                    For i = 0 To tbl.Length - 1
                        OngoingThing.Log("[CoreSettings] [GLV] Cleaning up left over file: " + CStr(tbl(i)))
                        Try
                            My.Computer.FileSystem.DeleteFile(tbl(i))
                            OngoingThing.Log("[CoreSettings] [GLV] Removed leftover file " + CStr(tbl(i)) + " successfully.")
                        Catch ex As Exception
                            OngoingThing.Log("[CoreSettings] [GLV] Unable to remove leftover file " + CStr(tbl(i)) + " it may be in use by the updater.")
                        End Try
                    Next
                    Label46.Text = "Verifying update file."
                    Dim updatehash5 As String = Nothing
                    Dim origupdatehash5 As String = Nothing
                    OngoingThing.Log("Comparing new versions...please wait...")
                    'collect a hash for an update
                    updatehash5 = CStr(eMD5this("c:\cgui\programs\onlineupdates\cgui.exe"))
                    OngoingThing.Log("Update: " + updatehash5 + " [" + latestupdatebuild + "]")
                    storedupdate5 = updatehash5
                    'collect an orig hash
                    origupdatehash5 = CStr(eMD5this("c:\cgui\coregui.exe"))
                    OngoingThing.Log("In place: " + origupdatehash5)
                    'check hashes and set visible
                    If origupdatehash5 = updatehash5 Then
                        ProgressBar1.Visible = False
                        Button19.Enabled = True
                        Label46.Text = latestupdatebuild + Environment.NewLine + "You're up to date."
                        Return
                    Else
                        Label46.Text = "New update available!" + Environment.NewLine + latestupdatebuild
                        Button19.Text = "Install Update"
                        Button19.Enabled = True
                        ProgressBar1.Visible = False
                    End If
                Catch ex As Exception
                    OngoingThing.Log("[CoreSettings] [GLV] [ERROR] Unable to get latest version information: " + ex.Message.ToString)
                    cancelUpdateSchedule("GLV", "Unable to get latest CoreGUI version from server. Please check your connectivity and try again.", ex.Message.ToString)
                End Try
            Else
                cancelUpdateSchedule("ICT", "A local connection was established but no DNS servers could be contacted to ensure internet connectivity. Please retry using the CoreGUI updater application.", "No further information is provided due to the nature of this request.")
            End If
        Else
            cancelUpdateSchedule("ICT", "A local network connection was not found or could not be established. Please check your internet connection, adapters, cable or WiFi connectivity settings and try  again.", "No further information has been provided due to the nature of this error.")
            Return
        End If
    End Sub

    Sub cancelUpdateSchedule(caller As String, errortxt As String, additionalex As String)
        With New AppCrash
            .allowUnblock = False
            .Tag = "CoreSettings"
            .TextBox1.Text = "CoreSettings could not check for updates because " + errortxt + Environment.NewLine + _
                Environment.NewLine + "If further information was provided, it will be displayed below here: " + Environment.NewLine + _
                additionalex + Environment.NewLine + "CODE: " + caller
            .Show()
        End With
        Label46.Text = "Unable to check for updates. Please check the error log."
        Button19.Enabled = True
        ProgressBar1.Visible = False
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs)
        With New fmgrv2_newdir()
            .Label1.Text = "Core Settings // Rename Computer"
            .Label2.Text = "Type a new computer hostname:"
            .TextBox1.Text = My.Computer.Name
            .ShowDialog()
            If .gotnm = "declined" Then

            Else
                If .gotnm = My.Computer.Name Then
                Else
                    Try
                        If Not Regex.IsMatch(.gotnm.ToString, "^[A-Za-z0-9-]{1,63}$") Then
                            OngoingThing.Log("[RenameComputer] The computer name contains characters that are not allowed.")
                            Return
                        End If
                        OngoingThing.Log("[Rename Computer] Starting netdom renamecomputer %computername% /newname " + .gotnm.ToString + " /force")
                        Process.Start("netdom", "renamecomputer %computername% /newname " + .gotnm.ToString + " /force")
                    Catch ex As Exception
                        OngoingThing.Log("[RenameComputer] Unable to start NETDOM: " + ex.Message.ToString)

                    End Try
                End If
            End If
        End With
    End Sub

    Private Sub Button9_Click_2(sender As Object, e As EventArgs)
        With New atogui
            .Show()
        End With
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
    End Sub

    Private Sub TabAbout_Click(sender As Object, e As EventArgs)
    End Sub

    Function switchSetTab(ByVal newtab As String)
        Select Case newtab
            Case "Main Menu"
                TabControl1.SelectedTab = EasyAccess1
                Button13.Text = "CoreGUI Settings"
            Case "About"
                TabControl1.SelectedTab = TabAbout
                Button13.Text = "About CoreGUI"
            Case "Network"
                TabControl1.SelectedTab = TabConnectivity2
                Button13.Text = "Connectivity"
            Case "Display"
                TabControl1.SelectedTab = TabDisplay
                Button13.Text = "Display"
            Case "Personalisation"
                TabControl1.SelectedTab = TabPersonalisation
                Button13.Text = "Dock && Personalisation"
            Case "Activation"
                TabControl1.SelectedTab = TabActivation
                Button13.Text = "Windows Activation"
            Case "Updates"
                TabControl1.SelectedTab = TabUpdates
                Button13.Text = "CoreGUI && Windows Updates"
            Case "Additional Dependancies"
                TabControl1.SelectedTab = TabAdditionalDependancies
                Button13.Text = "Additional Dependancies && Features On Demand"
            Case "specs"
                TabControl1.SelectedTab = TabSpecs
                Button13.Text = "PC Specs"
            Case "Storage"
                TabControl1.SelectedTab = TabStorage
                Button13.Text = "Storage"
            Case "Main Menu 2"
                TabControl1.SelectedTab = EasyAccess2
                Button13.Text = "CoreGUI Settings"
            Case "Specs"
                TabControl1.SelectedTab = TabSpecs
                Button13.Text = "PC Specs"
            Case "Diagnostics"
                TabControl1.SelectedTab = TabDiagnostics
                Button13.Text = "Diagnostics"
            Case Else
                TabControl1.SelectedTab = EasyAccess1
                Button13.Text = "CoreGUI Settings"
                Return False
        End Select
        Return True
    End Function

    Private Sub Button14_Click(sender As Object, e As EventArgs)
        switchSetTab("About")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)
        switchSetTab("Network")
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs)
        switchSetTab("Display")
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs)
        switchSetTab("Storage")
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs)
        switchSetTab("Personalisation")
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs)
        switchSetTab("Activation")
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs)
        switchSetTab("Updates")
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs)
        switchSetTab("Additional Dependancies")
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs)
        switchSetTab("Main Menu 2")
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs)
        switchSetTab("Diagnostics")
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs)
        switchSetTab("Drivers")
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs)
        switchSetTab("Specs")
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs)
        switchSetTab("Main Menu")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        switchSetTab("Main Menu")
    End Sub
End Class
