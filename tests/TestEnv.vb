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
        Dim t As New Timer With {.Interval = 100}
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

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Module
