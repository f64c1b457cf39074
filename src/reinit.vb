' Re-creates the application's per-user registry settings tree and fills in default values,
' reporting progress in a text box and two progress bars. Load positions the form and starts the
' fin timer. After a short tick delay, fin calls reginit. reginit checks each subkey under
' HKCU\Software\CoreGUI, creates missing ones through createConfigKey and records failures in
' exitcodeReinit. It then writes defaults through readConfig and writeConfig and starts fout,
' which closes the form after the same tick delay.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Microsoft.Win32
Imports System.Management

Public Class reinit
    ''' <summary>
    ''' Tag serves as a tick counter. Counting from 0, the first two ticks only increment it. The
    ''' third stops the timer, resets Tag to 0 so a later restart waits equally long, and runs
    ''' reginit. Deferring the work this way lets the form appear before the registry calls start.
    ''' </summary>
    Private Sub fin_Tick(sender As Object, e As EventArgs) Handles fin.Tick
        If fin.Tag = 2 Then
            fin.Stop()
            fin.Tag = 0
            Me.reginit()
        Else
            fin.Tag += 1
        End If
    End Sub

    ''' <summary>
    ''' Each message is placed on a new line after the existing text, so when the box starts empty
    ''' the first message follows a line break.
    ''' </summary>
    Public Sub logreinit(txt As String)
        TextBox1.AppendText(Environment.NewLine + txt)
    End Sub

    ''' <summary>
    ''' Works in two phases: first it makes sure every subkey exists, then it writes default values.
    ''' The first phase passes full paths to createConfigKey, while the second passes readConfig and
    ''' writeConfig paths without the Software\CoreGUI\ prefix.
    ''' </summary>
    Public Sub reginit()
        Dim path = "Software\CoreGUI\"
        ' Parent keys come before their children (programs before programs\f1). The position in
        ' this array is the number recorded in exitcodeReinit.
        Dim subkeys() As String = {"aps", "autostart", "events", "inf", "inst", "programs", "programs\AutomaticUpdates", "programs\bstrap", "programs\coresettings", "programs\f1", "programs\fmgrv2", "programs\OnlineUpdates", "programs\sowarn", "programs\tasklistz", "wallpapers"}
        ' Every key that cannot be created appends " E:<index into subkeys> - ". For example, a
        ' failure on programs\f1 (index 9) gives "ivrfs -  E:9 - ".
        exitcodeReinit = "ivrfs - "

        For keyIndex As Integer = 0 To subkeys.Length - 1
            logreinit("Validating " + path + subkeys(keyIndex))
            ' OpenSubKey opens the key read-only and returns Nothing when it is absent; only
            ' existence is tested here.
            Dim existingkey = My.Computer.Registry.CurrentUser.OpenSubKey(path + subkeys(keyIndex))
            If existingkey Is Nothing Then
                log("reinit: Non-existant key: " + subkeys(keyIndex))

                If createConfigKey(path + subkeys(keyIndex)) = True Then
                    log("reinit: key creation success: " + subkeys(keyIndex))
                    logreinit("Updated " + path + subkeys(keyIndex))
                Else
                    log("reinit: key creation failure: " + subkeys(keyIndex) + ". Please see the log for further details.")
                    logreinit("FAILURE! " + path + subkeys(keyIndex))

                    exitcodeReinit += " E:" & keyIndex & " - "
                End If

                ' Only missing keys advance the bar, by 6 each. If all 15 are missing this adds
                ' 90; if none are missing the bar stays put until the fill below.
                ProgressBar1.Increment(6)
            Else
                ' Closes the handle at once, since the key was opened only to test that it exists.
                existingkey.Close()
                log("reinit: key success: " + subkeys(keyIndex))
            End If
        Next
        ' Adds exactly the remaining distance, so the bar ends full however many keys were
        ' created. For example, with Maximum 100 and Value 30 it adds 70.
        ProgressBar1.Increment(ProgressBar1.Maximum - ProgressBar1.Value)

        ' From here on, each setting is written only when readConfig returns False for it, so a
        ' setting that returns True is left unchanged. Most writes below do nothing with the
        ' result on either branch.
        If readConfig("programs\f1", "aot") = False Then
            log("Updating configuration for F1: AOT...")
            If writeConfig("programs\f1", "aot", 0, RegistryValueKind.DWord) = True Then
                log("Updating configuration for F1: AOT...complete!")
                logreinit("AOT Update Complete.")
            Else
                log("Updating configuration for F1: AOT...failed!")
                logreinit("Failure updating AOT.")
            End If
        Else

        End If
        logreinit("Initialising Programs...")
        logreinit("Configuring F1...")
        If readConfig("programs\f1", "DoNotScanAV") = False Then
            If writeConfig("programs\f1", "DoNotScanAV", 0, RegistryValueKind.DWord) = True Then
            Else
            End If
        Else

        End If

        If readConfig("programs\f1", "DoNotScanScreenconnect") = False Then
            If writeConfig("programs\f1", "DoNotScanScreenconnect", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If

        If readConfig("programs\f1", "DoNotScanCGUIUPD") = False Then
            If writeConfig("programs\f1", "DoNotScanCGUIUPD", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If

        If readConfig("programs\f1", "DisableCGUISYSPROTSVC") = False Then
            If writeConfig("programs\f1", "DisableCGUISYSPROTSVC", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If

        If readConfig("programs\f1", "DisableResChecker") = False Then
            If writeConfig("programs\f1", "DisableResChecker", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If

        If readConfig("programs\f1", "DisableAutomaticUpdateChecker") = False Then
            If writeConfig("programs\f1", "DisableAutomaticUpdateChecker", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If

        If readConfig("programs\f1", "DisableHWDetection") = False Then
            If writeConfig("programs\f1", "DisableHWDetection", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        logreinit("Configuring F1...done!")
        logreinit("Configuring INF...")
        ' ProgressBar2 gets three fixed steps of 15 across the settings and is then filled to its
        ' maximum at the end.
        ProgressBar2.Increment(15)

        If readConfig("inf", "disVM") = False Then
            log("Updating configuration for F1: AOT...")
            If writeConfig("inf", "disVM", 0, RegistryValueKind.DWord) = True Then
                log("Updating configuration for inf\disVM...complete!")
            Else
                log("Updating configuration for inf\disVM...failed!")
            End If
        Else

        End If
        ProgressBar2.Increment(15)

        If readConfig("inf", "f1ops") = False Then
            ' f1ops is stored as the string "1", unlike the numeric DWord 0 defaults around it.
            If writeConfig("inf", "f1ops", "1", RegistryValueKind.String) = True Then
            Else

            End If
        Else

        End If

        logreinit("Configuring INF...done!")

        If readConfig("programs\sowarn", "policy") = False Then
            If writeConfig("programs\sowarn", "policy", "0", RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        ProgressBar2.Increment(15)


        logreinit("Configuring Automatic Updates...")
        logreinit("Validating Automatic Updates...")
        If readConfig("programs\AutomaticUpdates", "DisableChecker") = False Then
            log("Updating configuration for F1: AUPD...")
            logreinit("Updating Automatic Updates...")
            If writeConfig("programs\AutomaticUpdates", "DisableChecker", 0, RegistryValueKind.DWord) = True Then
                log("Updating configuration for programs\AutomaticUpdates...complete!")
                logreinit("COMPLETED Updating Automatic Updates...")
            Else
                log("Updating configuration for programs\AutomaticUpdates...failed!")
                logreinit("FAILED! Configuring Automatic Updates...")
            End If
        Else
            ' Shown only when the value already passed the check; the write path logs its own
            ' completion or failure text instead.
            logreinit("Configuring Automatic Updates...done!")
        End If

        logreinit("Configuring Tasklistz...")
        If readConfig("programs\tasklistz", "ForceMBoGB") = False Then
            If writeConfig("programs\tasklistz", "ForceMBoGB", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        If readConfig("programs\tasklistz", "DisableCPUMonitor") = False Then
            If writeConfig("programs\tasklistz", "DisableCPUMonitor", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        If readConfig("programs\tasklistz", "DisableRAMMonitor") = False Then
            If writeConfig("programs\tasklistz", "DisableRAMMonitor", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        If readConfig("programs\tasklistz", "DisableMonitoredCPU") = False Then
            If writeConfig("programs\tasklistz", "DisableMonitoredCPU", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        If readConfig("programs\tasklistz", "DisableProcMonitor") = False Then
            If writeConfig("programs\tasklistz", "DisableProcMonitor", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        If readConfig("programs\tasklistz", "ForceUPU") = False Then
            If writeConfig("programs\tasklistz", "ForceUPU", 0, RegistryValueKind.DWord) = True Then
            Else

            End If
        Else

        End If
        logreinit("Configuring Tasklistz...done!")
        logreinit("Initialising Programs...done!")

        ' Fills ProgressBar2 the remaining distance before handing over to fout, as ProgressBar1
        ' was filled above.
        ProgressBar2.Increment(ProgressBar2.Maximum - ProgressBar2.Value)
        ' fout repeats the fin tick countdown and then closes the form.
        fout.Start()
    End Sub

    ''' <summary>
    ''' Same counter scheme as fin_Tick: with Tag counting from 0, the third tick stops the timer,
    ''' resets Tag and closes the form.
    ''' </summary>
    Private Sub fout_Tick(sender As Object, e As EventArgs) Handles fout.Tick
        If fout.Tag = 2 Then
            fout.Stop()
            fout.Tag = 0
            Me.Close()
        Else
            fout.Tag += 1
        End If
    End Sub

    ''' <summary>
    ''' Load runs before the form is first shown, so only the notification, positioning and timer
    ''' start happen here; reginit waits for fin.
    ''' </summary>
    Private Sub reinit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        showNotifcation(My.Resources.APPlauncherglows, "CoreGUI Inititialisation", "Please wait while loading...", True, 5)

        ' Places this form at the same screen position as InitSetup.
        Me.Location = InitSetup.Location

        fin.Start()
    End Sub

    ''' <summary>
    ''' Each tick appends one more dot to Label2, with no limit on the label's length.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label2.Text = Label2.Text + "."
    End Sub
End Class
