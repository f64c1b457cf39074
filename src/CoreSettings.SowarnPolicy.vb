Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' The check box follows ICEngine.CheckPolicy for SOWARN, but only once the policy file exists.
    ''' A missing file is created with TRUE and the method calls itself once. On that second pass
    ''' the file exists, so the recursion stops. If the write throws, the error is logged and there
    ''' is no retry.
    ''' </summary>
    Sub checkpolicy_SOWARN()
        Try
            'new function to check policy for sowarn
            CoreSettingsLog("Applications/Startup", "Verifying SOWARN policy now...")
            CoreSettingsLog("Applications/Startup", "Reading policy file...")
            If My.Computer.FileSystem.GetFileInfo(policypath_sowarn).Exists Then
                If ICEngine.CheckPolicy("SOWARN") = True Then
                    CheckBox3.CheckState = CheckState.Checked
                Else
                    CheckBox3.CheckState = CheckState.Unchecked
                End If
            Else
                Try
                    CoreSettingsLog("Applications/Startup", "Updating policy file as no policy file exists.")
                    My.Computer.FileSystem.WriteAllText(policypath_sowarn, "TRUE", False)
                    checkpolicy_SOWARN()
                Catch eX As Exception
                    CoreSettingsLog("Applications/Startup", "POLICY ERROR! Please RESTART CoreGUI: " + eX.Message)
                End Try
            End If
        Catch ex As Exception
            CoreSettingsLog("Applications/Startup", "Check Policy Verification failed! Error caught @ " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one log line in the form [CoreSettings] [section] message. Any error from
    ''' OngoingThing.Log is discarded, so logging never interrupts the caller.
    ''' </summary>
    Sub CoreSettingsLog(ByVal section As String, ByVal message As String)
        Try
            OngoingThing.Log("[CoreSettings] [" + section + "] " + message)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The notice on Form1 is made visible before AutoUpdateCheck starts. The successbox with its
    ''' custom text appears only if nothing before it threw.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs)
        Try
            Form1.updatenotif.Visible = True
            CoreSettingsLog("[Updates]", "Starting automatic updates service with OnDemand...")
            Form1.AutoUpdateCheck.Start()
            CoreSettingsLog("[Updates]", "Service started successfully.")
            Dim success As New successbox
            success.Label2.Text = "Checking for updates. Please check for the " + Environment.NewLine + "update icon in the dock."
            success.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button21_Click_2(sender As Object, e As EventArgs)
        Dim s As New devmgr
        s.Show()
    End Sub

    ''' <summary>
    ''' Stopping on the first tick makes the timer fire at most once per Start.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs)
        switchSetTab("Diagnostics")
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs)
        switchSetTab("Specs")
    End Sub

    Private Sub Button63_Click_1(sender As Object, e As EventArgs)
        switchSetTab("Main Menu")
    End Sub

End Class
