Imports System.Net
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' The screens and modules opened from CoreSettings and Form1's menus: personalisation, roles and
''' features, security centre, startup apps, the dependency installer, and the small ones.
''' </summary>
Public Class ScreensTests
    Implements IDisposable

    ''' <summary>
    ''' Shared, so the folder and its link are made once per test process, even though each test
    ''' builds a new instance. The process id keeps parallel runs apart.
    ''' </summary>
    Private Shared folder As String
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this holds the folder in use before
    ''' the switch, for Dispose to restore.
    ''' </summary>
    Private ReadOnly runFolder As String = Environment.CurrentDirectory

    ''' <summary>
    ''' The tests work in a folder of their own, with c: a link to C: there. In the folder the other
    ''' classes share, C:\CGUI may sit beside C:\cgui, and as FileStream matches a missing name in
    ''' any case, the program's new files could land in either.
    ''' </summary>
    Public Sub New()
        If folder Is Nothing Then
            folder = Path.Combine(Path.GetTempPath(), "cgui-screens-" & Process.GetCurrentProcess().Id)
            ' On Linux, "C:" is an ordinary folder name here, and Windows-style paths such as
            ' "C:\cgui" resolve inside it relative to the working folder.
            Directory.CreateDirectory(Path.Combine(folder, "C:"))
            ' A relative symbolic link "c:" points at "C:", so lower-case paths reach the same
            ' files. WaitForExit makes sure the link exists before any test uses it.
            Process.Start("ln", "-s C: """ & Path.Combine(folder, "c:") & """").WaitForExit()
        End If
        ' Every test runs with this folder as the working folder. The current directory belongs to
        ' the whole process, which is why Dispose switches back.
        Directory.SetCurrentDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(runFolder)
    End Sub

    '--- personalisationRT (CoreSettings' Dock page: personalisationRT.ShowDialog())

    <Fact>
    Public Sub PersonalisationWithoutWallpaperShowsTheCrashAndCloses()
        ' Removes the wallpaper, so opening the screen fails while loading it.
        Unlink("c:\cgui\wp32.png")
        ' Assigning Nothing to a My.Forms default instance disposes it, and reading it next
        ' creates a fresh one, so each test starts from a new window.
        Forms.personalisationRT = Nothing
        Forms.personalisationRT.ShowDialog()
        ' The crash window's Tag names the screen that failed, and its text names the missing
        ' file.
        Dim crash = Application.OpenForms.OfType(Of AppCrash).Last()
        Assert.Equal("Personalisation", crash.Tag)
        Assert.Contains("wp32.png", crash.TextBox1.Text)
        crash.Close()
        ' The failed screen must also take its dock button off again.
        Assert.DoesNotContain("Personalisation", DockTags())
    End Sub

    <Fact>
    Public Sub PersonalisationPreviewsTheWallpaperFadesInAndItsDockButtonShowsIt()
        Dim form = OpenPersonalisation()
        Dim opacity As Double, docked, shown As Boolean
        ' Runs once the dialog is up and has faded in past 0.84. It records the opacity and
        ' whether a dock button exists, hides the window and shows it again through that button,
        ' then closes it with Button60.
        OnDialog(Of personalisationRT)(Sub(f)
                                           opacity = f.Opacity
                                           docked = DockTags().Contains("Personalisation")
                                           f.Hide()
                                           ' Equals on the literal tolerates items whose Tag is
                                           ' Nothing or not a string. Last picks the newest
                                           ' matching button.
                                           Forms.Form1.ToolStrip2.Items.Cast(Of ToolStripItem).Last(Function(i) "Personalisation".Equals(i.Tag)).PerformClick()
                                           shown = f.Visible
                                           form.Button60.PerformClick()
                                       End Sub, Function(f) f.Opacity > 0.84)
        form.ShowDialog()
        ' Both previews are built from the 8x6 wallpaper written by OpenPersonalisation, so each
        ' is 8 pixels wide.
        Assert.Equal(8, form.PictureBox2.Image.Width)
        Assert.Equal(8, form.PictureBox4.Image.Width)
        Assert.True(File.Exists(WinPath("C:\cgui\temp.png")))
        ' Precision 2 compares after rounding to two decimal places, so an opacity such as 0.849
        ' or 0.851 matches 0.85.
        Assert.Equal(0.85, opacity, 2)
        Assert.True(docked)
        Assert.True(shown)
        ' After closing, the window has faded down to 0.1, and its dock button is gone.
        Assert.Equal(0.1, form.Opacity, 2)
        Assert.DoesNotContain("Personalisation", DockTags())
        ' The settings screen opens the same window again.
        OnDialog(Of personalisationRT)(Sub(f) form.Button60.PerformClick(), Function(f) f.Opacity > 0.84)
        form.ShowDialog()
        ' wploc keeps the lower-case path exactly as the program wrote it.
        Assert.Equal("c:\cgui\wp32.png", form.wploc)
        Assert.Equal(8, form.PictureBox2.Image.Width)
        Assert.DoesNotContain(Application.OpenForms.OfType(Of AppCrash), Function(c) "Personalisation".Equals(c.Tag))
    End Sub

    <Fact>
    Public Sub PersonalisationConfigurationTileEditsTheDockResourcesFile()
        ' Known contents let the editor's text be checked against what was written.
        File.WriteAllText(WinPath("c:\cgui\programs\f1\resources.inf"), "theme=dark")
        Dim form = OpenPersonalisation()
        OnDialog(Of personalisationRT)(Sub(f)
                                           ' The tile is a PictureBox, so its click is raised
                                           ' through the protected OnClick. Button1 then closes
                                           ' the dialog, so ShowDialog returns.
                                           Raise(form.PictureBox6, "OnClick")
                                           form.Button1.PerformClick()
                                       End Sub)
        form.ShowDialog()
        Dim editor = Application.OpenForms.OfType(Of advSampleConfig).Last()
        ' The editor is pointed at the bar's resources file and loads its text.
        Assert.Equal("c:\cgui\programs\f1\resources.inf", editor.configlocation)
        Assert.Equal("theme=dark", editor.TextBox1.Text)
        editor.Close()
    End Sub

    Private Function OpenPersonalisation() As personalisationRT
        ' A blank 8x6 PNG is enough for the wallpaper to load. Its size is what the preview
        ' asserts check.
        Using wallpaper As New Bitmap(8, 6)
            wallpaper.Save(WinPath("c:\cgui\wp32.png"))
        End Using
        ' temp.png is removed, so its existence afterwards proves the screen wrote it again.
        File.Delete(WinPath("C:\cgui\temp.png"))
        Forms.personalisationRT = Nothing
        Return Forms.personalisationRT
    End Function

    '--- RolesAndFeatures (Form1's "Roles and Features": RolesAndFeatures.Show())

    <Fact>
    Public Sub RolesAndFeaturesRefusesANonServerSystemWithoutTheBypass()
        ' With the bypass off, this test's system counts as not a server, so the screen refuses.
        ICEngine.devBypassState = False
        Dim dockBar = Bar()
        ' The refusal box is answered OK, and its caption "Server Manager" is recorded.
        Dim refused = AnswerDialogs(DialogResult.OK)
        Forms.RolesAndFeatures = Nothing
        ' A reference is kept to the instance the menu item will show, so IsDisposed can be
        ' checked after it closes itself.
        Dim form = Forms.RolesAndFeatures
        dockBar.ToolStripMenuItem23.PerformClick()
        Assert.Equal({"Server Manager"}, refused)
        Assert.True(form.IsDisposed)
        ' No waiter may be left behind by the refused load.
        Assert.Empty(Application.OpenForms.OfType(Of waiter))
        Assert.DoesNotContain("Roles", DockTags())
    End Sub

    <Fact>
    Public Sub RolesAndFeaturesListsThePowerShellFeaturesWithTheBypass()
        Dim form = OpenRolesAndFeatures("[X] File and Storage Services")
        ' The features come from one PowerShell call, whose arguments begin with
        ' "get-windowsfeature >" and so send its output to a file.
        Assert.StartsWith("get-windowsfeature >", FakeCalls("powershell").Single())
        Assert.Equal("[X] File and Storage Services", form.TextBox1.Text)
        ' The waiter shown during the load must be hidden again once the list is filled.
        Assert.False(Forms.waiter.Visible)
        Assert.Contains("Roles", DockTags())
        form.Button14.PerformClick()
        Assert.Same(form.TabPage2, form.TabControl1.SelectedTab)
        form.Button12.PerformClick()
        Assert.Same(form.TabPage1, form.TabControl1.SelectedTab)
        form.Button15.PerformClick()
        Assert.Same(form.TabPage3, form.TabControl1.SelectedTab)
        ' With the bypass turned off after Button3, Button15 no longer reaches TabPage3 and the
        ' screen stays on TabPage1.
        form.Button3.PerformClick()
        ICEngine.devBypassState = False
        form.Button15.PerformClick()
        Assert.Same(form.TabPage1, form.TabControl1.SelectedTab)
        ' Button1 closes the screen for good: it is disposed and its dock button removed.
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.DoesNotContain("Roles", DockTags())
    End Sub

    <Fact>
    Public Sub RolesAndFeaturesWithoutPowerShellOutputReportsAndCloses()
        ' The answers are set up before opening, because the report box appears during Show.
        Dim reported = AnswerDialogs(DialogResult.OK)
        Dim form = OpenRolesAndFeatures(Nothing)
        ' The shared bypass flag is reset at once, before any assert can stop the test.
        ICEngine.devBypassState = False
        Assert.Equal({"Roles and Features"}, reported)
        Assert.True(form.IsDisposed)
        Assert.Contains("Unable to gather installed features.", Forms.OngoingThing.LogBox.Text)
    End Sub

    Private Function OpenRolesAndFeatures(features As String) As RolesAndFeatures
        ICEngine.devBypassState = True
        ' PowerShell is made to write the given text to instfeat.inf. When the text is Nothing,
        ' the output file is left missing, as the failure test needs.
        FakeProgram("powershell", "c:\cgui\instfeat.inf", features)
        Forms.RolesAndFeatures = Nothing
        Dim form = Forms.RolesAndFeatures
        form.Show()
        Return form
    End Function

    '--- seccent (CoreSettings' Security Centre: seccent.Show())

    <Fact>
    Public Sub SecurityCentreDetectsDefenderAndChecksItsProcessEverySecond()
        Dim form = OpenSecurityCentre()
        ' Only Windows Defender is found, because only its program file exists in the test folder.
        Assert.Equal({"Microsoft Windows Defender"}, form.ComboBox1.Items.Cast(Of String))
        Assert.True(form.Button3.Enabled)
        Assert.False(form.oavbut.Visible)
        ' The status is refreshed by a timer, so each state is awaited for up to 3000 ms.
        Assert.True(WaitFor(Function() form.Label2.Text = "Microsoft Windows Defender is NOT active.", 3000))
        ' Starting a process with Defender's name flips the label to active within the next
        ' checks.
        Dim defender = StartProcessNamed("MsMpEng")
        Assert.True(WaitFor(Function() form.Label2.Text = "Microsoft Windows Defender is active.", 3000))
        defender.Kill()
        ' Button6 closes and disposes the screen and takes its dock button off.
        form.Button6.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.DoesNotContain("Security Centre", DockTags())
    End Sub

    <Fact>
    Public Sub SecurityCentreRescanFindsAnotherProductAndConfiguresIt()
        Dim form = OpenSecurityCentre()
        ' An empty file at a second product's install path is enough for a rescan to list that
        ' product after Defender.
        File.WriteAllText(WinPath("C:\Program Files\Avast Software\Avast\AvastSvc.exe"), "")
        form.Button2.PerformClick()
        ' The file is removed right after the rescan, so later tests do not list the product.
        Unlink("C:\Program Files\Avast Software\Avast\AvastSvc.exe")
        Assert.Equal({"Microsoft Windows Defender", "Avast! Antivirus"}, form.ComboBox1.Items.Cast(Of String))
        ' Choosing a product other than Defender shows oavbut, and the status check then follows
        ' the chosen product.
        form.ComboBox1.SelectedIndex = 1
        Assert.True(form.oavbut.Visible)
        Assert.True(WaitFor(Function() form.Label2.Text = "Avast! Antivirus is NOT active.", 3000))
        form.Close()
    End Sub

    <Fact>
    Public Sub SecurityCentreStartScanRunsDefendersCommandLineScanner()
        Dim form = OpenSecurityCentre()
        ' The scan's start box is answered OK, and its caption "startProc" is recorded.
        Dim dialogs = AnswerDialogs(DialogResult.OK)
        form.Button3.PerformClick()
        Assert.Equal({"startProc"}, dialogs)
        ' The log shows Defender's command-line scanner started with "-Scan 0".
        Assert.Contains("Starting C:\Program Files\Windows Defender\MpCmdRun.exe -Scan 0", Forms.OngoingThing.LogBox.Text)
        form.Close()
    End Sub

    Private Function OpenSecurityCentre() As seccent
        ' An empty MsMpEng.exe file makes Windows Defender the detected product.
        File.WriteAllText(WinPath("C:\Program Files\Windows Defender\MsMpEng.exe"), "")
        Forms.seccent = Nothing
        Forms.seccent.Show()
        Return Forms.seccent
    End Function

    '--- testcent, f1health, mucp, men2, shelldet

    <Fact>
    Public Sub TestCentreGpuQueriesReportWhatWmiCannotAnswer()
        Forms.testcent = Nothing
        Dim form = Forms.testcent
        form.Show()
        ' Opening testcent also shows the log window.
        Assert.True(Forms.OngoingThing.Visible)
        form.TextBox1.Text = "AdapterRAM"
        form.Button2.PerformClick()
        ' On this host the AdapterRAM query cannot be answered, so the error is logged, not shown
        ' as a crash.
        Assert.Contains("[testcent] [ERROR] During AdapterRAM ==", Forms.OngoingThing.LogBox.Text)
        form.Button1.PerformClick()
        form.Close()
        Assert.DoesNotContain("testcent", DockTags())
    End Sub

    <Fact>
    Public Sub F1HealthTabulatesForm1sTimers()
        ' The timer's interval is saved, so it can be put back after the test changes it.
        Dim interval = Forms.Form1.batman.Interval
        Forms.f1health = Nothing
        Forms.Form1.ToolStripMenuItem55.PerformClick()
        Dim form = Forms.f1health
        Assert.True(form.Visible)
        ' The table lists Form1's timers one per row, with batman first and netchecker in row 8.
        Assert.Equal("batman", form.cgapps.Rows(0).Cells(0).Value)
        Assert.Equal("netchecker", form.cgapps.Rows(8).Cells(0).Value)
        Forms.Form1.batman.Interval = 4321
        ' A 1 ms interval refreshes the table almost at once, so the new 4321 interval appears in
        ' column 2.
        form.Timer1.Interval = 1
        Assert.True(WaitFor(Function() form.cgapps.Rows(0).Cells(2).Value = 4321))
        ' The refresh must keep the same rows: netchecker stays in row 8 and is not repeated in
        ' row 9.
        Assert.Equal("netchecker", form.cgapps.Rows(8).Cells(0).Value)
        Assert.NotEqual("netchecker", form.cgapps.Rows(9).Cells(0).Value)
        Forms.Form1.batman.Interval = interval
        form.Close()
    End Sub

    <Fact>
    Public Sub MenuSystemUserOpensTheUserPanelWithTheUsersName()
        Forms.mucp = Nothing
        ' men2 is created directly. Its Button1 opens the user panel through the default instance
        ' reset above.
        Dim menu As New men2
        menu.Show()
        menu.Button1.PerformClick()
        Dim panel = Forms.mucp
        Assert.True(panel.Visible)
        ' The panel shows the current user's name from My.User.
        Assert.Equal(CoreGUI.My.User.Name, panel.curn.Text)
        panel.Close()
        menu.Close()
    End Sub

    <Fact>
    Public Sub ShellDetectionKillsTheDetectedShell()
        Dim shell = StartProcessNamed("cguitestshell")
        ' With a detected shell and "kill" as the default, RadioButton1 is preselected and
        ' labelled "(Recommended)".
        Dim form As New shelldet With {.detectedProc = "cguitestshell", .defaultOption = "kill"}
        form.Show()
        Assert.True(form.RadioButton1.Checked)
        Assert.EndsWith("(Recommended)", form.RadioButton1.Text)
        form.Button1.PerformClick()
        ' Confirming with Button1 must end the shell within two seconds and close the window.
        Assert.True(shell.WaitForExit(2000))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ShellDetectionRelocatesCoreGUIOrPutsItOnTop()
        ' The bar's location and upper-bar setting are saved and restored at the end, because
        ' other tests share the bar.
        Dim place = Forms.Form1.Location, upper = Forms.Form1.UseUpperBar
        ' "relocate" as the default preselects RadioButton2. Confirming it moves the bar to 0,0 as
        ' an upper bar.
        Dim form As New shelldet With {.detectedProc = "other", .defaultOption = "relocate"}
        form.Show()
        Assert.True(form.RadioButton2.Checked)
        form.Button1.PerformClick()
        Assert.Equal(Point.Empty, Forms.Form1.Location)
        Assert.Equal(True, Forms.Form1.UseUpperBar)
        ' A shelldet with no options set still offers RadioButton4, which puts the bar on top.
        form = New shelldet
        form.Show()
        form.RadioButton4.Checked = True
        form.Button1.PerformClick()
        Assert.True(Forms.Form1.TopMost)
        Forms.Form1.TopMost = False
        Forms.Form1.Location = place
        Forms.Form1.UseUpperBar = upper
    End Sub

    '--- sapmgr / sapmgrctrl (CoreSettings' Startup Applications: New sapmgr, Show)

    <Fact>
    Public Sub StartupAppsShowsEachFilesSettingAndWritesTheChoiceBack()
        Directory.CreateDirectory(WinPath("C:\cgui\autostart"))
        Dim md5s As New Dictionary(Of String, String)
        ' Each file's text includes its name, so the three MD5 values differ and each app has its
        ' own registry value.
        For Each app In {"cgui-new.exe", "cgui-allowed.exe", "cgui-fault.exe"}
            Dim file = WinPath("C:\cgui\autostart\" & app)
            IO.File.WriteAllText(file, "startup app " & app)
            md5s(app) = ICEngine.eMD5this(file)
            ' Leftover values are deleted, so cgui-new.exe really has no setting.
            DeleteAutostartValue(md5s(app))
        Next
        ' Values map to statuses as follows: no value gives "New Startup App, Not Configured", 2
        ' gives "Autostart Enabled", 1 gives "Do NOT autostart", and 7, which is none of those,
        ' gives "Configuration Fault".
        ICEngine.writeConfig("autostart", md5s("cgui-allowed.exe"), 2, RegistryValueKind.DWord)
        ICEngine.writeConfig("autostart", md5s("cgui-fault.exe"), 7, RegistryValueKind.DWord)
        Dim form As New sapmgr
        form.Show()
        Assert.Equal("New Startup App, Not Configured", StartupStatus(form, "cgui-new.exe"))
        Assert.Equal("Autostart Enabled", StartupStatus(form, "cgui-allowed.exe"))
        Assert.Equal("Configuration Fault", StartupStatus(form, "cgui-fault.exe"))
        Dim offered As Boolean
        ' When the choice dialog opens, the test records whether RadioButton1 was preselected for
        ' the enabled app, then picks RadioButton2 and confirms.
        OnDialog(Of sapmgrctrl)(Sub(choice)
                                    offered = choice.RadioButton1.Checked
                                    choice.RadioButton2.Checked = True
                                    choice.Button1.PerformClick()
                                End Sub)
        Dim row = form.cgapps.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "cgui-allowed.exe").Index
        ' The current cell is set to the same row the event names, so the handler finds that row
        ' either way.
        form.cgapps.CurrentCell = form.cgapps.Rows(row).Cells(0)
        Raise(form.cgapps, "OnCellContentDoubleClick", New DataGridViewCellEventArgs(0, row))
        Assert.True(offered)
        ' RadioButton2 writes 1 for the app's MD5, and the grid then shows the matching status.
        Assert.Equal(1, ICEngine.readConfig("autostart", md5s("cgui-allowed.exe")))
        Assert.Equal("Do NOT autostart", StartupStatus(form, "cgui-allowed.exe"))
        form.Button1.PerformClick()
        ' The values are deleted again, so later runs start from no settings.
        For Each md5 In md5s.Values
            DeleteAutostartValue(md5)
        Next
    End Sub

    Private Function StartupStatus(form As sapmgr, app As String) As String
        ' The first row whose column 0 holds the app name gives its status from column 1. First
        ' throws if the app is not listed.
        Return form.cgapps.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = app).Cells(1).Value
    End Function

    Private Sub DeleteAutostartValue(md5 As String)
        ' CreateSubKey opens the key, or creates it if missing. DeleteValue with False does not
        ' throw when the value is absent.
        Using key = Registry.CurrentUser.CreateSubKey("Software\CoreGUI\autostart")
            key.DeleteValue(md5, False)
        End Using
    End Sub

    '--- InstAdDep_S1 (CoreSettings' Additional Dependancies: InstAdDep_S1.Show())

    Private Shared ReadOnly dependencies As New Dictionary(Of String, String) From {
        {"/instadl/ai/cgui/cguiwp32/v1.0.5%20dev/cguiwp32.exe", "c:\cgui\autostart\cguiwp32.exe"},
        {"/instadl/ai/cgui/cguiwp32/def/wp32.png", "c:\cgui\wp32.png"},
        {"/instadl/ai/cgui/cguiupd/infdev/v1.0.3/1620/CGUIUPD.exe", "c:\cgui\CGUIUPD.exe"},
        {"/instadl/ai/cgui/cguimd/v0.0.1/1844/CGUIMD.exe", "c:\cgui\CGUIMD.exe"}}

    <Fact>
    Public Sub AdditionalDependanciesDownloadAllFourFromTheConfiguredAddress()
        ' The window keeps handling its messages (a timer's ticks here) while a download is held up.
        Dim ticks = 0, ticked = 0
        ' A WinForms timer ticks on the UI thread every 20 ms. Ticks counted during a download
        ' show whether that thread kept running.
        Dim pump As New Timer With {.Interval = 20}
        AddHandler pump.Tick, Sub() ticks += 1
        pump.Start()
        ' Each request is held for 500 ms, and the most ticks seen during any one request are
        ' kept.
        Dim form = InstallDependencies(dependencies.Keys, Sub()
                                                              Dim before = ticks
                                                              Threading.Thread.Sleep(500)
                                                              ticked = Math.Max(ticked, ticks - before)
                                                          End Sub)
        ' The installer closes itself when it is done, and it must do so within eight seconds.
        Assert.True(WaitFor(Function() form.IsDisposed, 8000))
        pump.Stop()
        ' At 20 ms, 500 ms allows about 25 ticks. More than 5 shows the window kept handling
        ' messages while a download was held up.
        Assert.True(ticked > 5, ticked & " ticks")
        Assert.True(Forms.successbox.Visible)
        For Each d In dependencies
            ' The server returns each URL path as its content, so each file must contain the path
            ' it was fetched from.
            Assert.Equal(d.Key, File.ReadAllText(WinPath(d.Value)))
        Next
        Forms.successbox.Close()
    End Sub

    <Fact>
    Public Sub AdditionalDependanciesReportAFailedDownload()
        ' Every file except wp32.png is served, so that one download fails and the installer must
        ' report it.
        Dim form = InstallDependencies(dependencies.Keys.Where(Function(k) Not k.EndsWith("wp32.png")))
        Assert.True(WaitFor(Function() form.IsDisposed, 8000))
        Assert.False(Forms.successbox.Visible)
        ' The failure appears as a crash window tagged with the installer's name, with more detail
        ' in its text.
        Dim crash = Application.OpenForms.OfType(Of AppCrash).Last()
        Assert.Equal("Additional Dependancies Installer", crash.Tag)
        Assert.Contains("More specifically, ", crash.TextBox1.Text)
        crash.Close()
    End Sub

    Private Function InstallDependencies(served As IEnumerable(Of String), Optional serving As Action = Nothing) As InstAdDep_S1
        Directory.CreateDirectory(WinPath("c:\cgui\autostart"))
        ' Earlier targets are removed, so the final checks only see files from this run.
        For Each target In dependencies.Values
            Unlink(target)
        Next
        ' As each file downloads, its Windows name is linked to where the download lands.
        Dim server = Serve(served.ToDictionary(Function(k) k, Function(k) k), Sub(url)
                                                                                  WinPath(dependencies(url))
                                                                                  If serving IsNot Nothing Then serving()
                                                                              End Sub)
        ' The configured address is saved here and restored when the installer closes.
        Dim address = CoreGUI.My.MySettings.Default.AdDepBaseAddress
        CoreGUI.My.MySettings.Default.AdDepBaseAddress = server.Prefixes.First().TrimEnd("/"c)
        Forms.successbox = Nothing
        Forms.InstAdDep_S1 = Nothing
        ' The instance is read before the settings button shows it, so the handler below is
        ' attached to that same window.
        Dim form = Forms.InstAdDep_S1
        ' The server and the address live exactly as long as the installer window.
        AddHandler form.FormClosed, Sub()
                                        server.Close()
                                        CoreGUI.My.MySettings.Default.AdDepBaseAddress = address
                                    End Sub
        ' Opened as the settings screen's Additional Dependancies page opens it, after its Yes.
        Bar()
        Dim settings As New CoreSettings
        settings.Show()
        settings.Button51.PerformClick()
        ' The handler must be set before Button31 opens the confirmation dialog, so it is
        ' registered between the two clicks. Its Button1 is the Yes.
        OnDialog(Of confrestzdrp)(Sub(d) d.Button1.PerformClick())
        settings.Button31.PerformClick()
        ' Closing the settings screen leaves the installer it opened running.
        settings.Close()
        Return form
    End Function

    '--- CoreSettings' Updates page (Check for Updates: getUpdate)

    <Fact>
    Public Sub UpdatesPageReportsAFailedCheckFindsTheServedUpdateAndLaunchesSconfig()
        FakeProgram("sconfig")
        Const build = "/instadl/ai/cgui/infdev/"
        ' The served dictionary starts empty, so the first check fails. Entries added later are
        ' served to the second check.
        Dim files As New Dictionary(Of String, String)
        ' The leftovers' clean-up runs beside the check, so the first download waits until it is done.
        Dim server = Serve(files, Sub(url)
                                      If url.EndsWith("CGUIAUPDaarch32.exe") Then Threading.Thread.Sleep(2000)
                                  End Sub)
        ' Pointing DNS and the base address at the local server keeps the check off the network.
        CoreGUI.My.MySettings.Default.UpdateDnsServers = "127.0.0.1"
        CoreGUI.My.MySettings.Default.UpdateBaseAddress = server.Prefixes.First().TrimEnd("/"c)
        ' An existing updater program and a coregui.exe in place give the check a current install
        ' to compare against.
        ProgramFolder("c:\cgui\programs\OnlineUpdates\CGUIAUPD32.exe")
        File.WriteAllText(WinPath("c:\cgui\coregui.exe"), "build in place")
        Bar()
        Dim s As New CoreSettings
        s.Show()
        Try
            s.Button52.PerformClick()
            s.Button19.PerformClick()
            ' Button19 is disabled while checking. Its return to enabled marks the end of the
            ' check.
            Assert.True(WaitFor(Function() s.Button19.Enabled, 20000))
            Assert.StartsWith("Failed to check for updates." & Environment.NewLine & Environment.NewLine & "Unable to get latest CoreGUI version from server.", s.Label46.Text)
            ' After a failed check, the status timer is not left running.
            Assert.False(s.setUpdateStatus.Enabled)
            ' The check follows a chain of files: enterprise.txt names the version v9.1,
            ' v9.1/latest.txt names the channel stable, stable/latest.txt names the build 2042,
            ' and v9.1/stable/2042 holds coregui.exe.
            files.Add("/instadl/ai/cgui/cguiaupd32/aarch32/v1.0.0/CGUIAUPDaarch32.exe", "updater")
            files.Add(build & "enterprise.txt", "v9.1")
            files.Add(build & "v9.1/latest.txt", "stable")
            files.Add(build & "v9.1/stable/latest.txt", "2042")
            files.Add(build & "v9.1/stable/2042/coregui.exe", "new build")
            s.Button19.PerformClick()
            Assert.True(WaitFor(Function() s.Button19.Enabled, 20000))
            ' The label combines the version and the build read above.
            Assert.Equal("New update available!" & Environment.NewLine & "CoreGUI v9.1 build 2042", s.Label46.Text)
            Assert.Equal("Install Update", s.Button19.Text)
            s.TabControl5.SelectedTab = s.TabPage29
            ' The sconfig launch on TabPage29 is only checked after the screen and server are
            ' closed, waiting up to 10 seconds for exactly one call.
            s.Button17.PerformClick()
        Finally
            s.Close()
            server.Close()
        End Try
        Assert.True(WaitFor(Function() FakeCalls("sconfig").Length = 1, 10000))
    End Sub

    '--- tpmmod, tsserver

    <Fact>
    Public Sub TpmToolOutputIsParsed()
        ' The tool output uses LF line ends. Lines such as "-TPM Version: 2.0" give the value
        ' after the colon.
        FakeProgram("cmd", "c:\cgui\tpm.inf", "TPM Present: True" & vbLf & "-TPM Version: 2.0" & vbLf & "-TPM Has Vulnerable Firmware: True")
        ' The shared fields are reset first, so the asserts prove that this call set them.
        tpmmod.TPMPresent = False
        tpmmod.TPMVersion = "Not detected"
        tpmmod.TPMVulnerable = False
        Assert.Equal(True, tpmmod.updateTPMInfoSilent())
        Assert.True(tpmmod.TPMPresent)
        Assert.Equal("2.0", tpmmod.TPMVersion)
        Assert.True(tpmmod.TPMVulnerable)
        ' The information comes from one cmd call running tpmtool, with its output sent to a file.
        Assert.StartsWith("/c tpmtool GETDEVICEINFORMATION >", FakeCalls("cmd").Single())
        ' getTPMinfo returns the tool's text as written.
        Assert.StartsWith("TPM Present: True", tpmmod.getTPMinfo())
    End Sub

    <Fact>
    Public Sub TpmInfoWithoutToolOutputIsFalse()
        ' With no output file, both calls return False; getTPMinfo returns False, not text.
        FakeProgram("cmd", "c:\cgui\tpm.inf", Nothing)
        Assert.Equal(False, tpmmod.updateTPMInfoSilent())
        Assert.Equal(False, tpmmod.getTPMinfo())
    End Sub

    <Fact>
    Public Sub TsServerReportsNoConnectionStatus()
        ' The flag is set first, so the assert shows that a status of "error" clears it.
        tsserver.areConnectionsAllowed = True
        Assert.Equal("error", tsserver.getConnectionsStatus())
        Assert.False(tsserver.areConnectionsAllowed)
    End Sub

    '--- helpers

    Private Function DockTags() As List(Of Object)
        ' Tags come from every dock item, including those whose Tag is Nothing, and are compared
        ' by Contains in the tests.
        Return Forms.Form1.ToolStrip2.Items.Cast(Of ToolStripItem).Select(Function(i) i.Tag).ToList()
    End Function
End Class
