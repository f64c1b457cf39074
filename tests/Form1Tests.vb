Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Drives the bar's menu items, tray labels and timers with PerformClick, raised events and
''' shortened timer intervals. Each test then checks the program, screen, log line or label that
''' follows. Timers changed for a test are put back afterwards, so later tests see the usual
''' intervals.
''' </summary>
Public Class Form1Tests
    Private Function OpenOf(type As Type) As List(Of Form)
        ' Compares the exact type, so a subclass of the wanted form does not match. Hidden forms
        ' are left out, so a screen that was only hidden counts as not open.
        Return Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType() = type AndAlso x.Visible).ToList()
    End Function

    ''' <summary>Turns the application monitor off (it stops on its next tick) and takes its buttons off.</summary>
    Private Sub StopMonitor(f As Form1)
        ' With this flag off, the monitor stops itself on its next tick, as the summary says. The
        ' wait below is what proves that tick has happened.
        f.showAppsOnTaskbar = False
        ' Buttons are removed only after the timer reports itself disabled. Otherwise a tick that
        ' is still running could dock them again after the removal.
        WaitFor(Function() Not f.procCheck.Enabled)
        ' Tests shorten this interval to 500 ms, so the 5000 ms value is restored here.
        f.procCheck.Interval = 5000
        ' Removes only the items whose Tag is listed in curdocks, so buttons docked by other
        ' screens stay. ToList takes a copy first, because removing from Items while enumerating
        ' it would throw.
        f.ToolStrip2.Items.Cast(Of ToolStripItem).Where(Function(i) f.curdocks.Contains(CStr(i.Tag))).ToList().ForEach(Sub(i) f.ToolStrip2.Items.Remove(i))
        ' Cleared after the buttons are removed, so the list and the strip agree again.
        f.curdocks.Clear()
    End Sub

    <Fact>
    Public Sub ProgramItemsStartTheirPrograms()
        Dim f = Bar()
        ' Each case holds the item, the program name and the argument string it must pass. Items
        ' such as ToolStripMenuItem21 run cmd with "/k sconfig" instead of starting sconfig
        ' directly.
        Dim cases As (Item As ToolStripItem, Program As String, Args As String)() = {
            (f.CmdToolStripMenuItem, "cmd", ""), (f.NoIdeaCLIToolStripMenuItem, "powershell", ""),
            (f.ControlPanelToolStripMenuItem, "control", ""), (f.MetroSettingsmssettingsToolStripMenuItem, "ms-settings:", ""),
            (f.OpenSMToolStripMenuItem, "opensm", ""), (f.ToolStripMenuItem34, "eventvwr", ""),
            (f.ToolStripMenuItem31, "certmgr.msc", ""), (f.ToolStripMenuItem33, "compmgmt.msc", ""), (f.ToolStripMenuItem35, "devmgmt.msc", ""),
            (f.ToolStripMenuItem32, "diskmgmt.msc", ""), (f.ToolStripMenuItem30, "diskpart", ""), (f.crtm, "timedate.cpl", ""),
            (f.ToolStripMenuItem21, "cmd", "/k sconfig"), (f.ToolStripMenuItem28, "cmd", "/k ipconfig /flushdns"),
            (f.ToolStripMenuItem39, "cmd", "/k ipconfig"), (f.WindowsTaskManagerToolStripMenuItem, "taskmgr", ""),
            (f.ToolStripMenuItem38, "mstsc", ""), (f.WindowsFileExplorerToolStripMenuItem, "explorer", "")}
        For Each c In cases
            ' The program is set up again before each click, so FakeCalls returns only what this
            ' click passed. The RunProgram test shows that a second FakeProgram clears earlier
            ' calls.
            FakeProgram(c.Program)
            c.Item.PerformClick()
            ' Both sides start with the item's text, so a failure names the menu item. Several
            ' calls would be joined with "|". For example, two calls "a" and "b" give "cmd a|b"
            ' against "cmd /k ipconfig", and the case fails.
            Assert.Equal(c.Item.Text & ": " & c.Program & " " & c.Args, c.Item.Text & ": " & c.Program & " " & String.Join("|", FakeCalls(c.Program)))
        Next
    End Sub

    <Fact>
    Public Sub ScreenItemsOpenTheirScreens()
        Dim f = Bar()
        ' Clears curav, so avmondock opens seccent here. With curav set to "wrsa", the Webroot
        ' test shows the same click opening ContextMenuStrip2 instead.
        f.curav = Nothing
        Dim cases As (Item As ToolStripItem, Screen As Type)() = {
            (f.NetworkAdaptersToolStripMenuItem, GetType(NetAdapters)), (f.CoreGUIFileExplorerToolStripMenuItem, GetType(fmgrv2)),
            (f.CoreGUITaskManagerToolStripMenuItem, GetType(tasklistz)), (f.ToolStripMenuItem10, GetType(tasklistz)),
            (f.RpgToolStripMenuItem, GetType(rpg)), (f.SystemLogToolStripMenuItem, GetType(OngoingThing)),
            (f.ToolStripMenuItem29, GetType(MD5_This)), (f.ToolStripMenuItem19, GetType(ServerManager)),
            (f.ToolStripMenuItem20, GetType(CoreSettingsV4)), (f.AVToolkitToolStripMenuItem, GetType(seccent)),
            (f.avmondock, GetType(seccent)), (f.CoreGUIUserToolStripMenuItem, GetType(mucp)), (f.debugwarningnotif, GetType(successbox))}
        For Each c In cases
            ' Closes any earlier instance first, so Any() below can only be satisfied by a screen
            ' this click opened.
            OpenOf(c.Screen).ForEach(Sub(x) x.Close())
            c.Item.PerformClick()
            ' Waits instead of checking at once, so screens that appear after the click returns
            ' are still seen. The message names both the item and the expected screen type.
            Assert.True(WaitFor(Function() OpenOf(c.Screen).Any()), c.Item.Text & " opened no " & c.Screen.Name)
            ' tasklistz and seccent each appear in two cases, so closing here lets the second case
            ' start from none.
            OpenOf(c.Screen).ForEach(Sub(x) x.Close())
        Next
        ' F1-Taskbar brings the bar itself back.
        f.Hide()
        ' F1-Taskbar must make the hidden bar visible again before PerformClick returns, because
        ' Visible is checked straight away.
        f.F1ToolStripMenuItem.PerformClick()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub ScreenCoverBlacksOutTheWholeScreenForASecond()
        Dim f = Bar()
        ' A white, borderless form is placed at 0,0 with size 200x200, so the sampled point
        ' 100,100 has a known colour that is not black before the cover appears.
        Dim backdrop As New Form With {.BackColor = Color.White, .FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual, .Bounds = New Rectangle(0, 0, 200, 200)}
        backdrop.Show()
        ' Refresh paints the backdrop now, so the first sample sees white instead of whatever was
        ' on screen before.
        backdrop.Refresh()
        Dim spot = New Point(100, 100)
        ' Copies a single screen pixel into a 1x1 bitmap and returns it as an ARGB integer, so
        ' colours compare as plain numbers.
        Dim pixel = Function()
                        Using shot As New Bitmap(1, 1), g = Graphics.FromImage(shot)
                            g.CopyFromScreen(spot, Point.Empty, New Size(1, 1))
                            Return shot.GetPixel(0, 0).ToArgb()
                        End Using
                    End Function
        ' The colour before the cover is kept, so the last assert can tell when the screen is back
        ' to it.
        Dim before = pixel()
        Dim bounds As Rectangle, covered As Integer
        ' The sample must be taken while the cover is up, so it comes from a second thread. That
        ' thread waits 500 ms after starting, which falls inside the one-second cover, and treats
        ' the newest open form as the cover.
        Dim watcher As New Threading.Thread(Sub()
                                                Threading.Thread.Sleep(500)
                                                bounds = Application.OpenForms(Application.OpenForms.Count - 1).Bounds
                                                covered = pixel()
                                            End Sub)
        watcher.Start()
        f.ToolStripMenuItem57.PerformClick()
        ' Join makes sure bounds and covered are written before they are asserted.
        watcher.Join()
        Assert.Equal(Screen.PrimaryScreen.Bounds, bounds)
        Assert.Equal(Color.Black.ToArgb(), covered)
        ' The cover must go away on its own. Once it does, the pixel returns to the white read
        ' before the click.
        Assert.True(WaitFor(Function() pixel() = before))
        backdrop.Close()
    End Sub

    <Fact>
    Public Sub SettingsItemsOpenCoreSettingsOnTheirPage()
        Dim f = Bar()
        ' Each entry pairs a menu item with a function that picks the expected TabPage from the
        ' CoreSettings the click opened. The page can only be chosen once that instance exists.
        Dim pages As (Item As ToolStripItem, Page As Func(Of CoreSettings, TabPage))() = {
            (f.CoreGUISettingsToolStripMenuItem, Function(s) s.TabMainMenu), (f.CoreSettingsToolStripMenuItem, Function(s) s.TabMainMenu),
            (f.NetworkSettingsToolStripMenuItem, Function(s) s.TabConnectivity2),
            (f.PowerToolStripMenuItem, Function(s) s.tabPower), (f.DockSettingsToolStripMenuItem, Function(s) s.TabPersonalisation)}
        For Each c In pages
            ' Every CoreSettings is closed first, because Single() throws on zero or two instances
            ' and must find only the one this click opened.
            OpenOf(GetType(CoreSettings)).ForEach(Sub(x) x.Close())
            c.Item.PerformClick()
            Dim settings = DirectCast(OpenOf(GetType(CoreSettings)).Single(), CoreSettings)
            Assert.Same(c.Page(settings), settings.TabControl1.SelectedTab)
        Next
        OpenOf(GetType(CoreSettings)).ForEach(Sub(x) x.Close())
        ' A second click in a row, as the tool strip hands it to the resolution label.
        GetType(ToolStripItem).GetMethod("HandleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.curscrnres, {2, EventArgs.Empty})
        Dim display = DirectCast(OpenOf(GetType(CoreSettings)).Single(), CoreSettings)
        Assert.Same(display.TabDisplay, display.TabControl1.SelectedTab)
        ' The label reads width "x" height; for example, a 1280x1024 primary screen gives
        ' "1280x1024".
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height, display.curres.Text)
        display.Close()
    End Sub

    <Fact>
    Public Sub HoverPanelsFollowTheMouseAndTheResolutionClickToggles()
        Dim f = Bar()
        ' The panels are read through functions, so each check sees whatever instance Forms holds
        ' at that moment, not one captured before the event.
        Dim cases As (Item As ToolStripItem, Panel As Func(Of Form))() = {
            (f.batmon, Function() Forms.batpan), (f.avmondock, Function() Forms.avpan), (f.curscrnres, Function() Forms.deskres)}
        For Each c In cases
            ' OnMouseEnter and OnMouseLeave are protected, so Raise calls them by name, the way
            ' the tool strip would on a real hover.
            Raise(c.Item, "OnMouseEnter")
            Assert.True(c.Panel().Visible, c.Item.Name)
            Raise(c.Item, "OnMouseLeave")
            Assert.False(c.Panel().Visible, c.Item.Name)
        Next
        ' Without a hover, two clicks in a row must show deskres and then hide it again.
        f.curscrnres.PerformClick()
        Assert.True(Forms.deskres.Visible)
        f.curscrnres.PerformClick()
        Assert.False(Forms.deskres.Visible)
    End Sub

    <Fact>
    Public Sub TrayIndicatorsShowClockNetworkAndBattery()
        Dim f = Bar()
        ' Both labels are blanked, so the wait can only succeed after the timers have written them
        ' again.
        f.crtm.Text = ""
        f.curnet.Text = ""
        ' An interval of 1 ms makes netchecker tick almost at once. The Finally block restores
        ' 50000 even when the wait fails.
        f.netchecker.Interval = 1
        Try
            ' Waits up to 3000 ms for both labels to hold text again.
            Assert.True(WaitFor(Function() f.crtm.Text <> "" AndAlso f.curnet.Text <> "", 3000))
        Finally
            f.netchecker.Interval = 50000
        End Try
        ' The clock text is parsed with the current culture and must lie within the last five
        ' seconds.
        Assert.InRange(Date.Parse(f.crtm.Text), Date.Now.AddSeconds(-5), Date.Now)
        ' The expected text follows GetIsNetworkAvailable at the moment of the check: "Connected"
        ' when a network is available, otherwise "No Internet".
        Assert.Equal(If(Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable(), "Connected", "No Internet"), f.curnet.Text)
        ' Mono has no power status, so the battery timer has stopped; a status put in its place is shown.
        Assert.False(f.batman.Enabled)
        ' PowerStatus has a single constructor and it is not public, so it is invoked by
        ' reflection. The asserts below show how its values are displayed: 0.87 becomes "87%" and
        ' 5400 becomes "5400s left".
        Dim status = GetType(PowerStatus).GetConstructors(BindingFlags.NonPublic Or BindingFlags.Instance).Single().Invoke(
            New Object() {BatteryChargeStatus.High, 7200, 0.87F, 5400, PowerLineStatus.Offline})
        ' The status is placed in Form1's private batsync field, which the battery timer then
        ' reads once it runs again.
        GetType(Form1).GetField("batsync", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, status)
        f.batman.Start()
        ' Waits until the timer has written its first "Battery: " text before comparing the whole
        ' label.
        Assert.True(WaitFor(Function() f.batmon.Text.StartsWith("Battery: ")))
        Assert.Equal("Battery: 87%" & Environment.NewLine & "5400s left", f.batmon.Text)
        Assert.Equal("87%" & Environment.NewLine & "5400s left", Forms.batpan.Label1.Text)
    End Sub

    <Fact>
    Public Sub ResolutionChangeDocksTheBarAgainUnlessDisabled()
        Dim f = Bar()
        Dim screenSize = Screen.PrimaryScreen.Bounds
        ' The bar is shrunk to 800x40 at the top left, so docking it again changes its bounds in a
        ' way the last assert can see.
        f.MaximumSize = New Size(800, 40)
        f.Bounds = New Rectangle(0, 0, 800, 40)
        ' An old resolution string that differs from the real screen makes the checker see a
        ' change on its next tick.
        f.curscreenres = "800x600"
        ' With DisableResChecker set to 1 under programs\f1, the checker must leave curscreenres
        ' alone even though the resolution differs.
        ICEngine.writeConfig("programs\f1", "DisableResChecker", 1, RegistryValueKind.DWord)
        f.resChecker.Interval = 1
        Try
            ' A predicate that is always false turns WaitFor into a plain 300 ms pause. At a 1 ms
            ' interval, the checker gets many ticks in that time.
            WaitFor(Function() False, 300)
            Assert.Equal("800x600", f.curscreenres)
            ' Once the value is 0, the checker must notice the change and record the real
            ' resolution.
            ICEngine.writeConfig("programs\f1", "DisableResChecker", 0, RegistryValueKind.DWord)
            Assert.True(WaitFor(Function() f.curscreenres <> "800x600"))
        Finally
            ' The Finally block restores the 2000 ms interval and the enabled checker even if an
            ' assert fails.
            f.resChecker.Interval = 2000
            ICEngine.writeConfig("programs\f1", "DisableResChecker", 0, RegistryValueKind.DWord)
        End Try
        Assert.Equal(screenSize.Width & "x" & screenSize.Height, f.curscrnres.Text)
        ' When docked, the bar starts at x 0, sits 35 pixels above the bottom edge, spans the
        ' screen width and is 40 high. For example, a 1280x1024 screen gives 0, 989, 1280, 40.
        Assert.Equal(New Rectangle(0, screenSize.Height - 35, screenSize.Width, 40), f.Bounds)
    End Sub

    <Fact>
    Public Sub ApplicationMonitorDocksRunningProcessesAndDropsEndedOnes()
        Dim f = Bar()
        Dim p = StartProcessNamed("cgui-dockme")
        ' A program counts as docked when some item on ToolStrip2 carries its process name as
        ' text.
        Dim docked = Function() f.ToolStrip2.Items.Cast(Of ToolStripItem).Any(Function(i) i.Text = "cgui-dockme")
        Try
            ' Every dialog is answered Yes and its caption recorded. The next assert requires
            ' exactly one, captioned "Warning!", when the monitor is turned on.
            Dim asked = AnswerDialogs(DialogResult.Yes)
            f.ToolStripButton4.PerformClick()
            Assert.Equal({"Warning!"}, asked)
            Assert.True(f.procCheck.Enabled)
            Assert.True(docked())
            ' The button's AppMenu: Launch New starts the program again, Terminate ends it.
            f.ToolStrip2.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = "cgui-dockme").PerformClick()
            Assert.Equal("cgui-dockme", f.ToolStripMenuItem12.Text)
            f.ToolStripMenuItem13.PerformClick()
            ' Launch New logs "Starting " with the full path under the temp folder's cgui-procs,
            ' the folder where StartProcessNamed put the program.
            Assert.Contains("Starting " & Path.Combine(Path.GetTempPath(), "cgui-procs", "cgui-dockme"), Forms.OngoingThing.LogBox.Text)
            ' Waits for the process count to settle before Terminate. The result is not asserted.
            WaitFor(Function() Process.GetProcessesByName("cgui-dockme").Length = 1)
            f.ToolStripMenuItem14.PerformClick()
            ' Terminate must leave no process of that name.
            Assert.True(WaitFor(Function() Not ICEngine.DoesProcessExist("cgui-dockme")))
            ' A 500 ms interval lets the monitor tick and drop the ended program's button within
            ' the 5000 ms wait.
            f.procCheck.Interval = 500
            Assert.True(WaitFor(Function() Not docked(), 5000))
        Finally
            ' Runs in Finally, so a failing assert does not leave the monitor running and its
            ' buttons docked for later tests.
            StopMonitor(f)
        End Try
        Assert.False(f.procCheck.Enabled)
    End Sub

    <Fact>
    Public Sub AntivirusMonitorFindsDefenderAndScansOnlyAsTheSettingsAllow()
        Dim f = Bar()
        Dim p = StartProcessNamed("MsMpEng")
        ' Counts notices by splitting the log on the notice text: n notices give n + 1 parts. Only
        ' differences between two counts are compared.
        Dim notices = Function() Forms.OngoingThing.LogBox.Text.Split({"[AV-Monitor] Windows Defender detected"}, StringSplitOptions.None).Length
        Try
            For Each item In {f.AVMonToolStripMenuItem, f.AVDetectorToolStripMenuItem}
                ' The label is blanked before each item, so each of the two items must set it on
                ' its own.
                Forms.avpan.Label1.Text = ""
                item.PerformClick()
                Assert.Equal("AV: Windows Defender", Forms.avpan.Label1.Text)
            Next
            ' The application monitor's scan: nothing while DoNotScanAV is 1, then one notice for the change.
            p.Kill()
            p.WaitForExit()
            ' Scanning is allowed before the monitor starts, so it can see that Windows Defender
            ' has ended.
            ICEngine.writeConfig("programs\f1", "DoNotScanAV", 0, RegistryValueKind.DWord)
            ' The current image is kept, so the wait can detect a change by reference.
            Dim shown = f.avmondock.Image
            f.showAppsOnTaskbar = True
            ' ForceUpdateProcs runs one pass at once, instead of waiting for the first tick.
            f.ForceUpdateProcs()
            f.procCheck.Interval = 500
            Assert.True(WaitFor(Function() f.avmondock.Image IsNot shown, 5000), "the monitor saw no change when the AV ended")
            ' Scanning is forbidden again before the process restarts, so the monitor must not
            ' report it.
            ICEngine.writeConfig("programs\f1", "DoNotScanAV", 1, RegistryValueKind.DWord)
            p = StartProcessNamed("MsMpEng")
            Forms.avpan.Label1.Text = ""
            Dim before = notices()
            ' A 1200 ms pause spans more than two 500 ms ticks, and the label must stay empty
            ' through them.
            WaitFor(Function() False, 1200)
            Assert.Equal("", Forms.avpan.Label1.Text)
            ICEngine.writeConfig("programs\f1", "DoNotScanAV", 0, RegistryValueKind.DWord)
            ' Once scanning is allowed, the monitor must find the running process within 5000 ms.
            Assert.True(WaitFor(Function() Forms.avpan.Label1.Text = "AV: Windows Defender", 5000), "the monitor missed the AV")
            WaitFor(Function() False, 1200)
            ' After more ticks, the log holds exactly one notice more, so a running AV is reported
            ' once and not on every tick.
            Assert.Equal(before + 1, notices())
            ' ScreenConnect: not looked for while DoNotScanScreenconnect is 1.
            ICEngine.isBackstagemode = False
            ICEngine.writeConfig("programs\f1", "DoNotScanScreenconnect", 1, RegistryValueKind.DWord)
            Using sc = StartProcessNamed("ScreenConnect.WindowsClient")
                WaitFor(Function() False, 1200)
                ' Forbidden by DoNotScanScreenconnect, the running client must not switch
                ' backstage mode on through several ticks.
                Assert.False(ICEngine.isBackstagemode)
                ICEngine.writeConfig("programs\f1", "DoNotScanScreenconnect", 0, RegistryValueKind.DWord)
                Assert.True(WaitFor(Function() ICEngine.isBackstagemode, 5000))
                sc.Kill()
            End Using
        Finally
            ' p may be the process started again above, so it is only killed if it still runs.
            If Not p.HasExited Then p.Kill()
            StopMonitor(f)
            ICEngine.isBackstagemode = False
        End Try
    End Sub

    <Fact>
    Public Sub WebrootItemsReportAMissingAgentAndTheTrayIconOpensTheirMenu()
        Dim f = Bar()
        ' Counts the "not found" log lines the same way notices are counted above: n lines give n
        ' + 1 parts.
        Dim missing = Function() Forms.OngoingThing.LogBox.Text.Split({"[WRSA] WRSA was not found"}, StringSplitOptions.None).Length
        Dim before = missing()
        f.StartWRSAToolStripMenuItem.PerformClick()
        f.WRSAPollToolStripMenuItem.PerformClick()
        ' Each of the two items must log its own not-found line, so the count grows by exactly
        ' two.
        Assert.Equal(before + 2, missing())
        ' With curav set to "wrsa", clicking the tray button opens ContextMenuStrip2 instead of a
        ' screen. The value is cleared at the end, so other tests open seccent again.
        f.curav = "wrsa"
        f.avmondock.PerformClick()
        Assert.True(f.ContextMenuStrip2.Visible)
        f.ContextMenuStrip2.Close()
        f.curav = Nothing
    End Sub

    <Fact>
    Public Sub RunProgramStartsWhatIsTypedWithItsArgumentsAndNothingForAnEmptyAnswer()
        Dim f = Bar()
        FakeProgram("cgui-run")
        ' The answer is the text typed into the prompt. Its first word is the program and the
        ' rest, here "readme.txt", is passed as its arguments.
        Dim asked = AnswerDialogs("cgui-run readme.txt")
        f.RunProgramToolStripMenuItem.PerformClick()
        Assert.Equal({"Run Program"}, asked)
        Assert.Equal({"readme.txt"}, FakeCalls("cgui-run"))
        ' The program is set up again, which clears the call recorded above, so the empty list
        ' below belongs to the empty answer alone.
        FakeProgram("cgui-run")
        asked = AnswerDialogs("")
        f.RunProgramToolStripMenuItem.PerformClick()
        Assert.Equal({"Run Program"}, asked)
        Assert.Empty(FakeCalls("cgui-run"))
    End Sub

    <Fact>
    Public Sub DownloadToolFetchesTheFileAndReportsFailures()
        Dim f = Bar()
        Dim dir = Path.Combine(Path.GetTempPath(), "cgui-download")
        Directory.CreateDirectory(dir)
        Dim source = Path.Combine(dir, "source.txt")
        Dim target = Path.Combine(dir, "target.txt")
        File.WriteAllText(source, "payload")
        File.Delete(target)
        ' The source is given as a file URI, so the download needs no network. The answers are the
        ' address, the target path and OK for the final box.
        Dim asked = AnswerDialogs(New Uri(source).AbsoluteUri, target, DialogResult.OK)
        f.DownloadToolStripMenuItem.PerformClick()
        ' The download finishes after the click returns, so the test waits until all three answers
        ' have been taken.
        Assert.True(WaitFor(Function() asked.Count = 3, 5000))
        Assert.Equal("payload", File.ReadAllText(target))
        Assert.Contains("saved as " & target, Forms.OngoingThing.LogBox.Text)
        ' An address that cannot be parsed must end in the logged "[Download] [ERROR]" line, not
        ' an exception out of the click.
        asked = AnswerDialogs("not a url", target, DialogResult.OK)
        f.DownloadToolStripMenuItem.PerformClick()
        Assert.True(WaitFor(Function() asked.Count = 3, 5000))
        Assert.Contains("[Download] [ERROR] The download failed: ", Forms.OngoingThing.LogBox.Text)
    End Sub

    <Fact>
    Public Sub DetectionToolsReportTheirFindings()
        Dim f = Bar()
        ' This host runs no Wine, and Mono has no WMI, so Startup's VM check read no model.
        Dim asked = AnswerDialogs(DialogResult.OK, DialogResult.OK)
        f.ToolStripMenuItem16.PerformClick()
        f.ToolStripMenuItem3.PerformClick()
        ' The Wine check reports 0 of 5 results passed. The VM check ends with an empty model.
        Assert.Equal({"CoreGUI determined that this system is NOT running Wine. 0/5 results passed.",
                      "CoreGUI determined that this system is NOT a virtual machine. Model: "}, asked.Messages)
        ' The log repeats the VM message, with a line break right after the empty model.
        Assert.Contains("[VMDetect] CoreGUI determined that this system is NOT a virtual machine. Model: " & Environment.NewLine, Forms.OngoingThing.LogBox.Text)
    End Sub

    <Fact>
    Public Sub ModularityTestLoadsTheNamedModule()
        Dim f = Bar()
        ' The forms are matched by type name. The loaded form comes from an assembly loaded at run
        ' time, and its type need not be equal to GetType(PackMan) in this context.
        Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "PackMan").ToList().ForEach(Sub(x) x.Close())
        ' The answers name the assembly file to load and the type to open from it.
        AnswerDialogs(GetType(PackMan).Assembly.Location, "PackMan")
        f.ModularityTestToolStripMenuItem.PerformClick()
        Dim loaded = Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "PackMan").ToList()
        Assert.NotEmpty(loaded)
        loaded.ForEach(Sub(x) x.Close())
    End Sub

    ''' <summary>
    ''' These libX11 and libXtst calls open a connection to the virtual display and send key events
    ''' through the XTest extension, as if typed on its keyboard.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As String) As IntPtr
    Private Declare Function XKeysymToKeycode Lib "libX11.so.6" (display As IntPtr, keysym As IntPtr) As Byte
    Private Declare Function XFlush Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Declare Function XTestFakeKeyEvent Lib "libXtst.so.6" (display As IntPtr, keycode As UInteger, isPress As Boolean, delay As IntPtr) As Integer

    ''' <summary>
    ''' CoreGUI started as the README starts it, in a process and on a virtual display of its own,
    ''' with its install folder gone: the running bar's protection service opens System Protection,
    ''' whose focused button "Close CoreGUI" a Return key presses (Return also answers the start's
    ''' two error boxes), and the process ends.
    ''' </summary>
    <Fact>
    Public Sub CloseCoreGUIInSystemProtectionEndsTheProcess()
        ' Each test process uses its own display number between 100 and 499. For example, process
        ' id 12345 gives 12345 Mod 400 = 345, so ":445".
        Dim display = ":" & (100 + Process.GetCurrentProcess().Id Mod 400)
        Dim dir = Path.Combine(Path.GetTempPath(), "cgui-protection")
        ' On Linux, the backslash is part of one name, so this makes a single folder literally
        ' named "C:\cgui" in the working folder set below.
        Directory.CreateDirectory(Path.Combine(dir, "C:\cgui"))
        ' Xvfb serves the display with one 1280x1024 screen at 24-bit colour.
        Dim server = Process.Start("Xvfb", display & " -screen 0 1280x1024x24")
        Dim keyboard = IntPtr.Zero
        ' Connecting is retried for up to 10 seconds, until Xvfb accepts. The connection is kept
        ' for sending keys.
        WaitFor(Function()
                    keyboard = XOpenDisplay(display)
                    Return keyboard <> IntPtr.Zero
                End Function, 10000)
        ' UseShellExecute must be False for EnvironmentVariables to apply. The assembly path is
        ' quoted, so a path with spaces stays one argument.
        Dim start As New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {.UseShellExecute = False, .WorkingDirectory = dir}
        start.EnvironmentVariables("DISPLAY") = display
        Dim coregui = Process.Start(start)
        Dim ended = False
        Try
            ' The folder is deleted only after the start, so the program starts with it present
            ' and its protection service then finds it gone.
            Directory.Delete(Path.Combine(dir, "C:\cgui"))
            ' The Return keysym is translated to this display's keycode, which XTestFakeKeyEvent
            ' needs.
            Dim returnKey = XKeysymToKeycode(keyboard, New IntPtr(&HFF0D))
            Dim until = DateTime.Now.AddSeconds(60)
            ' Return is pressed and released about once a second for up to 60 seconds. Each press
            ' answers whichever box has focus, and WaitForExit(1000) both paces the loop and
            ' detects the exit.
            While Not ended AndAlso DateTime.Now < until
                XTestFakeKeyEvent(keyboard, returnKey, True, IntPtr.Zero)
                XTestFakeKeyEvent(keyboard, returnKey, False, IntPtr.Zero)
                XFlush(keyboard)
                ended = coregui.WaitForExit(1000)
            End While
        Finally
            ' A program that is still running is killed, then the display connection is closed and
            ' Xvfb stopped, whether or not the test passed.
            If Not ended Then coregui.Kill()
            XCloseDisplay(keyboard)
            server.Kill()
        End Try
        Assert.True(ended, "CoreGUI still runs")
        ' Closing through System Protection must end the process normally, with exit code 0.
        Assert.Equal(0, coregui.ExitCode)
    End Sub

    <Fact>
    Public Sub StartupMonitorIsHiddenOnTheThirdTick()
        Dim f = Bar()
        Forms.OngoingThing.Show()
        ' Tag is the handler's tick counter, so it starts from 0. The 1 ms interval runs the ticks
        ' almost at once.
        f.LuiHandler.Tag = 0
        f.LuiHandler.Interval = 1
        f.LuiHandler.Start()
        ' The handler stops itself. The test waits for that before reading the counter.
        Assert.True(WaitFor(Function() Not f.LuiHandler.Enabled))
        f.LuiHandler.Interval = 1000
        ' A counter of 2, with the monitor hidden, shows the handler stopped on its third tick, as
        ' the test name says.
        Assert.Equal(2, CInt(f.LuiHandler.Tag))
        Assert.False(Forms.OngoingThing.Visible)
    End Sub
End Class
