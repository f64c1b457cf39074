' Holds part of the settings form's code: it runs driverquery.exe and collects its output through
' a file, opens system tools from buttons, runs the update check in the background, themes the
' four toolstrips, and gathers machine specifications through WMI. Driver output goes from the dqp
' process's OutputDataReceived event into getDQdata, which appends each line to C:\cgui\drvq.txt.
' queryDrivers empties that file first and reads it back into dqout after the process exits. The
' update check runs updcleanup and getUpdate on worker threads, then reads the updateFailed,
' updateAvailable, updateStatus and updateFailureReason fields to set Button19 and Label46. On
' load the form adds its own button to Form1's toolstrip, copies Form1's opacity into the
' trackbar, and restores checkboxes from files and from Form1's labels.
Imports System.Threading
Imports System.Windows.Forms.TreeView
Imports System.Management
Imports System.Drawing.Drawing2D
Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs driverquery synchronously on the UI thread. The capture file is truncated first so
    ''' getDQdata's appends start from empty. The process is started with redirected output so the
    ''' OutputDataReceived handler fires. WaitForExit then blocks until driverquery ends, and only
    ''' then is the file read back. A failure before the read is reported through
    ''' ICEngine.errorHandler.
    ''' </summary>
    Sub queryDrivers()
        ' Clearing first means a failed run leaves the box empty rather than showing an earlier
        ' result.
        dqout.Text = Nothing
        ICEngine.log("[CoreSettings] [queryDrivers] Cleaning output...")
        Try
            ' Writing empty text with append False resets the capture file. getDQdata only ever
            ' appends, so without this a second run would show both runs' output.
            My.Computer.FileSystem.WriteAllText("C:\cgui\drvq.txt", "", False)
            ICEngine.log("[CoreSettings] [queryDrivers] Complete.")
            ICEngine.log("[CoreSettings] [queryDrivers] Moving on, preparing DriverQuery...")
            dqp.StartInfo.FileName = "driverquery.exe"
            ' UseShellExecute must be False for RedirectStandardOutput to be allowed;
            ' CreateNoWindow keeps a console window from appearing.
            dqp.StartInfo.UseShellExecute = False
            dqp.StartInfo.RedirectStandardOutput = True
            dqp.StartInfo.CreateNoWindow = True
            ICEngine.log("[CoreSettings] [queryDrivers] Done. Starting now...")
            ICEngine.log("[CoreSettings] [queryDrivers] DriverQuery Loading...")
            ' The dock window is shown before the process starts and is identified by the
            ' driverquery Tag and processname.
            Dim f1autofrm As New F1AutomatedDockApp()
            f1autofrm.Tag = "driverquery"
            f1autofrm.processname = "driverquery"
            f1autofrm.Show()
            ' A Boolean assigned Nothing starts as False, so errload becomes True only when
            ' BeginOutputReadLine throws.
            Dim errload As Boolean = Nothing
            dqp.Start()
            Try
                ' Starts asynchronous reading of standard output; each line then arrives on a
                ' thread-pool thread through getDQdata.
                dqp.BeginOutputReadLine()
            Catch load As Exception
                errload = True
                ICEngine.errorHandler("CoreSettings DriverQuery Module", "An error occurred trying to start the driver query module: " & load.Message & Environment.NewLine & "Please try restarting CoreSettings and try again.")
            End Try
            ' Returning here skips the wait and the read-back, so dqout stays empty after the
            ' error dialog.
            If errload = True Then
                Exit Sub
            End If
            ICEngine.log("[CoreSettings] [queryDrivers] Waiting for DriverQuery to finish.")
            ' Parameterless WaitForExit also waits for redirected asynchronous output to reach end
            ' of stream, so the lines have been handed to getDQdata before the file is read.
            dqp.WaitForExit()
            ICEngine.log("[CoreSettings] [queryDrivers] Attempting to read output now...")
            Try
                ' This is the same file that getDQdata writes, since Windows paths ignore case.
                ' Each captured line was written with a leading newline, so the text starts with
                ' an empty line.
                dqout.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\drvq.txt")
                ICEngine.log("[CoreSettings] [queryDrivers] Complete.")
            Catch eread As Exception
                ICEngine.log("[CoreSettings] [queryDrivers] Error reading output..." & eread.Message)
            End Try
            ICEngine.log("[CoreSettings] [queryDrivers] End of queryDrivers.")
            Try
                ' Errors from cancelling the read are swallowed, because the process has already
                ' exited at this point.
                dqp.CancelOutputRead()
            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' This outer catch covers failures in resetting the file, starting the process or
            ' showing the dock window.
            ICEngine.log("[CoreSettings] [queryDrivers] Failed: " & ex.Message)
            ICEngine.errorHandler("CoreSettings DriverQuery Module", "An error occurred trying to start the driver query module: " & ex.Message & Environment.NewLine & "Please try restarting CoreSettings and try again.")
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread for each output line, so it writes to the file instead of
    ''' touching dqout. Data is Nothing at end of stream. In VB, comparing a String with = Nothing
    ''' is also True for an empty string, so blank lines from driverquery are dropped as well.
    ''' </summary>
    Sub getDQdata(sender As Object, e As DataReceivedEventArgs) Handles dqp.OutputDataReceived
        If e.Data = Nothing Then
            Exit Sub
        End If
        Try
            ' Each line gets a newline in front and is appended. For example, lines "A" and "B"
            ' give the file a newline, A, a newline, B.
            My.Computer.FileSystem.WriteAllText("C:\cgui\drvq.txt", Environment.NewLine & e.Data, True)
        Catch eout As Exception
            ICEngine.log("[CoreSettings] [queryDrivers] Error writing output..." & eout.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one line with a leading newline to dqout; as it touches a control, it must run on
    ''' the UI thread.
    ''' </summary>
    Sub updDQPbox(data As String)
        dqout.AppendText(Environment.NewLine & data)
    End Sub

    Private Sub Button61_Click(sender As System.Object, e As System.EventArgs) Handles Button61.Click
        switchSetTab("Updates")
    End Sub
    Private Sub Button63_Click(sender As System.Object, e As System.EventArgs) Handles Button63.Click
        Me.Close()
    End Sub
    Private Sub Button62_Click(sender As System.Object, e As System.EventArgs) Handles Button62.Click
        ICEngine.getHelp("CoreSettings")
    End Sub
    Private Sub Button64_Click(sender As System.Object, e As System.EventArgs) Handles Button64.Click
        ICEngine.startProc("c:\Windows\System32\verifiergui.exe", Nothing)
    End Sub
    Private Sub Button65_Click(sender As System.Object, e As System.EventArgs) Handles Button65.Click
        ICEngine.startProc("c:\Windows\System32\DevicePairingWizard.exe", Nothing)
    End Sub
    Private Sub Button66_Click(sender As System.Object, e As System.EventArgs) Handles Button66.Click
        ' cmd /k keeps the console open after the tool prints, so its output stays readable.
        ICEngine.startProc("cmd", "/k c:\Windows\System32\nvidia-smi.exe")
    End Sub
    Private Sub Button67_Click(sender As System.Object, e As System.EventArgs) Handles Button67.Click
        ICEngine.startProc("C:\Program Files\NVIDIA Corporation\NVIDIA GeForce Experience\NVIDIA GeForce Experience.exe", Nothing)
    End Sub
    Private Sub Button68_Click(sender As System.Object, e As System.EventArgs) Handles Button68.Click
        ICEngine.startProc("C:\Program Files\WindowsApps\NVIDIACorp.NVIDIAControlPanel_8.1.961.0_x64__56jybvy8sckqj\nvcplui.exe", Nothing)
    End Sub
    Private Sub Button69_Click(sender As System.Object, e As System.EventArgs) Handles Button69.Click
        ' A checked RadioButton1 turns hibernation on through powercfg; any other state turns it
        ' off.
        If RadioButton1.Checked = True Then
            ICEngine.startProc("powercfg", "-h on")
        Else
            ICEngine.startProc("powercfg", "-h off")
        End If
    End Sub
    Private Sub Button21_Click_1(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        switchSetTab("Power")
    End Sub
    Private Sub Button70_Click(sender As System.Object, e As System.EventArgs) Handles Button70.Click
        ICEngine.startProc("c:\Windows\System32\DisplaySwitch.exe", "")
    End Sub
    Private Sub Button71_Click(sender As System.Object, e As System.EventArgs) Handles Button71.Click
        ICEngine.startProc("c:\Windows\System32\colorcpl.exe", "")
    End Sub
    Private Sub Button72_Click(sender As System.Object, e As System.EventArgs) Handles Button72.Click
        switchSetTab("Main Menu")
    End Sub
    Private Sub Button73_Click(sender As System.Object, e As System.EventArgs) Handles Button73.Click
        switchSetTab("Main Menu 2")
    End Sub
    Private Sub Button83_Click(sender As System.Object, e As System.EventArgs) Handles Button83.Click
        switchSetTab("Main Menu")
    End Sub
    Private Sub Button82_Click(sender As System.Object, e As System.EventArgs) Handles Button82.Click
        switchSetTab("Main Menu List View")
    End Sub
    Private Sub Button81_Click(sender As System.Object, e As System.EventArgs) Handles Button81.Click
        seccent.Show()
    End Sub
    Private Sub TabMainMenu_Click(sender As Object, e As System.EventArgs)
    End Sub
    Private Sub Button74_Click(sender As System.Object, e As System.EventArgs) Handles Button74.Click
        ' KnownIssues opens only when Form1 is in developer mode; otherwise the click does
        ' nothing.
        If Form1.isdevmode = True Then
            KnownIssues.Show()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Button80_Click(sender As System.Object, e As System.EventArgs) Handles Button80.Click
        Try
            ICEngine.startProc("control", "userPasswords2")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button79_Click(sender As System.Object, e As System.EventArgs) Handles Button79.Click
        Dim servermgr As New ServerManager
        ' The page is selected before Show so the window opens directly on TabPage3.
        servermgr.TabControl1.SelectedTab = servermgr.TabPage3
        servermgr.Show()
    End Sub

    Private Sub Button78_Click(sender As System.Object, e As System.EventArgs) Handles Button78.Click
        Try
            ' cmd /c runs tpmtool with its output redirected into a text file. Because of &&, the
            ' file is opened only if tpmtool succeeded, and opening the .txt relies on the file
            ' association.
            ICEngine.startProc("cmd", "/c tpmtool getdeviceinformation > c:\cgui\tpminfo.txt && c:\cgui\tpminfo.txt")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Hiding this button keeps a second check from starting while one runs. doAsyncGetUpdate shows
    ''' it again only when an update is available.
    ''' </summary>
    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        ProgressBar1.Visible = True
        ProgressBar1.Value = 0
        Button86.Hide()
        doAsyncGetUpdate()
    End Sub
    ''' <summary>
    ''' As an Async Sub it returns to the caller at the first Await. It resumes on the UI thread
    ''' afterwards because the WinForms synchronisation context is captured, which is why the
    ''' control updates after the Await are allowed.
    ''' </summary>
    Async Sub doAsyncGetUpdate()
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.Value = 0
        ' The setUpdateStatus timer runs only while the two tasks are in flight and is stopped
        ' once both have finished.
        setUpdateStatus.Start()
        Dim tasks As New List(Of Task)
        ' updcleanup and getUpdate run concurrently on pool threads; nothing orders them against
        ' each other.
        tasks.Add(Task.Run(AddressOf updcleanup))
        ' The increments mark tasks being queued, not finished. The bar goes 0, 10, 60 at once and
        ' reaches 100 only after WhenAll.
        ProgressBar1.Increment(10)
        tasks.Add(Task.Run(AddressOf getUpdate))
        ProgressBar1.Increment(50)
        Await Task.WhenAll(tasks)
        ProgressBar1.Increment(40)
        setUpdateStatus.Stop()
        ' Failure is checked first, so updateAvailable is ignored whenever updateFailed is True.
        Select Case updateFailed
            Case Is = True
                Label46.Text = "Failed to check for updates." & Environment.NewLine & Environment.NewLine & updateFailureReason
                ProgressBar1.Visible = False
                Button19.Enabled = True
                Button19.Text = "Check for Updates"
            Case Else
                Select Case updateAvailable
                    Case Is = False
                        ProgressBar1.Visible = False
                        Button19.Enabled = True
                        Button19.Text = "Check for Updates"
                        Label46.Text = updateStatus
                    Case Is = True
                        ' Only the caption of Button19 changes here; its own click handler decides
                        ' what Install Update does.
                        Button19.Text = "Install Update"
                        Button19.Enabled = True
                        ProgressBar1.Visible = False
                        Label46.Text = updateStatus
                        Button86.Visible = True
                End Select
        End Select
        ' The variable dump is written only while a debugger is attached.
        Select Case Debugger.IsAttached
            Case Is = True
                Debug.WriteLine("Variables: " & Environment.NewLine & "Update Available: " & updateAvailable.ToString & Environment.NewLine & "Update Status: " & updateStatus.ToString & Environment.NewLine & "Update Failed: " & updateFailed.ToString & Environment.NewLine & "Update Failure Reason: " & updateFailureReason.ToString)
        End Select
    End Sub

    Private Sub Button87_Click(sender As System.Object, e As System.EventArgs) Handles Button87.Click
        Dim sapmgr As New sapmgr
        sapmgr.Show()
    End Sub

    ''' <summary>
    ''' Every theme sets all four toolstrips alike. The image themes set ForeColor and
    ''' BackgroundImage but leave BackColor, so switching from a colour theme keeps that BackColor
    ''' behind the image. Custom changes nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.Text
            Case Is = "Default"
                ToolStrip1.ForeColor = Color.White
                ToolStrip2.ForeColor = Color.White
                ToolStrip3.ForeColor = Color.White
                ToolStrip4.ForeColor = Color.White
                ToolStrip1.BackgroundImage = My.Resources.PrivTB
                ToolStrip2.BackgroundImage = My.Resources.PrivTB
                ToolStrip3.BackgroundImage = My.Resources.PrivTB
                ToolStrip4.BackgroundImage = My.Resources.PrivTB
            Case Is = "Windows Classic"
                ToolStrip1.BackgroundImage = Nothing
                ToolStrip2.BackgroundImage = Nothing
                ToolStrip3.BackgroundImage = Nothing
                ToolStrip4.BackgroundImage = Nothing
                ' FromArgb(255, 192, 192, 192) is opaque grey, with equal red, green and blue.
                ToolStrip1.BackColor = Color.FromArgb(255, 192, 192, 192)
                ToolStrip2.BackColor = Color.FromArgb(255, 192, 192, 192)
                ToolStrip3.BackColor = Color.FromArgb(255, 192, 192, 192)
                ToolStrip4.BackColor = Color.FromArgb(255, 192, 192, 192)
                ToolStrip1.ForeColor = Color.Black
                ToolStrip2.ForeColor = Color.Black
                ToolStrip3.ForeColor = Color.Black
                ToolStrip4.ForeColor = Color.Black
            Case Is = "Debug Mode"
                ToolStrip1.ForeColor = Color.White
                ToolStrip2.ForeColor = Color.White
                ToolStrip3.ForeColor = Color.White
                ToolStrip4.ForeColor = Color.White
                ToolStrip1.BackgroundImage = My.Resources.cwTB1
                ToolStrip2.BackgroundImage = My.Resources.cwTB1
                ToolStrip3.BackgroundImage = My.Resources.cwTB1
                ToolStrip4.BackgroundImage = My.Resources.cwTB1
            Case Is = "Windows Server 2012"
                ToolStrip1.BackgroundImage = Nothing
                ToolStrip2.BackgroundImage = Nothing
                ToolStrip3.BackgroundImage = Nothing
                ToolStrip4.BackgroundImage = Nothing
                ToolStrip1.BackColor = Color.FromArgb(255, 102, 203, 234)
                ToolStrip2.BackColor = Color.FromArgb(255, 102, 203, 234)
                ToolStrip3.BackColor = Color.FromArgb(255, 102, 203, 234)
                ToolStrip4.BackColor = Color.FromArgb(255, 102, 203, 234)
                ToolStrip1.ForeColor = Color.Black
                ToolStrip2.ForeColor = Color.Black
                ToolStrip3.ForeColor = Color.Black
                ToolStrip4.ForeColor = Color.Black
            Case Is = "Windows Server 2016"
                ToolStrip1.BackgroundImage = Nothing
                ToolStrip2.BackgroundImage = Nothing
                ToolStrip3.BackgroundImage = Nothing
                ToolStrip4.BackgroundImage = Nothing
                ToolStrip1.BackColor = Color.FromArgb(255, 13, 18, 21)
                ToolStrip2.BackColor = Color.FromArgb(255, 13, 18, 21)
                ToolStrip3.BackColor = Color.FromArgb(255, 13, 18, 21)
                ToolStrip4.BackColor = Color.FromArgb(255, 13, 18, 21)
                ToolStrip1.ForeColor = Color.White
                ToolStrip2.ForeColor = Color.White
                ToolStrip3.ForeColor = Color.White
                ToolStrip4.ForeColor = Color.White
            Case Is = "Custom"

        End Select
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' A timedSuccessBox is used as an information box here: its progress bar is hidden, the
        ' text gets both scrollbars, and Timer1 is stopped right after Show, so whatever that
        ' timer drives does not run.
        Dim firewallInfoBox As New timedSuccessBox
        firewallInfoBox.ProgressBar1.Visible = False
        firewallInfoBox.Label1.Text = "Firewall Information for Updates"
        firewallInfoBox.TextBox1.Text = "To ensure updates can be downloaded and installed without problems, the following domains should be whitelisted on your local and external firewall:" & Environment.NewLine & "www.updates-primary.example (Primary Update Server)" & Environment.NewLine & "coregui.updates-primary.example" & Environment.NewLine & "cloud.mirror-two.example" & Environment.NewLine & "www.mirror-three.example" & Environment.NewLine & Environment.NewLine & "CoreGUI plans to add redundant updating support without use of a CDN, each of these locations will be used."
        firewallInfoBox.TextBox1.ScrollBars = ScrollBars.Both
        firewallInfoBox.Show()
        firewallInfoBox.Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Settings log line: goes to the system log.
    ''' </summary>
    Sub cs(ByVal text As String)
        ' Settings messages are handed straight to OngoingThing.Log; the getSpecs and Load
        ' failures are logged through here.
        OngoingThing.Log(text)
    End Sub

    ''' <summary>
    ''' Fills PCSpecs with this machine's specifications.
    ''' </summary>
    Sub getSpecs()
        ' Builds the text in a StringBuilder and assigns PCSpecs once at the end. The WMI queries
        ' run in order (computer system, operating system, processor, video) and add one line per
        ' returned instance, so a machine with two display adapters gets two adapter lines.
        Dim specs As New System.Text.StringBuilder
        specs.AppendLine("Computer name: " & Environment.MachineName)
        Try
            For Each item As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem").Get()
                specs.AppendLine("Manufacturer: " & Convert.ToString(item("Manufacturer")))
                specs.AppendLine("Model: " & Convert.ToString(item("Model")))
                ' TotalPhysicalMemory is in bytes and 1073741824 is 1024 cubed. So 17179869184
                ' bytes shows as 16 GB, rounded to two decimal places.
                specs.AppendLine("Memory: " & Math.Round(Convert.ToDouble(item("TotalPhysicalMemory")) / 1073741824, 2) & " GB")
            Next
            For Each item As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem").Get()
                specs.AppendLine("Operating system: " & Convert.ToString(item("Caption")) & " " & Convert.ToString(item("OSArchitecture")) & " (" & Convert.ToString(item("Version")) & ")")
            Next
            For Each item As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get()
                specs.AppendLine("Processor: " & Convert.ToString(item("Name")) & " (" & Convert.ToString(item("NumberOfCores")) & " cores, " & Convert.ToString(item("NumberOfLogicalProcessors")) & " threads)")
            Next
            For Each item As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_VideoController").Get()
                specs.AppendLine("Display adapter: " & Convert.ToString(item("Name")))
            Next
        Catch ex As Exception
            ' Any WMI error discards everything gathered so far, including the WMI lines already
            ' added, and rebuilds the text from Environment and My.Computer.Info.
            cs("[CoreSettings] Unable to read specifications through WMI: " + ex.Message)
            specs.Clear()
            specs.AppendLine("Computer name: " & Environment.MachineName)
            specs.AppendLine("Operating system: " & Environment.OSVersion.VersionString & If(Environment.Is64BitOperatingSystem, " 64-bit", " 32-bit"))
            specs.AppendLine("Processors: " & Environment.ProcessorCount)
            ' If OSFullName fails, the memory line is skipped too, but the lines already appended
            ' stay.
            Try
                specs.AppendLine("OS name: " & My.Computer.Info.OSFullName)
                specs.AppendLine("Memory: " & Math.Round(My.Computer.Info.TotalPhysicalMemory / 1073741824, 2) & " GB")
            Catch ex2 As Exception
            End Try
        End Try
        PCSpecs.Text = specs.ToString
    End Sub

    ''' <summary>
    ''' Puts the screen's button on the dock (FormClosing takes it off again), applies the chosen
    ''' opacity and fills the pages from the current state.
    ''' </summary>
    Private Sub CoreSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' alas is a form-level item. Adding it to Form1.ToolStrip2 puts the screen's button on the
        ' dock, and a failure only logs, so the form still loads.
        Try
            With alas
                .Text = "Settings"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "CoreSettings"
                .Image = My.Resources.Resources.gear24
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            ' alas_click takes no parameters; VB's relaxed delegate conversion lets it handle
            ' Click anyway.
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch ex As Exception
            cs("[CoreSettings] Unable to add the dock button: " + ex.Message)
        End Try
        Me.Opacity = Form1.appopacit
        ' appopacit is a fraction from 0 to 1, so the trackbar runs in tenths of a percent. For
        ' example, 0.85 gives 850, and opacstat shows 85%.
        TrackBar1.Value = Form1.appopacit * 1000
        opacstat.Text = TrackBar1.Value / 10 & "%"
        ' Main Menu goes through switchSetTab; any other page keeps the choice Form1 made.
        If TabControl1.SelectedTab Is TabMainMenu Then
            switchSetTab("Main Menu")
        Else
            ' Form1 chose the page before Show (Connectivity, Display); the title follows it.
            Button13.Text = TabControl1.SelectedTab.Text
            alas.Text = TabControl1.SelectedTab.Text
            ' The display page's handler is called directly so curres and disapt are filled when
            ' that page was chosen before Show.
            If TabControl1.SelectedTab Is TabDisplay Then TabDisplay_Enter(TabDisplay, EventArgs.Empty)
        End If
        produinfo.Text = Form1.appname & " v" & Form1.appver
        Label14.Text = My.Computer.Name
        Try
            PCSpecs.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\programs\coresettings\specs.inf")
        Catch ex As Exception
            ' Nothing cached yet: PCSpecs keeps its "Push Get Specs" prompt.
        End Try
        ' Setting Checked runs each box's handler, which applies the same state again.
        CheckBox1.Checked = CheckForFile("C:\cgui\inf\F1-aot.inf")
        Try
            ' This is an exact string match: any other content, including a trailing newline,
            ' leaves CheckBox2 unchecked.
            CheckBox2.Checked = My.Computer.FileSystem.ReadAllText("c:\cgui\programs\AutomaticUpdates\policy.cgui") = "DisableChecker=true"
        Catch ex As Exception
            ' No policy written yet: the update checker is on.
        End Try
        ' Available is the label's own setting; Visible also reads False while the dock is hidden.
        CheckBox7.Checked = Form1.crtm.Available
        CheckBox8.Checked = Form1.curnet.Available
        CheckBox9.Checked = Form1.curscrnres.Available
    End Sub

    ''' <summary>
    ''' Dock button: brings the screen forward, or minimises it when it is already showing.
    ''' </summary>
    Public Sub alas_click()
        ' The screen is raised and shown, then its state toggles. Minimised restores to Normal,
        ' and any other state minimises, so a click on a maximised screen minimises it.
        Me.BringToFront()
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub TabDisplay_Enter(sender As Object, e As EventArgs) Handles TabDisplay.Enter
        ' My.Computer.Screen is the primary screen, so curres shows only its size, for example
        ' 1920x1080.
        curres.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        Dim adapters As New System.Text.StringBuilder
        Try
            ' One line per adapter. Unlike getSpecs, an error keeps the adapters already gathered
            ' and adds the error message after them.
            For Each item As ManagementBaseObject In New ManagementObjectSearcher("SELECT * FROM Win32_VideoController").Get()
                adapters.AppendLine(Convert.ToString(item("Name")) & " (driver " & Convert.ToString(item("DriverVersion")) & ")")
            Next
        Catch ex As Exception
            adapters.AppendLine("Unable to read the display adapters: " + ex.Message)
        End Try
        disapt.Text = adapters.ToString
    End Sub

End Class
