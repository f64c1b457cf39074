' Detects installed antivirus products by checking known executable paths and lists the ones it
' finds in ComboBox1. Choosing an entry runs selectAV, which sets the process name to watch and
' the program paths and arguments for that product's interface and updates, then restarts the
' avmon timer. Each tick of that timer checks the process and updates Label2. Buttons launch the
' update or interface program, start a scan, rerun detection or close the form. On load the form
' fixes its size and adds a button to Form1.ToolStrip2 that minimizes or restores it, and closing
' removes that button.
Imports System.Management
Public Class seccent
    Dim scanpath As String = ""
    ''' <summary>
    ''' The guipath and updpath fields and their argument fields are filled by selectAV and read by
    ''' the launch buttons. A case that does not assign one of them keeps the value left by the
    ''' previously selected product.
    ''' </summary>
    Dim guipath As String = ""
    Dim guipathargs As String = ""
    Dim updpath As String = ""
    Dim updpathargs As String = ""

    ''' <summary>
    ''' Process name polled by the timer, set only in selectAV.
    ''' </summary>
    Dim avmonproc = ""
    ''' <summary>
    ''' Display name of the selected product; Label2's status text starts with it and Button3_Click
    ''' picks the scan command by it.
    ''' </summary>
    Dim monav As String = ""
    ''' <summary>
    ''' Toolbar button on Form1.ToolStrip2 that stands for this form; one is created per form
    ''' instance.
    ''' </summary>
    Dim alas As New ToolStripButton
    ''' <summary>
    ''' Always brings the form forward and shows it, then flips the window state: a minimized form
    ''' is restored to Normal, any other state is minimized.
    ''' </summary>
    Sub alas_click()
        Me.BringToFront()
        Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub
    Private Sub ServerManager_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Removal errors are swallowed so they cannot interrupt the form closing.
        Try
            Form1.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Labels and tags the button with the form's caption; the click handler is attached here,
    ''' before the button is added to the shared toolbar.
    ''' </summary>
    Public Sub InitDockTab()
        Try
            With alas
                .Text = Me.Text
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = Me.Text
                .Image = My.Resources.avmongood
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub seccent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Minimum and maximum both equal the current size, so the user cannot resize the form, and
        ' with no maximize box it cannot be maximized.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        Me.MaximizeBox = False
        InitDockTab()
        init()

    End Sub

    Sub init()

        detectAV()
    End Sub

    Sub detectAV()
        ' Clearing first lets Button2 rerun detection without duplicate entries.
        ComboBox1.Items.Clear()
        log("[" & Me.Text & "] Beginning AV Detection...")
        ' Only file existence is tested here, not whether the product is running; both Webroot
        ' paths can match on one machine, giving two entries.
        Dim AVPaths As String() = New String() {
    "C:\Program Files\Windows Defender\MsMpEng.exe", 'Win Def
"C:\Program Files\Webroot\WRSA.exe", 'Webroot
"C:\Program Files (x86)\Webroot\WRSA.exe",
"C:\Program Files\Malwarebytes\Anti-Malware\MBAMService.exe", 'MBAM
"C:\Program Files\Avast Software\Avast\AvastSvc.exe" 'Avast
        }
        Dim AVName As String() = New String() {
                    "Microsoft Windows Defender",
                     "Webroot SecureAnywhere Antivirus",
                     "Webroot SecureAnywhere Antivirus (WOW64)",
                     "Malwarebytes Anti-Malware",
                     "Avast! Antivirus"}
        ' AVPaths and AVName are parallel arrays, so index i in one must match index i in the
        ' other. The names must also match the Case strings in selectAV and Button3_Click exactly, or
        ' the product is listed but never configured.
        For i As Integer = 0 To AVPaths.Length - 1
            log("[" & Me.Text & "] Detect " & AVName(i))
            If CheckForFile(AVPaths(i)) Then
                log("[" & Me.Text & "] Detected " & AVName(i) & " @ " & AVPaths(i))
                ComboBox1.Items.Add(AVName(i))
            Else
                log("[" & Me.Text & "] Did not detect " & AVName(i))
            End If
        Next
        Try
            ' Setting SelectedIndex raises SelectedIndexChanged, which calls selectAV and starts the
            ' status timer. If nothing was detected, nothing is selected and the timer stays
            ' stopped.
            If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Case Else leaves the paths and process name unchanged but still records av in monav and
    ''' restarts the timer.
    ''' </summary>
    Sub selectAV(av As String)
        log("[" & Me.Text & "] Switching AVMon Detection to " & av)
        monav = av
        Select Case av
            Case "Microsoft Windows Defender"
                avmonproc = "MsMpEng"
                updpath = "C:\Program Files\Windows Defender\MpCmdRun.exe"
                updpathargs = "-SignatureUpdate -MMPC"
                ' The interface path names one specific packaged-app folder; if it is absent the
                ' open button is hidden and guipath keeps its earlier value.
                If CheckForFile("C:\Program Files\WindowsApps\Microsoft.SecHealthUI_1000.22000.251.0_neutral__8wekyb3d8bbwe\SecHealthUI.exe") Then
                    oavbut.Visible = True
                    guipath = "C:\Program Files\WindowsApps\Microsoft.SecHealthUI_1000.22000.251.0_neutral__8wekyb3d8bbwe\SecHealthUI.exe"
                Else
                    oavbut.Visible = False
                End If
                ' Only the Defender case enables Button3; the other cases leave its enabled state
                ' as it was.
                Button3.Enabled = True
            Case "Avast! Antivirus"
                avmonproc = "AvastSvc"
                oavbut.Visible = True
                guipath = "C:\Program Files\Avast Software\Avast\AvastUI.exe"
                guipathargs = ""
                updpath = "C:\Program Files\Avast Software\Avast\ashUpd.exe"
                updpathargs = "/program"
            Case "Webroot SecureAnywhere Antivirus"
                avmonproc = "WRSA"
                oavbut.Visible = True
                guipath = "C:\Program Files\Webroot\WRSA.exe"
                guipathargs = "-showgui"
                ' Webroot uses one executable for both jobs, told apart by argument: the update
                ' button runs WRSA.exe -poll and the open button runs WRSA.exe -showgui.
                updpath = guipath
                updpathargs = "-poll"
            Case "Webroot SecureAnywhere Antivirus (WOW64)"
                avmonproc = "WRSA"
                oavbut.Visible = True
                guipath = "C:\Program Files (x86)\Webroot\WRSA.exe"
                guipathargs = "-showgui"
                updpath = guipath
                updpathargs = "-poll"
            Case "Malwarebytes Anti-Malware"
                avmonproc = "MBAMService"
                oavbut.Visible = True
                guipath = "C:\Program Files\Malwarebytes\Anti-Malware\mbam.exe"
                guipathargs = ""
                ' Malwarebytes gets no update argument, so the update button starts the same
                ' mbam.exe as the open button.
                updpath = guipath
                updpathargs = ""
            Case Else

        End Select
        ' Restarting the timer makes the next check use the new process name after a full
        ' interval.
        restartAVMon()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        selectAV(ComboBox1.SelectedItem.ToString)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        detectAV()
    End Sub

    Public Sub restartAVMon()
        ' Stop then Start resets the timer's countdown instead of leaving the old one running.
        avmon.Stop()
        avmon.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles avmon.Tick
        ' avmonproc holds the service's file name without ".exe", as set in selectAV.
        If DoesProcessExist(avmonproc) Then
            Label2.Text = monav & " is active."
        Else
            Label2.Text = monav & " is NOT active."
        End If
    End Sub

    ''' <summary>
    ''' Before any product is selected updpath is empty, so Process.Start throws and errorHandler
    ''' reports it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            Process.Start(updpath, updpathargs)
        Catch ex As Exception
            errorHandler("Security Centre", ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles oavbut.Click
        Try
            Process.Start(guipath, guipathargs)
        Catch ex As Exception
            errorHandler("Security Centre", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Webroot entries launch WRSA with a scan of C:\ and show a notification either way. Defender
    ''' runs MpCmdRun through startProc, ignores errors and shows nothing. Any other product does
    ''' nothing.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Select Case monav
            Case "Webroot SecureAnywhere Antivirus"
                Try
                    ' guipath here is the Webroot executable that selectAV set for the matching
                    ' entry.
                    Process.Start(guipath, "-scan:C:\")
                    showNotifcation(My.Resources.wrsaico, "Scan Started", "Scan of C:\ Started.", True, 5000)
                Catch ex As Exception
                    showNotifcation(My.Resources.wrsaico, "Scan failed.", "See system log for info.", True, 5000)
                    log("Unable to start system scan using " & monav & ". The returned error was " & ex.Message)
                End Try
            Case "Webroot SecureAnywhere Antivirus (WOW64)"
                Try
                    Process.Start(guipath, "-scan:C:\")
                    showNotifcation(My.Resources.wrsaico, "Scan Started", "Scan of C:\ Started.", True, 5000)
                Catch ex As Exception
                    showNotifcation(My.Resources.wrsaico, "Scan failed.", "See system log for info.", True, 5000)
                    log("Unable to start system scan using " & monav & ". The returned error was " & ex.Message)
                End Try
            Case "Microsoft Windows Defender"
                Try
                    startProc("C:\Program Files\Windows Defender\MpCmdRun.exe", "-Scan 0")
                Catch ex As Exception

                End Try


            Case Else

        End Select

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
