Imports Microsoft.Win32

Public Class ICEngineTests
    Const testKey As String = "tests\icengine"

    <Fact>
    Public Sub ConfigRoundTripsThroughTheRegistry()
        Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI\" & testKey, False)
        Assert.Equal(False, ICEngine.readConfig(testKey, "absent"))
        Assert.True(ICEngine.createConfigKey("Software\CoreGUI\" & testKey))
        Assert.True(ICEngine.writeConfig(testKey, "value", 1, RegistryValueKind.DWord))
        Assert.True(ICEngine.readConfig(testKey, "value") = 1)
        Assert.Equal(False, ICEngine.readConfig(testKey, "absent"))
        Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI\" & testKey, False)
    End Sub

    <Fact>
    Public Sub FileChecksAndMD5()
        Dim dir = Path.Combine(Path.GetTempPath(), "cgui-icengine")
        Directory.CreateDirectory(dir)
        Dim file = Path.Combine(dir, "abc.txt")
        IO.File.WriteAllText(file, "abc")
        Assert.True(ICEngine.CheckForFile(file))
        Assert.False(ICEngine.CheckForFile(file & ".none"))
        Assert.True(ICEngine.CheckForDir(dir))
        Assert.False(ICEngine.CheckForDir(Path.Combine(dir, "none")))
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", ICEngine.eMD5this(file))
    End Sub

    <Fact>
    Public Sub StartProcOfAMissingProgramIsReportedNotThrown()
        Dim dialogs = AnswerDialogs(DialogResult.OK)
        ICEngine.startProc("cgui-no-such-program-xyz", "")
        Assert.Equal({"startProc"}, dialogs)
        Assert.Contains("Unable to start cgui-no-such-program-xyz", Forms.OngoingThing.LogBox.Text)
    End Sub

    <Fact>
    Public Sub StartProcPassesTheArguments()
        FakeProgram("cgui-fake")
        ICEngine.startProc("cgui-fake", "/k dir")
        Assert.Equal({"/k dir"}, FakeCalls("cgui-fake"))
    End Sub

    <Fact>
    Public Sub DoesProcessExistFindsRunningProcessesOnly()
        Assert.True(ICEngine.DoesProcessExist(Process.GetCurrentProcess().ProcessName))
        Assert.False(ICEngine.DoesProcessExist("cgui-made-up-process"))
    End Sub

    <Fact>
    Public Sub LogReachesTheSystemLog()
        ICEngine.log("hello from the test")
        Assert.Contains("hello from the test", Forms.OngoingThing.LogBox.Text)
    End Sub
End Class
