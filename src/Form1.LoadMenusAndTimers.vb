Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>The computer model Startup's VM check read from WMI; Nothing when WMI could not be asked.</summary>
    Public vmModel As String

    ''' <summary>
    ''' Builds the Apps menu while the splash is still up, then runs the start-up. In safe mode
    ''' safeboot does its own set-up after showing the bar. The windows' opacity is the one the
    ''' settings slider saved, else reinit's default.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        appname = My.Application.Info.ProductName
        appver = My.Application.Info.Version.ToString()
        If Not ICEngine.isSafeMode Then
            ConstructMenu()
            Startup()
        End If
        Try
            appopacit = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\f1ops.dll")
        Catch ex As Exception
            appopacit = ICEngine.readConfig("inf", "f1ops")
        End Try
    End Sub

    ''' <summary>Opens the crash report with the tag and log that the failing screen set on Form1.</summary>
    Public Sub UnsignedCrash()
        Dim crashReport As New AppCrash
        crashReport.Tag = UnsignedAppCrashTag
        crashReport.TextBox1.AppendText(Environment.NewLine & unsignedAppCrashLog)
        crashReport.Show()
    End Sub

    ''' <summary>
    ''' With showAppsOnTaskbar on, docks one button on ToolStrip2 for each user process (a process
    ''' of this session other than CoreGUI) that is not docked yet, whose click opens AppMenu, takes
    ''' off the buttons of processes that have ended, and starts the application monitor.
    ''' </summary>
    Public Sub ForceUpdateProcs()
        If showAppsOnTaskbar = False Then Return
        If curdocks Is Nothing Then curdocks = New List(Of String)
        Dim self = Process.GetCurrentProcess()
        Dim running As New List(Of String)
        For Each p In Process.GetProcesses()
            Dim procName As String
            Try
                If p.SessionId <> self.SessionId OrElse p.Id = self.Id Then Continue For
                procName = p.ProcessName
            Catch ex As InvalidOperationException
                ' The process ended while the list was being read.
                Continue For
            End Try
            running.Add(procName)
            If curdocks.Contains(procName) Then Continue For
            curdocks.Add(procName)
            Dim procButton As New ToolStripButton With {.Text = procName, .Tag = procName, .ForeColor = Color.White}
            AddHandler procButton.Click, Sub()
                                             ToolStripMenuItem12.Text = procButton.Text
                                             AppMenu.Tag = procButton.Tag
                                             AppMenu.Show(Cursor.Position)
                                         End Sub
            ToolStrip2.Items.Add(procButton)
        Next
        ' Buttons of processes that have ended come off the dock.
        For Each item As ToolStripItem In ToolStrip2.Items.Cast(Of ToolStripItem)().ToList()
            Dim name = Convert.ToString(item.Tag)
            If curdocks.Contains(name) AndAlso Not running.Contains(name) Then
                ToolStrip2.Items.Remove(item)
                curdocks.Remove(name)
            End If
        Next
        ' The application monitor (procCheck) keeps the buttons up to date from now on.
        procCheck.Start()
    End Sub

    ''' <summary>Loads a module DLL through Modularity.</summary>
    Public Sub lowDLL(ByVal path As String, ByVal name As String, ByVal show As Boolean)
        Log("[Modularity] Loading " & name & " from " & path)
        Modularity.loadwDLL(path, name)
    End Sub

    ''' <summary>Runs five checks for a Wine environment and returns how many passed.</summary>
    Public Function DetermineIfWineResults() As Integer
        Dim passed As Integer = 0
        Dim checks As New List(Of Func(Of Boolean)) From {
            Function() Registry.CurrentUser.OpenSubKey("Software\Wine") IsNot Nothing,
            Function() Registry.LocalMachine.OpenSubKey("Software\Wine") IsNot Nothing,
            Function() Environment.GetEnvironmentVariable("WINEPREFIX") IsNot Nothing OrElse Environment.GetEnvironmentVariable("WINELOADER") IsNot Nothing,
            Function() DoesProcessExist("wineserver") OrElse DoesProcessExist("winedevice"),
            Function() CheckForFile("C:\windows\system32\winecfg.exe")}
        For Each check In checks
            Try
                If check() Then passed += 1
            Catch
            End Try
        Next
        Return passed
    End Function
#Region "Menu items"
    Private Sub CmdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CmdToolStripMenuItem.Click
        startProc("cmd", "")
    End Sub

    Private Sub NoIdeaCLIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoIdeaCLIToolStripMenuItem.Click
        startProc("powershell", "")
    End Sub

    Private Sub ControlPanelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControlPanelToolStripMenuItem.Click
        startProc("control", "")
    End Sub

    Private Sub MetroSettingsmssettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MetroSettingsmssettingsToolStripMenuItem.Click
        startProc("ms-settings:", "")
    End Sub

    Private Sub OpenSMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSMToolStripMenuItem.Click
        startProc("opensm", "")
    End Sub

    Private Sub CoreGUISettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreGUISettingsToolStripMenuItem.Click
        With New CoreSettings
            .switchSetTab("Main Menu")
            .Show()
        End With
    End Sub

    Private Sub CoreSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreSettingsToolStripMenuItem.Click
        CoreSettings.Show()
    End Sub

    Private Sub NetworkAdaptersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetworkAdaptersToolStripMenuItem.Click
        NetAdapters.Show()
    End Sub

    Private Sub PowerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PowerToolStripMenuItem.Click
        With New CoreSettings
            .switchSetTab("Power")
            .Show()
        End With
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        fmgrAppL.Show()
    End Sub

    Private Sub PackageInstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PackageInstToolStripMenuItem.Click
        PackMan.Show()
    End Sub

    Private Sub RpgToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RpgToolStripMenuItem.Click
        rpg.Show()
    End Sub

    Private Sub DevAppHostToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DevAppHostToolStripMenuItem.Click
        DevAppHost.Show()
    End Sub

    Private Sub F1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles F1ToolStripMenuItem.Click
        Me.Show()
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Asks for a program and starts its first word with the rest as arguments; an empty answer (or
    ''' Cancel) starts nothing.
    ''' </summary>
    Private Sub RunProgramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunProgramToolStripMenuItem.Click
        Dim command() As String = InputBox("Enter the program to run", "Run Program").Split(New Char() {" "c}, 2)
        If command(0) <> "" Then startProc(command(0), If(command.Length > 1, command(1), ""))
    End Sub

    ''' <summary>
    ''' Asks for a URL and a target file, downloads in the background and tells the result once
    ''' progdownload reports the download finished.
    ''' </summary>
    Private Sub DownloadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadToolStripMenuItem.Click, DownloadToolToolStripMenuItem.Click
        Dim url As String = InputBox("Enter the URL to download", "Download")
        Dim target As String = InputBox("Save the download as", "Download")
        progdownload.AsyncDownloadFile(url, target)
        Dim waitForDownload As New Timer With {.Interval = 500}
        AddHandler waitForDownload.Tick, Sub()
                                             If downloadfinished = False Then Return
                                             waitForDownload.Stop()
                                             waitForDownload.Dispose()
                                             If downloadFailure Then
                                                 errorHandler("Download", "The download failed: " & downloadFailureReason)
                                             Else
                                                 Log("[Download] " & url & " saved as " & target)
                                                 MsgBox("The download finished: " & target, MsgBoxStyle.Information, "Download")
                                             End If
                                         End Sub
        waitForDownload.Start()
    End Sub

    ''' <summary>Reports what Startup's VM check found, as the Wine tool does.</summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As String
        If isVM = True Then
            result = "CoreGUI determined that this system IS a virtual machine. Model: " & vmModel
        Else
            result = "CoreGUI determined that this system is NOT a virtual machine. Model: " & vmModel
        End If
        Log("[VMDetect] " & result)
        MsgBox(result, vbOKOnly)
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        tasklistz.Show()
    End Sub

    Private Sub DockSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DockSettingsToolStripMenuItem.Click
        With New CoreSettings
            .switchSetTab("Personalisation")
            .Show()
        End With
    End Sub

    ''' <summary>AppMenu of a process button: starts another copy of that program.</summary>
    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        Try
            startProc(Process.GetProcessesByName(AppMenu.Tag)(0).MainModule.FileName, "")
        Catch ex As Exception
            errorHandler("AppMenu", "Unable to launch " & AppMenu.Tag & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>AppMenu of a process button: ends every process of that name.</summary>
    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        For Each p In Process.GetProcessesByName(AppMenu.Tag)
            Try
                If Not p.HasExited Then p.Kill()
            Catch ex As Exception
                errorHandler("AppMenu", "Unable to terminate " & AppMenu.Tag & ": " & ex.Message)
            End Try
        Next
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        Try
            Application.Restart()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Timers"
    Private Sub crtimer_Tick(sender As Object, e As EventArgs) Handles crtimer.Tick
        crtm.Text = Date.Now.ToString
    End Sub

    ''' <summary>Runs on the UI thread, so it only asks whether a network is up and waits for nothing.</summary>
    Private Sub netchecker_Tick(sender As Object, e As EventArgs) Handles netchecker.Tick
        If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
            curnet.Text = "Connected"
            curnet.Image = My.Resources.GoodNetworkConnection
        Else
            curnet.Text = "No Internet"
            curnet.Image = My.Resources.LocalNetworkConnection1
        End If
    End Sub

    ''' <summary>
    ''' When the screen size differs from curscreenres, shows the new size and docks the bar along
    ''' the new bottom edge as Startup does. Does nothing while programs\f1 DisableResChecker is 1.
    ''' </summary>
    Private Sub resChecker_Tick(sender As Object, e As EventArgs) Handles resChecker.Tick
        If ICEngine.readConfig("programs\f1", "DisableResChecker") = 1 Then Return
        Dim res As String = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        If res = curscreenres Then Return
        Log("[F1] [ResChecker] Screen resolution changed from " & curscreenres & " to " & res & ", docking again.")
        curscrnres.Text = res
        curscreenres = res
        ' Startup pinned the maximum sizes to the old resolution; they are lifted before docking.
        Me.MaximumSize = New Size(0, 0)
        Me.TableLayoutPanel1.MaximumSize = New Size(0, 0)
        Me.Location = New Point(0, My.Computer.Screen.Bounds.Height - 40 + 5)
        Me.Size = New Size(My.Computer.Screen.Bounds.Width, 40)
        ToolStrip1.Size = Me.Size
        Me.MaximumSize = New Size(Me.Size.Width, Me.Size.Height)
        Me.TableLayoutPanel1.MaximumSize = New Size(Me.Size.Width, 100)
    End Sub

    ''' <summary>
    ''' The application monitor: brings the process buttons up to date, then (unless programs\f1
    ''' DoNotScanAV / DoNotScanScreenconnect is 1) looks for an antivirus and for ScreenConnect,
    ''' notifying only when what it finds has changed. Stops once showAppsOnTaskbar is off.
    ''' </summary>
    Private Sub procCheck_Tick(sender As Object, e As EventArgs) Handles procCheck.Tick
        If showAppsOnTaskbar = False Then
            procCheck.Stop()
            Return
        End If
        ForceUpdateProcs()
        If ICEngine.readConfig("programs\f1", "DoNotScanAV") <> 1 Then Avmon("detect")
        If ICEngine.readConfig("programs\f1", "DoNotScanScreenconnect") <> 1 Then
            Dim screenConnectRunning As Boolean = DoesProcessExist("ScreenConnect.ClientService") OrElse DoesProcessExist("ScreenConnect.WindowsClient")
            If screenConnectRunning <> ICEngine.isBackstagemode Then
                ICEngine.isBackstagemode = screenConnectRunning
                If screenConnectRunning Then ICEngine.showNotifcation(My.Resources.about, "ScreenConnect", "ScreenConnect detected.", True, 8)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Started by Startup once its initial phase is done; on the third tick it stops and hides the
    ''' start-up monitor (OngoingThing).
    ''' </summary>
    Private Sub LuiHandler_Tick(sender As Object, e As EventArgs) Handles LuiHandler.Tick
        If LuiHandler.Tag = 2 Then
            LuiHandler.Stop()
            OngoingThing.Hide()
        Else
            LuiHandler.Tag = LuiHandler.Tag + 1
        End If
    End Sub
#End Region
End Class
