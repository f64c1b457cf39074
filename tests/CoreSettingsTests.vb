Imports Microsoft.Win32

''' <summary>The settings screen, opened as the running bar's menu opens it (New CoreSettings, then Show).</summary>
Public Class CoreSettingsTests
    ''' <summary>
    ''' Every test goes through here: Bar() is called, a new CoreSettings is shown as the bar's menu
    ''' does, and Finally closes it so a failed assertion leaves no settings screen open.
    ''' </summary>
    Private Sub WithSettings(test As Action(Of CoreSettings))
        Bar()
        Dim screen As New CoreSettings
        screen.Show()
        Try
            test(screen)
        Finally
            screen.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TilesAndArrowsGoToTheirPages()
        WithSettings(Sub(s)
                         ' Each pair is a button and the tab that must be selected after it, so
                         ' order matters. A button on an unselected tab page is not visible, and
                         ' PerformClick does not click a button that cannot be selected. That is
                         ' why Button12, Button59 and Button6 move between the menu tabs before
                         ' the next tile.
                         Dim steps = {(s.Button14, s.TabAbout), (s.Button61, s.TabUpdates), (s.Button12, s.TabMainMenu),
                             (s.Button15, s.TabConnectivity2), (s.Button12, s.TabMainMenu), (s.Button49, s.TabDisplay), (s.Button12, s.TabMainMenu),
                             (s.Button50, s.TabStorage), (s.Button12, s.TabMainMenu), (s.Button53, s.TabActivation), (s.Button12, s.TabMainMenu),
                             (s.Button52, s.TabUpdates), (s.Button12, s.TabMainMenu), (s.Button51, s.TabAdditionalDependancies), (s.Button12, s.TabMainMenu),
                             (s.Button54, s.TabPersonalisation), (s.Button12, s.TabMainMenu), (s.Button59, s.TabMainMenu2),
                             (s.Button55, s.TabDiagnostics), (s.Button12, s.TabMainMenu), (s.Button59, s.TabMainMenu2), (s.Button56, s.TabDrivers),
                             (s.Button12, s.TabMainMenu), (s.Button59, s.TabMainMenu2), (s.Button57, s.TabSpecs), (s.Button12, s.TabMainMenu),
                             (s.Button59, s.TabMainMenu2), (s.Button21, s.tabPower), (s.Button12, s.TabMainMenu), (s.Button59, s.TabMainMenu2),
                             (s.Button6, s.TabMainMenu3), (s.Button73, s.TabMainMenu2), (s.Button6, s.TabMainMenu3), (s.Button82, s.TabMainMenuLV),
                             (s.Button83, s.TabMainMenu), (s.Button59, s.TabMainMenu2), (s.Button6, s.TabMainMenu3), (s.Button72, s.TabMainMenu)}
                         For Each stp In steps
                             stp.Item1.PerformClick()
                             ' The message pairs the clicked button's text with the tab actually
                             ' reached, pointing at the failing step.
                             Assert.True(stp.Item2 Is s.TabControl1.SelectedTab, stp.Item1.Text & " -> " & s.TabControl1.SelectedTab.Name)
                         Next
                     End Sub)
    End Sub

    <Fact>
    Public Sub DockButtonComesWithTheScreenAndGoesWithIt()
        Dim dock = Forms.Form1.ToolStrip2
        Dim item As ToolStripItem = Nothing
        WithSettings(Sub(s)
                         ' Single fails when no dock item is tagged CoreSettings, or more than one
                         ' is. Calling Equals on the literal lets a Nothing or non-string Tag
                         ' simply not match.
                         item = dock.Items.Cast(Of ToolStripItem).Single(Function(i) "CoreSettings".Equals(i.Tag))
                         Assert.Equal("Settings", item.Text)
                         s.Button49.PerformClick()
                         Assert.Equal("Display", item.Text)
                         s.Hide()
                         item.PerformClick()
                         Assert.True(s.Visible)
                     End Sub)
        ' Checked after WithSettings has closed the screen, so the item must be gone from
        ' ToolStrip2 once the window closes.
        Assert.DoesNotContain(item, dock.Items.Cast(Of ToolStripItem))
    End Sub

    <Fact>
    Public Sub TransparencySliderSetsEveryCoreGUIWindowAndTheNextStartKeepsIt()
        ' f1ops.dll holds the saved opacity; with it deleted, the first start below is expected to
        ' give full opacity.
        ProgramFolder("c:\cgui\inf\f1ops.dll")
        File.Delete("c:/cgui/inf/f1ops.dll")
        ' Forms.Form1 is cleared before Bar() so that each call stands for a new start of the bar,
        ' which is when the saved opacity is read.
        Dim newStart = Sub()
                           Forms.Form1 = Nothing
                           Bar()
                       End Sub
        ' Show raises the window's Load, and the opacity it ends with is read after Close so that
        ' no window stays open.
        Dim opacityOf = Function(window As Form)
                            window.Show()
                            window.Close()
                            Return window.Opacity
                        End Function
        Try
            newStart()
            Assert.Equal(1.0, opacityOf(New fmgrv2))
            WithSettings(Sub(s)
                             Assert.Equal(1.0, s.Opacity)
                             ' The slider works in thousandths: 500 is expected to give opacity
                             ' 0.5, the label 50% and the saved text 0.5. Read back, 0.5 gives 500
                             ' again.
                             s.TrackBar1.Value = 500
                             ' Setting Value raises ValueChanged but not Scroll, so the scroll
                             ' handling is reached by raising the protected OnScroll.
                             Raise(s.TrackBar1, "OnScroll")
                             Assert.Equal(0.5, Forms.Form1.Opacity, 1)
                             Assert.Equal("50%", s.opacstat.Text)
                             Assert.Equal("0.5", File.ReadAllText("c:\cgui\inf\f1ops.dll"))
                         End Sub)
            newStart()
            Assert.Equal(0.5, opacityOf(New fmgrv2), 1)
            Assert.Equal(0.5, opacityOf(New OpenWithCGUI With {.applicationpath = "a.txt", .ApplicationType = "txt"}), 1)
            WithSettings(Sub(s) Assert.Equal(500, s.TrackBar1.Value))
        Finally
            ' Runs even when an assertion fails, removing the saved file and putting the bar back
            ' to full opacity for the tests after this one.
            File.Delete("c:/cgui/inf/f1ops.dll")
            Forms.Form1.appopacit = 1
        End Try
    End Sub

    <Fact>
    Public Sub GetSpecsFillsAndCachesTheSpecs()
        Const cache = "c:\cgui\programs\coresettings\specs.inf"
        ProgramFolder(cache)
        Dim specs As String = Nothing
        WithSettings(Sub(s)
                         ' Button59 then Button57 reach TabSpecs, as in the route test, where
                         ' Button16 gathers the specs into PCSpecs.
                         s.Button59.PerformClick()
                         s.Button57.PerformClick()
                         s.Button16.PerformClick()
                         specs = s.PCSpecs.Text
                         Assert.Contains("Computer name: " & Environment.MachineName, specs)
                         Assert.Equal(specs, File.ReadAllText(cache))
                         Assert.False(s.cachewarning.Visible)
                         ' With the coresettings program folder deleted the cache cannot be
                         ' written, and another gather is expected to show cachewarning rather
                         ' than fail.
                         Directory.Delete("c:/cgui/programs/coresettings", True)
                         s.Button16.PerformClick()
                         Assert.True(s.cachewarning.Visible)
                     End Sub)
        ProgramFolder(cache)
        WithSettings(Sub(s) Assert.Equal(specs, s.PCSpecs.Text))
    End Sub

    <Fact>
    Public Sub ConnectivityDisplayAndStoragePagesFill()
        WithSettings(Sub(s)
                         ' A loopback host keeps the connectivity check on this machine. With it,
                         ' both the network and internet icons are expected to turn DodgerBlue
                         ' after Button8.
                         CoreGUI.My.MySettings.Default.ConnectivityHost = "127.0.0.1"
                         s.Button15.PerformClick()
                         s.Button8.PerformClick()
                         Assert.Equal(Color.DodgerBlue, s.icon_network.BackColor)
                         Assert.Equal(Color.DodgerBlue, s.icon_internet.BackColor)
                         s.Button12.PerformClick()
                         s.TabControl1.Focus()
                         s.Button49.PerformClick()
                         ' The resolution label is polled through WaitFor rather than read at
                         ' once. It must read the primary screen's width x height, e.g. 1920x1080.
                         Assert.True(WaitFor(Function() s.curres.Text = Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height))
                         ' Mono has no WMI, so the page says why it cannot list the adapters.
                         Assert.StartsWith("Unable to read the display adapters: ", s.disapt.Text)
                         s.Button12.PerformClick()
                         s.Button50.PerformClick()
                         s.Button45.PerformClick()
                         Assert.Equal(DriveInfo.GetDrives().Length, s.driview.Rows.Count)
                     End Sub)
    End Sub

    <Fact>
    Public Sub DockOptionsChangeForm1()
        Dim f1 = Bar()
        ' crtm is hidden before the screen opens, so CheckBox7 must read unchecked; this shows the
        ' box is filled from the bar's current state.
        f1.crtm.Visible = False
        WithSettings(Sub(s)
                         s.Button54.PerformClick()
                         Assert.False(s.CheckBox7.Checked)
                         s.CheckBox7.Checked = True
                         ' Available, not Visible, is checked: a ToolStripItem's Visible reads
                         ' False while its strip is not on screen, whereas Available keeps the
                         ' setting itself.
                         Assert.True(f1.crtm.Available)
                         s.CheckBox8.Checked = False
                         Assert.False(f1.curnet.Available)
                         s.CheckBox9.Checked = False
                         Assert.False(f1.curscrnres.Available)
                         s.CheckBox1.Checked = True
                         Assert.True(f1.TopMost)
                         s.CheckBox1.Checked = False
                         Assert.False(f1.TopMost)
                         s.ComboBox1.SelectedItem = "Windows Classic"
                         Assert.Equal(Color.FromArgb(255, 192, 192, 192), s.ToolStrip3.BackColor)
                     End Sub)
        f1.curnet.Visible = True
        f1.curscrnres.Visible = True
    End Sub

    <Fact>
    Public Sub PowerApplySwitchesHibernation()
        FakeProgram("powercfg")
        WithSettings(Sub(s)
                         s.Button59.PerformClick()
                         s.Button21.PerformClick()
                         ' RadioButton1 stands for hibernation on and RadioButton2 for off.
                         ' Button69 applies the choice, expected as powercfg -h on and then -h
                         ' off.
                         s.RadioButton1.Checked = True
                         s.Button69.PerformClick()
                         ' Polled for up to 10000 ms rather than assumed done when the click
                         ' returns; the count also ties each recorded call to its apply.
                         Assert.True(WaitFor(Function() FakeCalls("powercfg").Length = 1, 10000))
                         Assert.Equal("-h on", FakeCalls("powercfg")(0))
                         s.RadioButton2.Checked = True
                         s.Button69.PerformClick()
                         Assert.True(WaitFor(Function() FakeCalls("powercfg").Length = 2, 10000))
                         Assert.Equal("-h off", FakeCalls("powercfg")(1))
                     End Sub)
    End Sub

    <Fact>
    Public Sub DriversButtonsShowEachPollsDriverListAndStartDeviceManager()
        FakeProgram("driverquery.exe", standardOutput:="Driver A")
        FakeProgram("devmgmt.msc")
        Directory.CreateDirectory("C:/cgui")
        ' The program writes C:\cgui\drvq.txt and reads c:\cgui\drvq.txt, one file on Windows.
        Directory.CreateDirectory("c:/cgui")
        ' ln -sfn links the lowercase c:/cgui/drvq.txt to the file under C:/cgui. The target is
        ' made absolute because a relative target would be resolved from the link's own folder.
        Process.Start("ln", "-sfn """ & Path.Combine(Environment.CurrentDirectory, "C:/cgui/drvq.txt") & """ c:/cgui/drvq.txt").WaitForExit()
        WithSettings(Sub(s)
                         s.Button59.PerformClick()
                         s.Button56.PerformClick()
                         s.Button5.PerformClick()
                         ' Two clicks give two driverquery calls, both without arguments as
                         ' checked after the screen closes. dqout holds a line break and then the
                         ' output.
                         s.Button5.PerformClick()
                         Assert.Equal(Environment.NewLine & "Driver A", s.dqout.Text)
                         s.Button39.PerformClick()
                     End Sub)
        Assert.Equal({"", ""}, FakeCalls("driverquery.exe"))
        Assert.True(WaitFor(Function() FakeCalls("devmgmt.msc").Length = 1, 10000))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductNameAndVersion()
        Dim version = GetType(Form1).Assembly.GetName().Version.ToString()
        WithSettings(Sub(s)
                         s.Button14.PerformClick()
                         Assert.Equal("CoreGUI v" & version, s.produinfo.Text)
                         ' A Label has no PerformClick, so its protected OnClick is raised to open
                         ' the about box; Last takes the most recently opened aboutcgui.
                         Raise(s.Label30, "OnClick")
                         Dim about = Application.OpenForms.OfType(Of aboutcgui).Last()
                         Assert.Equal("CoreGUI " & version, about.Label1.Text)
                         about.Close()
                     End Sub)
    End Sub

    ''' <summary>Mono (MONO_IOMAP) starts c:\cgui\autostart\cguiwp32.exe as /cgui/autostart/cguiwp32.exe.</summary>
    <Fact>
    Public Sub ReloadWallpaperStartsTheInstalledWallpaperHelper()
        ' Made at the filesystem root, which is why Finally deletes the whole /cgui tree even when
        ' an assertion fails.
        Directory.CreateDirectory("/cgui/autostart")
        FakeProgram("/cgui/autostart/cguiwp32.exe")
        Try
            WithSettings(Sub(s)
                             s.Button59.PerformClick()
                             s.Button55.PerformClick()
                             s.TabControl4.SelectedTab = s.TabPage20
                             ' The confirmation is answered Yes before Button22 is clicked,
                             ' because it opens during that click.
                             OnDialog(Of confrestzdrp)(Sub(d) d.Button1.PerformClick())
                             s.Button22.PerformClick()
                         End Sub)
            Assert.Equal({""}, FakeCalls("/cgui/autostart/cguiwp32.exe"))
            Forms.successbox.Close()
        Finally
            Directory.Delete("/cgui", True)
        End Try
    End Sub

    <Fact>
    Public Sub DiagnosticsAndSystemToolsStartWhatTheirTextSays()
        FakeProgram("cmd")
        FakeProgram("control")
        WithSettings(Sub(s)
                         s.Button59.PerformClick()
                         s.Button55.PerformClick()
                         s.TabControl4.SelectedTab = s.TabPage22
                         ' Button66 on TabPage22 starts cmd, expected with /k and a path ending in
                         ' nvidia-smi.exe.
                         s.Button66.PerformClick()
                         Assert.True(WaitFor(Function() FakeCalls("cmd").Length = 1, 10000))
                         s.Button12.PerformClick()
                         s.Button59.PerformClick()
                         s.Button6.PerformClick()
                         ' From TabMainMenu3, Button78 and Button80 start the tpmtool query
                         ' through cmd and control userPasswords2; both are checked after the
                         ' screen closes.
                         s.Button78.PerformClick()
                         s.Button80.PerformClick()
                     End Sub)
        ' Mono splits the arguments shell-style, so the stand-in sees the Windows paths without their "\".
        Assert.True(WaitFor(Function() FakeCalls("cmd").Length = 2, 10000))
        Assert.StartsWith("/k c:", FakeCalls("cmd")(0))
        Assert.EndsWith("nvidia-smi.exe", FakeCalls("cmd")(0))
        Assert.StartsWith("/c tpmtool getdeviceinformation > c:", FakeCalls("cmd")(1))
        Assert.True(WaitFor(Function() FakeCalls("control").Length = 1, 10000))
        Assert.Equal("userPasswords2", FakeCalls("control")(0))
    End Sub

    <Fact>
    Public Sub SowarnPolicyCheckFollowsThePolicyFile()
        Directory.CreateDirectory("C:/CGUI/Programs/sowarn")
        File.Delete("C:/CGUI/Programs/sowarn/policy.cgui")
        Dim openStartupPage = Sub(s As CoreSettings)
                                  s.TabControl1.SelectedTab = s.TabPage13
                                  s.TabControl3.Focus()
                                  s.TabControl3.SelectedTab = s.TabPage18
                              End Sub
        WithSettings(Sub(s)
                         openStartupPage(s)
                         ' With no policy file, opening the page is expected to create one, which
                         ' is polled for, and to show CheckBox3 checked.
                         Assert.True(WaitFor(Function() File.Exists("C:/CGUI/Programs/sowarn/policy.cgui")))
                         Assert.Equal(CheckState.Checked, s.CheckBox3.CheckState)
                         s.CheckBox3.Checked = False
                         Assert.Equal("FALSE", File.ReadAllText("C:/CGUI/Programs/sowarn/policy.cgui"))
                     End Sub)
        WithSettings(Sub(s)
                         ' checkpolicy_SOWARN is called directly on a new screen to read the saved
                         ' FALSE back as Unchecked.
                         s.checkpolicy_SOWARN()
                         Assert.Equal(CheckState.Unchecked, s.CheckBox3.CheckState)
                     End Sub)
    End Sub
End Class
