Imports System.Net
Imports System.Reflection

''' <summary>
''' The program's default form instances, as its own code reaches them (Form1.X), and the helpers
''' the test classes share: dialog answers, stand-in programs and processes, raised events, Windows
''' path shims and a local web server.
''' </summary>
Friend Module TestEnv
    Public ReadOnly Property Forms As CoreGUI.My.MyProject.MyForms
        Get
            Return CoreGUI.My.MyProject.Forms
        End Get
    End Property

    Private started As CoreGUI.Form1

    ''' <summary>
    ''' The running dock bar, started as the splash starts it when the tests have none (ConstructMenu
    ''' first reports this host's missing Start menus in two boxes); its protection timer is
    ''' stopped, as C:\cgui does not exist here.
    ''' </summary>
    Public Function Bar() As CoreGUI.Form1
        If started Is Nothing OrElse started.IsDisposed OrElse Forms.Form1 IsNot started Then
            Forms.Form1 = Nothing
            ICEngine.isSafeMode = False
            AnswerDialogs(DialogResult.OK, DialogResult.OK)
            started = Forms.Form1
            started.Show()
        End If
        started.CGUISYSPROTSVC.Stop()
        Return started
    End Function

    '--- dialogs

    ''' <summary>The titles of the dialogs AnswerDialogs answered, and the text of each.</summary>
    Public Class AnsweredDialogs
        Inherits List(Of String)

        ''' <summary>Each answered dialog's message: a message box's text, Nothing for other dialogs.</summary>
        Public ReadOnly Property Messages As New List(Of String)
    End Class

    ''' <summary>
    ''' Answers the program's next modal dialogs (MsgBox, InputBox, ShowDialog) in turn: each answer
    ''' types its text, if any, into the dialog's first text box and closes it with its result.
    ''' Returns the titles (and messages) of the dialogs answered.
    ''' </summary>
    Public Function AnswerDialogs(ParamArray answers() As Object) As AnsweredDialogs
        Dim seen As New AnsweredDialogs
        Dim pending As New Queue(Of Object)(answers)
        If answerer IsNot Nothing Then answerer.Stop()
        Dim t As New Timer With {.Interval = 100}
        answerer = t
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not f.Modal OrElse pending.Count = 0 Then Continue For
                                   Dim answer = pending.Dequeue()
                                   seen.Add(f.Text)
                                   seen.Messages.Add(MessageOf(f))
                                   If TypeOf answer Is String Then
                                       Dim box = AllControls(f).OfType(Of TextBox).FirstOrDefault()
                                       If box IsNot Nothing Then box.Text = CStr(answer)
                                       answer = DialogResult.OK
                                   End If
                                   f.DialogResult = CType(answer, DialogResult)
                                   If pending.Count = 0 Then t.Stop()
                                   Exit For
                               Next
                           End Sub
        t.Start()
        Return seen
    End Function

    Private answerer As Timer

    ''' <summary>The text of a message box (Mono keeps it in MessageBoxForm.msgbox_text); Nothing for other forms.</summary>
    Private Function MessageOf(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    ''' <summary>
    ''' Runs act on the next modal dialog of type T once it shows (and is ready, if given), within
    ''' 10 seconds; act runs from the dialog's message loop.
    ''' </summary>
    Public Sub OnDialog(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Dim tm As New Timer With {.Interval = 50}
        Dim until = DateTime.Now.AddSeconds(10)
        AddHandler tm.Tick, Sub()
                                If DateTime.Now > until Then tm.Stop()
                                Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Modal AndAlso (ready Is Nothing OrElse ready(x)))
                                If f Is Nothing OrElse Not tm.Enabled Then Return
                                tm.Stop()
                                f.BeginInvoke(Sub() act(f))
                            End Sub
        tm.Start()
    End Sub

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Raises a control's or tool strip item's event through its protected On... method (with e, or
    ''' EventArgs.Empty), as a mouse would.
    ''' </summary>
    Public Sub Raise(target As Object, onEvent As String, Optional e As EventArgs = Nothing)
        e = If(e, EventArgs.Empty)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Pumps the program's messages until the condition holds or the time runs out.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional ms As Integer = 2000) As Boolean
        Dim until = DateTime.Now.AddMilliseconds(ms)
        While Not condition()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function

    '--- stand-in programs and processes

    Private fakeBin As String

    ''' <summary>
    ''' Puts a stand-in program at name (a full path), or first on PATH (a bare name); it records each
    ''' call's arguments, one line a call, which FakeCalls reads back. Given a Windows file, the
    ''' stand-in also writes fileText (if any) there, laid out as WinPath does; Mono drops the
    ''' backslashes of the arguments it passes, so the stand-in cannot read the file from them.
    ''' It prints standardOutput, if any. A call's line is what echo makes of arguments ("$@", all of them, by default).
    ''' </summary>
    Public Sub FakeProgram(name As String, Optional windowsFile As String = Nothing, Optional fileText As String = Nothing, Optional standardOutput As String = Nothing, Optional arguments As String = """$@""")
        Dim program = name
        If Not Path.IsPathRooted(name) Then
            If fakeBin Is Nothing Then
                fakeBin = Path.Combine(Path.GetTempPath(), "cgui-fakebin-" & Process.GetCurrentProcess().Id)
                Directory.CreateDirectory(fakeBin)
                Environment.SetEnvironmentVariable("PATH", fakeBin & ":" & Environment.GetEnvironmentVariable("PATH"))
            End If
            program = Path.Combine(fakeBin, name)
        End If
        Dim script = "#!/bin/sh" & vbLf & "echo " & arguments & " >> '" & program & ".calls'" & vbLf
        If windowsFile IsNot Nothing Then
            Dim file = Unlink(windowsFile)
            If fileText IsNot Nothing Then
                IO.File.WriteAllText(program & ".out", fileText)
                script &= "cp '" & program & ".out' '" & file & "' && ln -sfn '" & file & "' 'c:" & windowsFile.Substring(2) & "' && ln -sfn '" & file & "' 'C:" & windowsFile.Substring(2) & "'" & vbLf
            End If
        End If
        If standardOutput IsNot Nothing Then script &= "echo '" & standardOutput & "'" & vbLf
        IO.File.WriteAllText(program, script)
        Process.Start("chmod", "+x """ & program & """").WaitForExit()
        IO.File.Delete(program & ".calls")
    End Sub

    ''' <summary>The argument lines the stand-in program received, waiting up to two seconds for the first.</summary>
    Public Function FakeCalls(name As String) As String()
        Dim calls = If(Path.IsPathRooted(name), name, Path.Combine(fakeBin, name)) & ".calls"
        WaitFor(Function() File.Exists(calls))
        Return If(File.Exists(calls), File.ReadAllLines(calls), New String() {})
    End Function

    ''' <summary>Starts a copy of sleep under the given process name and waits until it runs.</summary>
    Public Function StartProcessNamed(name As String) As Process
        Dim dir = Path.Combine(Path.GetTempPath(), "cgui-procs")
        Directory.CreateDirectory(dir)
        Dim copy = Path.Combine(dir, name)
        If Not File.Exists(copy) Then File.Copy("/bin/sleep", copy)
        Process.Start("chmod", "+x """ & copy & """").WaitForExit()
        Dim p = Process.Start(New ProcessStartInfo(copy, "60") With {.UseShellExecute = False})
        WaitFor(Function() ICEngine.DoesProcessExist(name))
        Return p
    End Function

    '--- Windows paths

    ''' <summary>
    ''' Under Mono with MONO_IOMAP=all, File.Exists, Delete and directory listings take a Windows path
    ''' such as c:\cgui\x as one name in the working directory, while FileStream (reads, writes,
    ''' copies) takes it as c:/cgui/x. This links that name, with either drive case, to c:/cgui/x
    ''' (the drive as written) so that the program sees one file either way; it returns the slash
    ''' path. A link to a missing file still counts as a file there, so Unlink removes the names and
    ''' the file.
    ''' </summary>
    Public Function WinPath(windowsPath As String) As String
        Dim mapped = windowsPath.Replace("\", "/")
        Directory.CreateDirectory(Path.GetDirectoryName(mapped))
        For Each drive In {"c:", "C:"}
            Process.Start("ln", "-sfn """ & mapped & """ """ & drive & windowsPath.Substring(2) & """").WaitForExit()
        Next
        Return mapped
    End Function

    Public Function Unlink(windowsPath As String) As String
        Dim mapped = WinPath(windowsPath)
        For Each name In {mapped, "c:" & windowsPath.Substring(2), "C:" & windowsPath.Substring(2)}
            File.Delete(name)
        Next
        Return mapped
    End Function

    ''' <summary>
    ''' Makes the folder of a lower-case "c:\cgui\..." file the program writes. Under Mono its
    ''' FileSystem calls look for that folder with "/" and then write the file under its whole
    ''' name, which File.ReadAllText(file) reads back.
    ''' </summary>
    Public Sub ProgramFolder(file As String)
        Directory.CreateDirectory(Path.GetDirectoryName(file.Replace("\", "/")))
    End Sub

    '--- web server

    ''' <summary>
    ''' Serves each path's text on 127.0.0.1 (404 for any other) until closed, first calling serving
    ''' with the path.
    ''' </summary>
    Public Function Serve(files As Dictionary(Of String, String), Optional serving As Action(Of String) = Nothing) As HttpListener
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim worker As New Threading.Thread(Sub()
                                               Try
                                                   While True
                                                       Dim c = listener.GetContext()
                                                       Dim body As String = Nothing
                                                       If files.TryGetValue(c.Request.RawUrl, body) Then
                                                           If serving IsNot Nothing Then serving(c.Request.RawUrl)
                                                           Dim bytes = Text.Encoding.UTF8.GetBytes(body)
                                                           c.Response.ContentLength64 = bytes.Length
                                                           c.Response.OutputStream.Write(bytes, 0, bytes.Length)
                                                       Else
                                                           c.Response.StatusCode = 404
                                                       End If
                                                       c.Response.Close()
                                                   End While
                                               Catch
                                               End Try
                                           End Sub) With {.IsBackground = True}
        worker.Start()
        Return listener
    End Function
End Module
