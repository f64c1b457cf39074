Imports Microsoft.Win32

Public Class StartupTests
    ''' <summary>A new bar and normal mode, so the start under test builds Form1 itself.</summary>
    Private Sub NewStart()
        Forms.Form1 = Nothing
        ICEngine.isSafeMode = False
    End Sub

    <Fact>
    Public Sub SplashStartsTheDockedBarWithItsMenuBuiltAndTheRegistryInitialised()
        NewStart()
        Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI", False)
        ICEngine.writeConfig("programs\f1", "DisableResChecker", 1, RegistryValueKind.DWord)
        ' ConstructMenu reports the missing Start menus of this host through two error boxes.
        Dim dialogs = AnswerDialogs(DialogResult.OK, DialogResult.OK)
        Dim splash = Forms.Instigator
        splash.Show()
        Assert.True(WaitFor(Function() splash.IsDisposed, 10000))
        Dim bar = Forms.Form1
        ' Its protection service would close CoreGUI, as C:\cgui does not exist here.
        bar.CGUISYSPROTSVC.Stop()
        ' Bootstrap and reinit ran: the keys and defaults exist, and a value already set is kept.
        Assert.Contains("[bstrap] Bootstrap finished.", Forms.OngoingThing.LogBox.Text)
        Assert.NotNull(Registry.CurrentUser.OpenSubKey("Software\CoreGUI\programs\tasklistz"))
        Assert.Equal(1, ICEngine.readConfig("programs\f1", "DisableResChecker"))
        Assert.Equal(0, ICEngine.readConfig("programs\f1", "DoNotScanAV"))
        Assert.Equal("1", ICEngine.readConfig("inf", "f1ops"))
        Assert.Equal("ivrfs - ", ICEngine.exitcodeReinit)
        ICEngine.writeConfig("programs\f1", "DisableResChecker", 0, RegistryValueKind.DWord)
        Assert.True(bar.Visible)
        Assert.Equal({"DigDown", "DigDown"}, dialogs)
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Assert.Equal(screen.Width & "x" & screen.Height, bar.curscrnres.Text)
        Assert.Equal(New Point(0, screen.Height - 35), bar.Location)
        Assert.True(bar.crtimer.Enabled)
        Assert.False(bar.MenuGames.Available)
        Assert.Contains("InitSetup started, continuing boot now...", Forms.OngoingThing.LogBox.Text)
    End Sub

    <Fact>
    Public Sub SafebootReachesTheBarThroughReinit()
        NewStart()
        Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI\programs\f1", False)
        Dim safe = Forms.safeboot
        safe.Show()
        Assert.True(WaitFor(Function() safe.IsDisposed, 10000))
        Assert.True(ICEngine.isSafeMode)
        Assert.True(Forms.Form1.Visible)
        Assert.False(Forms.Form1.crtimer.Enabled)
        Assert.Equal(0, ICEngine.readConfig("programs\f1", "aot"))
        Assert.Equal(Forms.Form1.Size.Width, System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width)
        ICEngine.isSafeMode = False
    End Sub
End Class
