' Wires the main window's indicator buttons and menu items to their handlers. Two timers drive the
' live state: one reads the power status, caches it in batsync, and draws the battery icon and
' text that batpan mirrors, and another stops and raises a modal violation dialog once C:\cgui is
' gone. Hover handlers show a panel on MouseEnter and hide it on MouseLeave for the battery,
' antivirus and resolution indicators. Most menu items open another form, often a new instance per
' click, or start a system tool through startProc or Process.Start. Shared fields such as
' showAppsOnTaskbar, curav, batstat and batIsCharging link these handlers to the rest of the form.
Imports System.IO
Imports System.IO.Compression
Imports System.Management
Imports Microsoft.Win32
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '' Class data goes here

#Region "Old Form Data"

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        '' This detects wine.

        Dim wineChecksPassed As Integer = DetermineIfWineResults() '' Host new function to detect wine.
        ' Only four or five passing checks count as Wine; with 3 of 5 the message says the system
        ' is not running Wine.
        If wineChecksPassed > 3 Then
            MsgBox("CoreGUI determined that this system IS running Wine. " & wineChecksPassed & "/5 results passed.", vbOKOnly)
        Else
            MsgBox("CoreGUI determined that this system is NOT running Wine. " & wineChecksPassed & "/5 results passed.", vbOKOnly)
        End If


    End Sub

    ''' <summary>
    ''' The empty Then branch means nothing happens while the directory exists. The timer is stopped
    ''' before ShowDialog because timer ticks still arrive while the modal dialog pumps messages,
    ''' and a later tick would otherwise try to show the dialog again.
    ''' </summary>
    Private Sub CGUISYSPROTSVC_Tick(sender As Object, e As EventArgs) Handles CGUISYSPROTSVC.Tick


        If (My.Computer.FileSystem.DirectoryExists("C:\cgui")) Then

        Else '' Something has played with the file system even as an admin. Abort everything.
            CGUISYSPROTSVC.Stop()
            sysprotviolation.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Both prompts are passed to lowDLL exactly as typed, with no checks, along with True.
    ''' </summary>
    Private Sub ModularityTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModularityTestToolStripMenuItem.Click
        Dim dllPath As String = InputBox("Enter DLL location")
        Dim applicationName As String = InputBox("Enter application name")
        lowDLL(dllPath, applicationName, True)
    End Sub
#End Region
    ''' <summary>
    ''' Handles both the toolbar button and the menu item. A new CoreSettings is made on each click,
    ''' and its tab is chosen before Show so it opens on the connectivity page.
    ''' </summary>
    Private Sub curnet_Click_1(sender As Object, e As EventArgs) Handles curnet.Click, NetworkSettingsToolStripMenuItem.Click
        With New CoreSettings
            .TabControl1.SelectedTab = .TabConnectivity2
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Toggles the panel. Because MouseEnter already shows it, a click while hovering usually hides
    ''' it.
    ''' </summary>
    Private Sub curscrnres_Click_1(sender As Object, e As EventArgs) Handles curscrnres.Click
        If deskres.Visible = True Then
            deskres.Hide()
        Else
            deskres.Show()
        End If
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' Only Yes acts, and the No and Cancel branches are left empty.
        Dim confirm As MsgBoxResult = MsgBox("Are you sure you want to enable this?" & Environment.NewLine &
                                                "All processes detected as 'User Processes' in CoreGUI Task Manager will be added to the dock. This can cause crashes if 100+ are identified. Be careful and check in CoreGUI Task Manager first!", vbYesNoCancel, "Warning!")
        If confirm = MsgBoxResult.Yes Then
            Log("Attempting to start application monitor....")
            ' The flag is set before ForceUpdateProcs so that refresh already sees that apps
            ' should go on the dock.
            showAppsOnTaskbar = True
            ForceUpdateProcs()
            ' Disposing the button removes it, so the monitor cannot be switched on a second time
            ' from here.
            ToolStripButton4.Dispose()
        ElseIf confirm = MsgBoxResult.No Then
        Else
        End If
    End Sub

    Private Sub applauncher_DropDownOpened(sender As Object, e As EventArgs) Handles applauncher.DropDownOpened
        ' The text turns black while the drop-down is open and back to white when it closes.
        applauncher.ForeColor = Drawing.Color.Black
    End Sub

    Private Sub applauncher_DropDownClosed(sender As Object, e As EventArgs) Handles applauncher.DropDownClosed
        applauncher.ForeColor = Drawing.Color.White

    End Sub

    ''' <summary>
    ''' The power status is read on the first tick and kept in batsync, so later ticks reuse the
    ''' same object. If that first read throws, the timer stops for good and the reason is logged.
    ''' </summary>
    Private Sub batman_Tick(sender As Object, e As EventArgs) Handles batman.Tick
        If batsync Is Nothing Then
            Try
                batsync = SystemInformation.PowerStatus
            Catch ex As Exception
                batman.Stop()
                Log("[F1] [batman] No power status on this platform: " & ex.Message)
                Return
            End Try
        End If
        ' BatteryLifePercent is a fraction, so multiplying by 100 gives a percentage. For example,
        ' 0.57 becomes 57, which is not 100, not below 20, not below 40, but below 60, so the half
        ' icon is used.
        batstat = (batsync.BatteryLifePercent * 100)
        ' 100 is full, below 20 red, 20 to 39 orange, 40 to 59 half, 60 to 99 the 70 icon.
        If batstat = 100 Then
            batmon.Image = My.Resources.batfull
        ElseIf batstat < 20 Then
            batmon.Image = My.Resources.batred
        ElseIf batstat < 40 Then
            batmon.Image = My.Resources.batorange
        ElseIf batstat < 60 Then
            batmon.Image = My.Resources.bathalf
        ElseIf batstat < 100 Then
            batmon.Image = My.Resources.bat70
        End If

        ' Mains power is treated as charging whatever the charge level, and only the percentage is
        ' shown in that case.
        If batsync.PowerLineStatus = PowerLineStatus.Online Then
            batIsCharging = True
            batmon.Text = "Battery: Charging, " & batstat & "%"
        Else
            batIsCharging = False
            ' BatteryLifeRemaining is shown as a raw count of seconds, with no conversion to
            ' minutes or hours.
            Dim batleft As Double = batsync.BatteryLifeRemaining
            batmon.Text = "Battery: " & batstat & "%" & Environment.NewLine & batleft & "s left"
            '' https://msdn.microsoft.com/en-us/library/system.windows.forms.powerstatus_properties(v=vs.110).aspx
        End If

        ' Mirrors the tooltip text and icon into the hover panel. For example, "Battery: Charging,
        ' 80%" becomes "Charging, 80%". Errors here are swallowed so that a panel problem cannot
        ' stop the timer.
        Try
            Dim batdesc As String = batmon.Text
            batdesc = batdesc.Replace("Battery: ", Nothing)
            batpan.Label1.Text = batdesc
            batpan.PictureBox1.Image = batmon.Image
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The panel shows only while the pointer is over the indicator, and the avpan and deskres
    ''' handlers below follow the same pair.
    ''' </summary>
    Private Sub batmon_MouseEnter(sender As Object, e As EventArgs) Handles batmon.MouseEnter
        batpan.Show()
    End Sub

    Private Sub batmon_MouseLeave(sender As Object, e As EventArgs) Handles batmon.MouseLeave
        batpan.Hide()
    End Sub

    Private Sub avmondock_MouseEnter(sender As Object, e As EventArgs) Handles avmondock.MouseEnter
        avpan.Show()
    End Sub

    Private Sub avmondock_MouseLeave(sender As Object, e As EventArgs) Handles avmondock.MouseLeave
        avpan.Hide()
    End Sub

    Private Sub curscrnres_MouseEnter(sender As Object, e As EventArgs) Handles curscrnres.MouseEnter
        deskres.Show()
    End Sub

    Private Sub curscrnres_MouseLeave(sender As Object, e As EventArgs) Handles curscrnres.MouseLeave
        deskres.Hide()
    End Sub


    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
        Dim window As New dockwatch
        window.Show()
    End Sub

    ''' <summary>
    ''' A double-click opens a new CoreSettings on the display tab, while a single click only
    ''' toggles the resolution panel.
    ''' </summary>
    Private Sub curscrnres_DoubleClick(sender As Object, e As EventArgs) Handles curscrnres.DoubleClick


        With New CoreSettings
            .TabControl1.SelectedTab = .TabDisplay
            .Show()
        End With

    End Sub

    Private Sub SystemLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SystemLogToolStripMenuItem.Click
        OngoingThing.Show()
    End Sub

    '' Parse MD5
    Private Sub ToolStripMenuItem29_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        Dim window As New MD5_This
        window.Show()
    End Sub


    ''' <summary>
    ''' These items pass a console or control-panel name with empty arguments to startProc, so each
    ''' tool opens with its default view.
    ''' </summary>
    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click
        startProc("certmgr.msc", "")
    End Sub

    Private Sub ToolStripMenuItem33_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click
        startProc("compmgmt.msc", "")
    End Sub

    Private Sub ToolStripMenuItem35_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click
        startProc("devmgmt.msc", "")
    End Sub

    Private Sub ToolStripMenuItem32_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click
        startProc("diskmgmt.msc", "")
    End Sub

    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click
        startProc("diskpart", "")
    End Sub

    ''' <summary>
    ''' Handles two menu items, so both open the event viewer.
    ''' </summary>
    Private Sub ToolStripMenuItem34_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem34.Click, ToolStripMenuItem1.Click
        startProc("eventvwr", "")
    End Sub
    Private Sub crtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crtm.Click
        startProc("timedate.cpl", "")
    End Sub

    Private Sub debugwarningnotif_Click(sender As Object, e As EventArgs) Handles debugwarningnotif.Click
        ' Reuses the successbox form as a plain notice, with its label overwritten by the warning
        ' text.
        With New successbox
            .Label2.Text = "Warning: Debugging mode is enabled."
            .Show()
            .BringToFront()
        End With
    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        '' Server Configuration Tool
        Try
            ' /k keeps the console open after sconfig exits. If cmd cannot start, the error is
            ' ignored.
            Process.Start("cmd", "/k sconfig")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Four menu items share this handler, and each click makes a new task manager window, so
    ''' several can be open at once.
    ''' </summary>
    Private Sub CoreGUITaskManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreGUITaskManagerToolStripMenuItem.Click, TaskManagerToolStripMenuItem.Click, TasklistzToolStripMenuItem.Click, TaskzchooseactToolStripMenuItem.Click
        Dim taskMgr As New tasklistz
        taskMgr.Show() ' Tasklistz
    End Sub

    Private Sub WindowsTaskManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsTaskManagerToolStripMenuItem.Click
        Try
            Process.Start("taskmgr")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs)
        dedupmenu.Show()
    End Sub

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        Dim svrmgr As New ServerManager
        svrmgr.Show()
    End Sub

    Private Sub StartWRSAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartWRSAToolStripMenuItem.Click
        ' The file check comes first, so a missing install gives a 20-second-style notification
        ' (last argument 20) instead of an exception. A start failure after the check goes to
        ' errorHandler.
        If CheckForFile("C:\Program Files (x86)\Webroot\WRSA.exe") = True Then
            Try
                Process.Start("C:\Program Files (x86)\Webroot\WRSA.exe")
                showNotifcation(My.Resources.wrsaico, "WRSA", "WRSA started", True, 5)
            Catch ex As Exception
                errorHandler("WRSA Module", "WebRoot SecureAnywhere could not start. The specific error is: " & ex.Message)
            End Try
        Else
            showNotifcation(My.Resources.noentry, "WRSA", "WRSA was not found or could not be started.", True, 20)
        End If
    End Sub

    Private Sub WRSAPollToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WRSAPollToolStripMenuItem.Click
        If CheckForFile("C:\Program Files (x86)\Webroot\WRSA.exe") = True Then
            Try
                ' Same flow as StartWRSA, but passes /poll and says so in the notification.
                Process.Start("C:\Program Files (x86)\Webroot\WRSA.exe", "/poll")
                showNotifcation(My.Resources.wrsaico, "WRSA", "WRSA started (/poll)", True, 5)
            Catch ex As Exception
                errorHandler("WRSA Module", "WebRoot SecureAnywhere could not start. The specific error is: " & ex.Message)
            End Try
        Else
            showNotifcation(My.Resources.noentry, "WRSA", "WRSA was not found or could not be started.", True, 20)
        End If
    End Sub
    Private Sub avmondock_Click(sender As Object, e As EventArgs) Handles avmondock.Click
        ' When the current antivirus is recorded as "wrsa", the WRSA context menu opens at the
        ' pointer. Any other value opens the security centre window instead.
        If curav = "wrsa" Then
            ContextMenuStrip2.Show(Cursor.Position)
        Else
            Dim window As New seccent
            window.Show()
        End If
    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs)
        startProc("c:\cgui\cguiupd.exe", "")
    End Sub

    Private Sub AVMonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AVMonToolStripMenuItem.Click
        ' The menu item and AVDetector below make the same Avmon("detect") call.
        Avmon("detect")
    End Sub

    Private Sub ToolStripMenuItem23_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        RolesAndFeatures.Show()
    End Sub

    Private Sub AVDetectorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AVDetectorToolStripMenuItem.Click
        Avmon("detect")
    End Sub

    Private Sub ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click
        dedupmenu.Show()
    End Sub
    ''' <summary>
    ''' Opens the shared CoreSettingsV4 instance rather than a new one.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        CoreSettingsV4.Show()
    End Sub
    Private Sub AVToolkitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AVToolkitToolStripMenuItem.Click
        Dim window As New seccent
        window.Show()
    End Sub

    Private Sub hpiloconsMenuItem_Click(sender As Object, e As EventArgs) Handles hpiloconsMenuItem.Click
        Try
            ' Tag chooses the install path. Only a Tag of 1 picks the older Hewlett-Packard
            ' folder, and 0, any other value or an unset Tag starts the Hewlett Packard Enterprise
            ' path.
            Select Case hpiloconsMenuItem.Tag
                Case Is = 0
                    Process.Start("C:\Program Files (x86)\Hewlett Packard Enterprise\HPE iLO Integrated Remote Console\HPLOCONS.exe")
                Case Is = 1
                    Process.Start("C:\Program Files (x86)\Hewlett-Packard\HP iLO Integrated Remote Console\HPLOCONS.exe")
                Case Else
                    Process.Start("C:\Program Files (x86)\Hewlett Packard Enterprise\HPE iLO Integrated Remote Console\HPLOCONS.exe")
            End Select
        Catch ex As Exception
            errorHandler("HP iLO Remote Console Launcher", "Unable to start HPE iLO RMC: " & ex.Message)
        End Try

    End Sub

    Private Sub ToolStripMenuItem27_Click(sender As Object, e As EventArgs)
        Try
            Process.Start("chrome")
        Catch ex As Exception
            errorHandler("Chrome Launcher", "Unable to start Google Chrome. Perhaps it's not added to the environment's PATH variable. " & Environment.NewLine & ex.Message)
        End Try

    End Sub

    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click
        ' /k keeps the console open so the flush result stays readable. The next item does the
        ' same for plain ipconfig.
        startProc("cmd", "/k ipconfig /flushdns")
    End Sub

    Private Sub ToolStripMenuItem39_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem39.Click
        startProc("cmd", "/k ipconfig")
    End Sub

    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs)
        Dim window As New KnownIssues
        window.Show()
    End Sub

    Private Sub ToolStripMenuItem40_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click
        Dim window As New notespad
        window.Show()
    End Sub


    ''' <summary>
    ''' Launch failures of the remote desktop client are silently ignored, as with the system32
    ''' tools below.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        Try
            Process.Start("mstsc")
        Catch ex As Exception

        End Try

    End Sub

    '' Display
    Private Sub ToolStripMenuItem49_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem49.Click
        Try
            ' These tools are started by full system32 path, and any launch error is swallowed
            ' without a message.
            Process.Start("c:\windows\system32\DXCpl.exe")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripMenuItem52_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem52.Click
        Try
            Process.Start("c:\windows\system32\dxdiag.exe")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem51_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem51.Click
        Try
            Process.Start("c:\windows\system32\iscsicpl.exe")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem53_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem53.Click
        Try
            Process.Start("c:\windows\system32\lusrmgr.msc")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes Nothing as the arguments, so Explorer opens its default view.
    ''' </summary>
    Private Sub WindowsFileExplorerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsFileExplorerToolStripMenuItem.Click
        startProc("explorer", Nothing)

    End Sub

    ''' <summary>
    ''' Four menu items share this handler, and like Fmgrv3 below, each opens a new fmgrv2 window.
    ''' </summary>
    Private Sub CoreGUIFileExplorerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreGUIFileExplorerToolStripMenuItem.Click, FileExplorerToolStripMenuItem.Click, FmgrToolStripMenuItem.Click, ToolStripMenuItem4.Click
        Dim fileMgr As New fmgrv2
        fileMgr.Show()
    End Sub

    Private Sub Fmgrv3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Fmgrv3ToolStripMenuItem.Click
        Dim window As New fmgrv2
        window.Show()
    End Sub

    Private Sub ToolStripMenuItem55_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem55.Click
        f1health.Show()
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' These debug tools open only while a debugger is attached, and the click does nothing
    ''' otherwise.
    ''' </summary>
    Private Sub ToolStripMenuItem56_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem56.Click
        If Debugger.IsAttached Then
            testcent.Show()
        End If
    End Sub

    Private Sub CoreGUIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreGUIToolStripMenuItem.Click
        If Debugger.IsAttached Then
            dbgcp.Show()
        End If
    End Sub

    ''' <summary>
    ''' Builds a borderless black form at the top-left corner, sized to the screen, for example 1920
    ''' by 1080, which blanks the display for about a second.
    ''' </summary>
    Private Sub ToolStripMenuItem57_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem57.Click
        '' DO SCREENCOVER
        Dim cover As New Form
        With cover
            .FormBorderStyle = Windows.Forms.FormBorderStyle.None
            .StartPosition = FormStartPosition.Manual
            .Location = New Point(0, 0)
            .BackColor = Color.Black
            .Size = New Size(GetScreenWidth(), GetScreenHeight())
        End With
        cover.Show()
        ' Refresh forces the form to paint now, because Sleep blocks the UI thread and without
        ' this the cover could stay undrawn for the whole second.
        cover.Refresh()
        System.Threading.Thread.Sleep(1000)
        ' Closing and then disposing frees the temporary form, since nothing else holds it.
        cover.Close()
        cover.Dispose()

    End Sub

    Private Sub CoreGUIUserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoreGUIUserToolStripMenuItem.Click
        mucp.Show()
    End Sub

    Private Sub ToolStrip3_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    Private Sub ToolStripMenuItem58_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem58.Click
        Dim window As New opmv2
        window.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form's dispose still runs even if disposing the
        ' component list throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
