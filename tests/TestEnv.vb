''' <summary>The program's default form instances, as its own code reaches them (Form1.X), and dialog answers.</summary>
Friend Module TestEnv
    Public ReadOnly Property Forms As CoreGUI.My.MyProject.MyForms
        Get
            Return CoreGUI.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Answers the program's next modal dialogs (MsgBox, InputBox, ShowDialog) in turn: each answer
    ''' types its text, if any, into the dialog's first text box and closes it with its result.
    ''' Returns the titles of the dialogs answered.
    ''' </summary>
    Public Function AnswerDialogs(ParamArray answers() As Object) As List(Of String)
        Dim seen As New List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        If answerer IsNot Nothing Then answerer.Stop()
        Dim t As New Timer With {.Interval = 100}
        answerer = t
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not f.Modal OrElse pending.Count = 0 Then Continue For
                                   Dim answer = pending.Dequeue()
                                   seen.Add(f.Text)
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

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private fakeBin As String

    ''' <summary>
    ''' Puts a stand-in program of that name first on PATH; it records each call's arguments, one
    ''' line a call, which FakeCalls reads back.
    ''' </summary>
    Public Sub FakeProgram(name As String)
        If fakeBin Is Nothing Then
            fakeBin = Path.Combine(Path.GetTempPath(), "cgui-fakebin-" & Process.GetCurrentProcess().Id)
            Directory.CreateDirectory(fakeBin)
            Environment.SetEnvironmentVariable("PATH", fakeBin & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        Dim program = Path.Combine(fakeBin, name)
        File.WriteAllText(program, "#!/bin/sh" & vbLf & "echo ""$@"" >> """ & program & ".calls""" & vbLf)
        Process.Start("chmod", "+x """ & program & """").WaitForExit()
        File.Delete(program & ".calls")
    End Sub

    ''' <summary>The argument lines the stand-in program received, waiting up to two seconds for the first.</summary>
    Public Function FakeCalls(name As String) As String()
        Dim calls = Path.Combine(fakeBin, name & ".calls")
        WaitFor(Function() File.Exists(calls))
        Return If(File.Exists(calls), File.ReadAllLines(calls), New String() {})
    End Function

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
End Module
