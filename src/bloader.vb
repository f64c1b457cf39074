''' <summary>
''' Startup splash form that waits through a short timer countdown, then picks which window to open.
''' Timer2 fills the progress bar while Timer1 counts its ticks in Tag. When the count reaches 3,
''' both timers stop and startcgui runs. A Button1 click before then routes to bootOptions.
''' Otherwise the command-line arguments decide: a startapp argument opens one named window and
''' hands off to shandler, and without one, reinit runs modally before Form1.
''' </summary>
Public Class bloader

    Private Sub bloader_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Timer2.Start()
        Me.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Set only by Button1 and read once in startcgui, so a click after the countdown has ended
    ''' changes nothing.
    ''' </summary>
    Dim launchrecovery As Boolean = False
    ''' <summary>
    ''' Public; set by any startapp argument in the first scan and then tested to choose the
    ''' single-window path over reinit.
    ''' </summary>
    Public startAppNoInit As Boolean = False
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        launchrecovery = True
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Advances one percent per tick and halts at 100, unless Timer1 stops it first.
        If Me.ProgressBar1.Value = 100 Then
            Timer2.Stop()
        Else
            Me.ProgressBar1.Increment(1)
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Tag holds the tick count, adding one per tick, so the launch happens on the tick after
        ' the count reaches 3.
        If Me.Timer1.Tag = 3 Then
            Me.Timer1.Stop()
            Me.Timer2.Stop()
            startcgui()
        Else
            Me.Timer1.Tag += 1
        End If
    End Sub
    Sub startcgui()
        If launchrecovery = True Then
            bootOptions.Show()
            Me.Close()
        Else
            Dim args() As String = Environment.GetCommandLineArgs()
            If args.Length > 0 Then
                For i As Integer = 0 To args.Length - 1
                    OngoingThing.Log("[f1/init] " & args(i))
                    ' Each argument is checked on its own, and an exception on one is swallowed so
                    ' the rest are still scanned.
                    Try
                        ' Case-insensitive substring match, so "-StartApp" also counts.
                        If args(i).ToLower.Contains("startapp") Then
                            startAppNoInit = True
                            OngoingThing.Show()
                        ElseIf args(i).ToLower.Contains("-wine") Then
                            My.Computer.FileSystem.WriteAllText("cguiwinelog.txt", "CoreGUI4Linux starting now, bloader has detected -WINE present.", False)
                        Else
                        End If
                    Catch ex As Exception

                    End Try
                Next
            Else
            End If
            If startAppNoInit = True Then
                OngoingThing.Log("startapp detection....")
                Dim appToStart As String = Nothing
                Dim badf1exit As Boolean = False
                ' Takes the first argument that matches none of the filters, lowercased; for
                ' example, {exe path, "startapp", "FMGR"} skips the first two and yields "fmgr".
                For c As Integer = 0 To args.Length - 1
                    OngoingThing.Log("detecting...." & args(c) & " // " & c)
                    If args(c).ToLower().Contains(Application.ExecutablePath) Then
                        OngoingThing.Log("Det appex path; ignored.")
                    ElseIf args(c).ToLower.Contains("startapp") Then
                        OngoingThing.Log("Det startapp; ignored.")
                    ElseIf args(c).ToLower.Contains("coregui-priv") Then
                        OngoingThing.Log("Det coregui; ignored.")
                    ElseIf args(c).ToLower.Contains("coregui") Then
                        OngoingThing.Log("Det coregui; ignored.")
                    ElseIf args(c).ToLower.Contains("cgui") Then
                        OngoingThing.Log("Det coregui; ignored.")
                    Else
                        appToStart = args(c).ToLower

                        Exit For
                    End If
                Next

                OngoingThing.Log("fout " & appToStart)
                ' Names must match exactly after lowercasing; an unlisted name opens no window,
                ' yet shandler below still starts.
                Select Case appToStart
                    ' Reached when every argument was filtered out; the failure is reported
                    ' through ICEngine.
                    Case ""
                        OngoingThing.Show()
                        OngoingThing.Log("No app detected to start.")
                        ICEngine.errorHandler("F1/Startup", "No app was detected to start with param/arg startapp.")
                        badf1exit = True
                    Case Nothing
                        OngoingThing.Show()
                        OngoingThing.Log("No app detected to start.")
                        ICEngine.errorHandler("F1/Startup", "No app was detected to start with param/arg startapp.")
                        badf1exit = True
                    Case "taskmgr"
                        tasklistz.Show()
                    Case "tasklistz"
                        tasklistz.Show()
                    Case "f1"
                        Me.Visible = True
                    Case "coresettings"
                        CoreSettings.Show()
                    Case "fmgr"
                        fmgrv2.Show()
                    Case "fmgrappl"
                        fmgrAppL.Show()
                    Case "dockwatch"
                        dockwatch.Show()
                End Select
                ' Runs for every startapp launch, error cases included; its timer later closes
                ' OngoingThing and this form.
                Dim shandler As New shandler
                OngoingThing.Log("start shandler")
                shandler.Opacity = 0.1
                shandler.Show()

            Else
                ' ShowDialog blocks until reinit closes, so Form1 appears only afterwards, and
                ' then this splash closes.
                reinit.ShowDialog()
                Form1.Show()
                Me.Close()

            End If

        End If
    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        ' Tag cycles through 0 to 7, drawing a spinning bar that turns twice per cycle.
        Select Case Me.Timer3.Tag
            Case 0 : POSTCODE.Text = "|"
            Case 1 : POSTCODE.Text = "/"
            Case 2 : POSTCODE.Text = "-"
            Case 3 : POSTCODE.Text = "\"
            Case 4 : POSTCODE.Text = "|"
            Case 5 : POSTCODE.Text = "/"
            Case 6 : POSTCODE.Text = "-"
            Case 7 : POSTCODE.Text = "\"
        End Select
        If Me.Timer3.Tag = 7 Then
            Me.Timer3.Tag = 0
        Else
            Me.Timer3.Tag += 1
        End If
    End Sub
End Class
