''' <summary>
''' Shows a loading form whose timer advances a progress bar, then parses command-line arguments to
''' decide how the program starts. Each timer tick adds to the bar until the count kept in
''' Timer1.Tag reaches 10, and then startInit runs. startInit sets flags and status text from the
''' arguments, then opens either the safe-boot form or Form1 and closes this one.
''' </summary>
Public Class Instigator
    Public useSafeBoot As Boolean = False

    Private Sub Instigator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Debug.WriteLine("Entry point, loading now...")

        Timer1.Start()

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Tag is reset to 0 after stopping, so a restarted timer counts again from zero.
        If Timer1.Tag = 10 Then
            Timer1.Stop()
            Timer1.Tag = 0
            startInit()


        Else
            Me.ProgressBar1.Increment(10)
            Timer1.Tag = Timer1.Tag + 1

        End If

    End Sub


    Public Sub startInit()

        Dim args() As String
        args = Environment.GetCommandLineArgs()

        Dim devbypass As Boolean = False

        If args.Length > 0 Then

            ' Arguments match by substring, so any argument containing a keyword counts, and the
            ' ElseIf chain lets one argument set at most one flag.
            For i As Integer = 0 To args.Length - 1

                Debug.WriteLine("----> Startarg ----> " & args(i))


                Try

                    If args(i).Contains("safeboot") Then

                        curstat.Text = curstat.Text & " -SafeBoot "
                        useSafeBoot = True

                    ElseIf args(i).Contains("devbypass") Then
                        devbypass = True
                        curstat.Text = curstat.Text & " -DevBypass "

                    ElseIf args(i).Contains("slowreinit") Then
                        reinit.fout.Interval = 1000
                        curstat.Text = curstat.Text & " -SlowReinit "

                    Else

                    End If

                Catch ex As Exception

                    ICEngine.errorHandler("instigator", "Error while parsing " & args(i) & " --> " & ex.Message)


                End Try

            Next
        Else

        End If


        If devbypass = True Then

            Debug.WriteLine("-devbypass enabled.")
            ICEngine.devBypassState = True

        Else

        End If

        ' Safe boot takes precedence over the normal main form.
        If useSafeBoot = True Then
            safeboot.Show()
            Me.Close()
        Else

            Form1.Show()
            Me.Close()

        End If

    End Sub

End Class
