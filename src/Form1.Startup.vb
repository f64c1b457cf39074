' Builds and drives a bottom-of-screen dock: its launcher menu items, its boot sequence and an
' antivirus status check. The menu factories make dark-themed items whose Tag holds a path;
' LaunchMenuApp reads that Tag on click, and InvertText/RevertText swap the text colour on hover.
' Startup runs in a fixed order, using InitSetup checkboxes as a progress list (Indeterminate
' while a stage runs, Checked when it ends). Along the way it opens bstrap and then reinit as
' blocking dialogs, sizes the form into a strip, checks for a virtual machine, starts several
' timers, calls Avmon and sets the user name. Several fields are shared with other code, mainly
' detectedAV, curav, isVM, guestaccount and ICEngine.isBackstagemode.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Management
Imports System.Threading
Imports System.Drawing.Imaging
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "modern app menu system"
    ''' <summary>
    ''' Has no declared return type, so it returns Object: the new item on success, or False if the
    ''' outer block throws. The image always comes from explorer.exe's associated icon, not from
    ''' applocation, so every item made here looks the same. The loader label is updated only while
    ''' modernloader is visible.
    ''' </summary>
    Public Function CreateMenuItemDigDown(parentMenu As ToolStripMenuItem, appname As String, applocation As String)
        If modernloader.Visible = True Then
            modernloader.label2.Text = "DigDown: " & appname
        End If
        Try
            OngoingThing.Log("[cMI] for " & appname & " started...")
            Dim menuItem As New ToolStripMenuItem
            With menuItem
                ' LaunchMenuApp reads this Tag back, so it must hold something Process.Start can
                ' open or a directory path.
                .Tag = applocation.ToString
                .Text = appname.ToString
                .BackColor = Color.FromArgb(25, 25, 25)
                .ForeColor = Color.White
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            ' The hover handlers restore White, so they assume the White default set just above.
            AddHandler menuItem.Click, AddressOf LaunchMenuApp
            AddHandler menuItem.MouseEnter, AddressOf InvertText
            AddHandler menuItem.MouseLeave, AddressOf RevertText
            ' Icon work has its own Try, so a failed extraction or conversion leaves the item
            ' without an image but still adds it to the menu.
            Try
                OngoingThing.Log("[STSI] for " & appname & " started...")
                Dim extractedIcon = Icon.ExtractAssociatedIcon("c:\windows\explorer.exe")
                Try
                    Dim iconBitmap As Image = extractedIcon.ToBitmap
                    ' ToBitmap makes a separate bitmap, so the icon can be disposed before the
                    ' image is assigned.
                    extractedIcon.Dispose()
                    menuItem.Image = iconBitmap
                    OngoingThing.Log("[F1AutomatedDockApp] [" & applocation & "] Bst2Alas completed successfully.")
                Catch ex As Exception
                    OngoingThing.Log("[F1AutomatedDockApp] [" & applocation & "] Failed conversion to bitmap. " & ex.Message)
                End Try
                OngoingThing.Log("[STSI] for " & appname & " started...done!")
            Catch ex As Exception
                OngoingThing.Log("[F1AutomatedDockApp] [" & applocation & "] Procedure GetIcon failed at " & ex.Message)
            End Try
            parentMenu.DropDownItems.Add(menuItem)
            Return menuItem
        Catch exx As Exception
            OngoingThing.Log("[cMI DigDown] for " & appname & " failed..." & exx.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Works like CreateMenuItemDigDown, but takes the icon from applocation itself and returns
    ''' True or False instead of the item. A path with no readable icon still gives a text-only
    ''' entry.
    ''' </summary>
    Public Function CreateMenuItem(parentMenu As ToolStripMenuItem, appname As String, applocation As String)
        Try
            OngoingThing.Log("[cMI] for " & appname & " started...")
            Dim menuItem As New ToolStripMenuItem
            With menuItem
                .Tag = applocation.ToString
                .Text = appname.ToString
                .BackColor = Color.FromArgb(25, 25, 25)
                .ForeColor = Color.White
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler menuItem.Click, AddressOf LaunchMenuApp
            AddHandler menuItem.MouseEnter, AddressOf InvertText
            AddHandler menuItem.MouseLeave, AddressOf RevertText
            Try
                OngoingThing.Log("[STSI] for " & appname & " started...")
                Dim extractedIcon = Icon.ExtractAssociatedIcon(applocation)
                Try
                    Dim iconBitmap As Image = extractedIcon.ToBitmap
                    extractedIcon.Dispose()
                    menuItem.Image = iconBitmap
                    OngoingThing.Log("[F1AutomatedDockApp] [" & applocation & "] Bst2Alas completed successfully.")
                Catch ex As Exception
                    OngoingThing.Log("[F1AutomatedDockApp] [" & applocation & "] Failed conversion to bitmap. " & ex.Message)
                End Try
                OngoingThing.Log("[STSI] for " & appname & " started...done!")
            Catch ex As Exception
                OngoingThing.Log("[F1AutomatedDockApp] [" & applocation & "] Procedure GetIcon failed at " & ex.Message)
            End Try
            parentMenu.DropDownItems.Add(menuItem)
            ' True is returned only after the item has been added to parentMenu.
            Return True
        Catch exx As Exception
            OngoingThing.Log("[cMI] for " & appname & " failed..." & exx.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' sender.tag is late-bound, so any control wired to this handler must carry a Tag. If the
    ''' launch throws and the Tag is a directory according to ICEngine.CheckForDir, a new fmgrv2
    ''' window opens on that folder instead.
    ''' </summary>
    Public Sub LaunchMenuApp(sender As Object, e As EventArgs)
        Try
            Process.Start(sender.tag)
        Catch ex As Exception
            OngoingThing.Log("[LMA] Failed to launch: " & ex.Message & " from " & e.ToString & " " & sender.ToString & " The requested file(s) was: " & sender.tag.ToString)
            If ICEngine.CheckForDir(sender.tag) = True Then
                Dim fm As New fmgrv2
                ' The location is set and reloaded, and the path box filled, before Show, so the
                ' window appears already on that folder.
                fm.currentlocation = sender.tag
                fm.superreload2()
                fm.TextBox1.Text = sender.tag
                fm.Show()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' ForeColor is set through late binding; a sender without that property throws, and the
    ''' exception is swallowed. Black on hover pairs with RevertText putting back the White used at
    ''' creation.
    ''' </summary>
    Public Sub InvertText(sender As Object, e As EventArgs)
        Try
            sender.forecolor = Color.Black
        Catch ex As Exception

        End Try
    End Sub
    Public Sub RevertText(sender As Object, e As EventArgs)
        Try
            sender.forecolor = Color.White
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns True even when the bitmap conversion failed, because that failure is only logged. It
    ''' returns False only when ExtractAssociatedIcon itself throws, for example on a missing file.
    ''' </summary>
    Public Function SetToolStripIcon(path As String, item As ToolStripItem)
        Try
            OngoingThing.Log("[F1AutomatedDockApp] [" & path & "] GetIcon Procedure is running now...")
            Dim extractedIcon = Icon.ExtractAssociatedIcon(path)
            Try
                Dim iconBitmap As Image = extractedIcon.ToBitmap
                extractedIcon.Dispose()
                item.Image = iconBitmap
                OngoingThing.Log("[F1AutomatedDockApp] [" & path & "] Bst2Alas completed successfully.")
            Catch ex As Exception
                OngoingThing.Log("[F1AutomatedDockApp] [" & path & "] Failed conversion to bitmap. " & ex.Message)
            End Try
            OngoingThing.Log("[F1AutomatedDockApp] [" & path & "] Init finished. If no image was displayed, there was a problem reading the file.")
            Return True
        Catch ex As Exception
            OngoingThing.Log("[F1AutomatedDockApp] [" & path & "] Procedure GetIcon failed at " & ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "Shell Startup System"
    ''' <summary>
    ''' Stage codes "PI", "FS" and "VM" go to InitSetup.postCodeSet as the matching stages are
    ''' reached.
    ''' </summary>
    Public Sub Startup()
        Log("InitSetup started, continuing boot now...")
        Log(Environment.NewLine & "==============================================================================================" & Environment.NewLine)
        Log("CoreGUI Starting now...")
        Log("Assessing environment variables...")
        OngoingThing.Show()
        OngoingThing.ProgressBar1.Style = ProgressBarStyle.Marquee
        OngoingThing.ProgressBar1.MarqueeAnimationSpeed = 20
        InitSetup.CheckBox1.Checked = True
        OngoingThing.Log("[F1] [01/08/2020] Debug: !!No longer needed!! Rectified via removal of AUP modules in this new version :) 14/01/2021")
        InitSetup.CheckBox3.Checked = True
        InitSetup.CheckBox4.CheckState = CheckState.Indeterminate
        InitSetup.postCodeSet("PI")
        If Debugger.IsAttached Then
            Debug.WriteLine("####################################################################################")
            Debug.WriteLine("#    DEBUG MODE ENABLED. JIT WILL BE CALLED.                                       #")
            Debug.WriteLine("####################################################################################")
            Debug.WriteLine("")
            Debug.WriteLine("[!] DEBUGGER DETECTION: IS ATTACHED [!]")
            Debug.WriteLine("[!] If this is not expected, close CoreGUI ASAP and reinstall. You've been warned.")
            Debug.WriteLine("")
            Debug.WriteLine("####################################################################################")
            Debug.WriteLine("#    DEBUG MODE ENABLED. JIT WILL BE CALLED.                                       #")
            Debug.WriteLine("####################################################################################")
            InitSetup.CheckBox2.CheckState = CheckState.Checked
            InitSetup.CheckBox2.CheckState = CheckState.Checked
            debugwarningnotif.Visible = True
        Else
            ' guestaccount is read here with whatever value it had before Startup ran; it is
            ' forced to True only further down.
            If guestaccount = True Then
                InitSetup.CheckBox2.CheckState = CheckState.Checked
            Else
                InitSetup.TopMost = False
                'since this occurs before all other initsetup based checks, make TM false. Particually VMDETECT
                InitSetup.CheckBox2.CheckState = CheckState.Checked
                InitSetup.TopMost = True
            End If
        End If
        InitSetup.CheckBox4.CheckState = CheckState.Checked
        Log("Continuing.")
        Log("   ____                          ____   _   _   ___ ")
        Log("  / ___|   ___    _ __    ___   / ___| | | | | |_ _|")
        Log(" | |      / _ \  | '__|  / _ \ | |  _  | | | |  | | ")
        Log(" | |___  | (_) | | |    |  __/ | |_| | | |_| |  | | ")
        Log("  \____|  \___/  |_|     \___|  \____|  \___/  |___|")
        Log("                                                    ")
        Log("[SYSTEM] " & appname & " " & appver & " is starting up now...")
        InitSetup.CheckBox5.Checked = True
        guestaccount = True
        Log("[F1] Calling BStrap to initiate init process, speed enhancement fix 07/03/2020")
        Log("[F1] bstrap start time: " & Date.Now)
        ' ShowDialog blocks, so bstrap must close before reinit opens, and reinit must close
        ' before the dock is sized and placed.
        bstrap.ShowDialog()
        InitSetup.CheckBox6.CheckState = CheckState.Indeterminate
        InitSetup.postCodeSet("FS")
        Log("[" & TimeOfDay & "] Initialising Registry now via reinit....")
        reinit.ShowDialog()
        Log("[" & TimeOfDay & "] Initialising Registry now via reinit....done!")
        InitSetup.CheckBox6.CheckState = CheckState.Checked
        Log("Version [" & My.Application.Info.AssemblyName & "] ")
        ' The form becomes a strip the full width of the primary screen and 40 px tall. On
        ' 1920x1080 that gives position (0,1040) and size 1920x40.
        Dim yh As Integer = My.Computer.Screen.Bounds.Height - 40
        Dim xw As Integer = My.Computer.Screen.Bounds.Width
        Me.Location = New Point(0, yh)
        Me.Size = New Size(xw, 40)
        ToolStrip1.Size = Me.Size
        Me.TopMost = True
        Me.BringToFront()
        crtimer.Start()
        curscrnres.Text = My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
        curscreenres = curscrnres.Text
        InitSetup.CheckBox7.Checked = True
        Log("[" & My.Application.Info.AssemblyName & "] [F1] [devapphost] is verifying...")
        InitSetup.CheckBox8.CheckState = CheckState.Indeterminate
        Log("[F1] Performing Virtual Machine Check....")
        Dim showVmWarning As Boolean
        ' Only a config value of 1 hides the warning; False or any other value shows it. The VM
        ' query below runs either way.
        Select Case ICEngine.readConfig("inf", "disVM")
            Case False
                showVmWarning = True
            Case 1
                showVmWarning = False
                Log("[F1] [VMDetect] Reinit returns not to show the VMDetect warning box.")
            Case Else
                showVmWarning = True
        End Select
        Log("[F1] Checking Win32 api now...")
        Try
            Dim model As String = "Nothing"
            Dim vmbox As New vboxwarning()
            ' If the query returns several rows, the last model wins. If it returns none, model
            ' stays the literal text "Nothing", which matches no branch.
            Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
            Dim results = searcher.Get()
            For Each managementBaseObject As ManagementBaseObject In results
                model = managementBaseObject("model").ToString()
                Log("[F1] Gathering information...")
            Next
            results.Dispose()
            searcher.Dispose()
            vmModel = model
            InitSetup.postCodeSet("VM")
            ' The "VMware7,1" test comes before the plain "VMware" test because that shorter text
            ' would also match it.
            If model.Contains("Virtual Machine") Then
                vmbox.Text = vmbox.Text & " | Hyper-V"
                isVM = True
                Log("[F1] VMdetect, Hyper-V")
            ElseIf model.Contains("VirtualBox") Then
                vmbox.Text = vmbox.Text & " | VirtualBox Virtual Machine"
                isVM = True
                Log("[F1] VMdetect, VirtualBox")
            ElseIf model.Contains("VMware7,1") Then
                vmbox.Text = vmbox.Text & " | VMware Workstation Virtual Machine"
                isVM = True
                Log("[F1] VMdetect, Vmware Workstation")
            ElseIf model.Contains("VMware") Then
                vmbox.Text = vmbox.Text & " | VMware Virtual Machine"
                vmbox.TopMost = True
                isVM = True
                Log("[F1] VMdetect, VMware")
            Else
            End If
            Log("[F1] VMdetect Complete.")
            ' vmbox is built in every case but shown only for a detected VM when the config allows
            ' it. If the query throws, the empty Catch leaves isVM unchanged, and the stage is
            ' still marked done.
            If isVM = True Then
                If showVmWarning = True Then
                    vmbox.TopMost = True
                    vmbox.Show()
                Else

                End If
            Else
                isVM = False
            End If
        Catch
        End Try
        InitSetup.CheckBox8.CheckState = CheckState.Checked
        InitSetup.CheckBox9.CheckState = CheckState.Indeterminate
        Log("[F1] Starting ResChecker service...")
        resChecker.Start()
        InitSetup.CheckBox9.CheckState = CheckState.Checked
        Log("[F1] Checking for F1 Programs directory to store configuration files in.")
        If My.Computer.FileSystem.DirectoryExists("c:\cgui\programs\f1") = True Then

        Else
            ' Creation errors are swallowed, so startup carries on even if the folder could not be
            ' made.
            Try
                My.Computer.FileSystem.CreateDirectory("c:\cgui\programs\f1")
            Catch
            End Try
        End If
        'autoupdate
        InitSetup.CheckBox10.CheckState = CheckState.Checked
        InitSetup.CheckBox11.CheckState = CheckState.Indeterminate
        Log("[AUC] Automatic Update Checker is starting now...")
        ' The update stage is left Indeterminate and never set to Checked.
        InitSetup.CheckBox11.CheckState = CheckState.Indeterminate 'AUP checkbox
        Log("[F1] Init finished.")
        ' Moves the strip 5 px down; on 1080 px it ends at y=1045, leaving 35 px on screen.
        Me.Location = New Point(Me.Location.X, Me.Location.Y + 5)
        InitSetup.CheckBox12.CheckState = CheckState.Indeterminate
        InitSetup.CheckBox12.CheckState = CheckState.Checked
        showAppsOnTaskbar = False
        ICEngine.showNotifcation(My.Resources.APPlauncherglows, "CoreGUI", "Protection service started...", True, 3)
        Me.CGUISYSPROTSVC.Start()
        OngoingThing.Log("[F1] [01/08/2020] Debug: !!No longer needed!! Rectified via removal of AUP modules in this new version :) 14/01/2021")
        OngoingThing.ProgressBar1.Style = ProgressBarStyle.Continuous
        OngoingThing.Log("[F1] Initial Startup Phase complete. Startup Monitor will remain present until crucial services have finished starting...")
        LuiHandler.Start()
        ' Locks the maximum size to the current 40 px strip; the layout panel is capped at the
        ' same width.
        Me.MaximumSize = New Size(Me.Size.Width, Me.Size.Height)
        Me.TableLayoutPanel1.MaximumSize = New Size(Me.Size.Width, 100)
        ' Runs once here to set detectedAV and curav and to show the matching dock image.
        Avmon("detect")

        ' Either of these two process names turns ICEngine.isBackstagemode on and shows one
        ' notification. If neither is running, the flag keeps its previous value.
        If DoesProcessExist("ScreenConnect.ClientService") Then
            ICEngine.showNotifcation(My.Resources.about, "ScreenConnect", "ScreenConnect detected.", True, 8)
            ICEngine.isBackstagemode = True
        ElseIf DoesProcessExist("ScreenConnect.WindowsClient") Then
            ICEngine.showNotifcation(My.Resources.about, "ScreenConnect", "ScreenConnect detected.", True, 8)
            ICEngine.isBackstagemode = True
        End If

        Me.BringToFront()
        Me.TopMost = True
        Try
            OngoingThing.Log("Attempting to retrive user name...")
            Dim userName As String = My.User.Name
            OngoingThing.Log("Detecting computer name to see if fumbled user name...")
            ' Strips every copy of the computer name, then every backslash. For example,
            ' "PC01\alice" on computer "PC01" becomes "alice".
            If userName.Contains(My.Computer.Name) = True Then
                OngoingThing.Log("Detecting computer name to see if fumbled user name...caught!")
                userName = userName.Replace(My.Computer.Name, Nothing)
                userName = userName.Replace("\", Nothing)
                CoreGUIUserToolStripMenuItem.Text = userName
                OngoingThing.Log("Attempting to retrive user name...done!")
            Else
                OngoingThing.Log("Detecting computer name to see if fumbled user name...NOT caught!")
                CoreGUIUserToolStripMenuItem.Text = My.User.Name
                OngoingThing.Log("Attempting to retrive user name...done!")
            End If
        Catch ex As Exception
            Try
                CoreGUIUserToolStripMenuItem.Text = My.User.Name
                OngoingThing.Log("Attempting to retrive user name...defaulted. Error occured: " & ex.Message)
            Catch exx As Exception
                OngoingThing.Log("Attempting to retrive user name...failed!")
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' "detect" checks MsMpEng, then WRSA, then mbamservice, and the first running one wins. When
    ''' none is found, the dock image changes and curav and detectedAV are cleared. A product is
    ''' announced only when it was not the one detected before. "showgui" acts only when
    ''' detectedAV is "wrsa". Any other action, including Nothing, does nothing.
    ''' </summary>
    Public Sub Avmon(Optional action As String = Nothing)
        ' An exception in any branch is reported through errorHandler under the "Antivirus
        ' Monitor" title rather than rethrown.
        Try
            Select Case action
                Case "detect"
                    If DoesProcessExist("MsMpEng") = True Then
                        avmondock.Image = My.Resources.avmongood
                        avpan.PictureBox1.Image = avmondock.Image
                        avpan.Label1.Text = "AV: Windows Defender"
                        If detectedAV <> "defender" Then ICEngine.showNotifcation(My.Resources.about, "AV-Monitor", "Windows Defender detected", True, 5)
                        curav = "defender"
                        detectedAV = "defender"
                    ElseIf DoesProcessExist("WRSA") Then
                        avmondock.Image = My.Resources.avmongood
                        avpan.PictureBox1.Image = avmondock.Image
                        avpan.Label1.Text = "AV: WebRoot SecureAnywhere"
                        If detectedAV <> "wrsa" Then ICEngine.showNotifcation(My.Resources.wrsaico, "AV-Monitor", "WRSA detected", True, 15)
                        curav = "wrsa"
                        ' The panel has already copied the generic image, so in this branch the
                        ' dock shows the product icon while the panel keeps the generic one.
                        avmondock.Image = My.Resources.wrsaico
                        detectedAV = "wrsa"
                    ElseIf DoesProcessExist("mbamservice") Then
                        avmondock.Image = My.Resources.avmongood
                        avpan.PictureBox1.Image = avmondock.Image
                        If detectedAV <> "mbam" Then ICEngine.showNotifcation(My.Resources.about, "AV-Monitor", "MBAM detected", True, 5)
                        avpan.Label1.Text = "AV: Malwarebytes" & Environment.NewLine & "Anti-Malware"
                        curav = "mbam"
                        detectedAV = "mbam"
                    Else
                        ' Only the dock image changes here. The panel's label and picture keep
                        ' whatever they last showed.
                        avmondock.Image = My.Resources.avmonbad
                        curav = ""
                        detectedAV = ""
                    End If
                Case "detectbyFile"

                Case "showgui"
                    Select Case detectedAV
                        Case "wrsa"
                            Try
                                ' Starts the fixed install path with the -showgui argument; any
                                ' launch failure is ignored.
                                Process.Start("c:\Program Files (x86)\Webroot\WRSA", "-showgui")
                            Catch
                            End Try
                        Case "defender"

                        Case Else

                    End Select
            End Select
        Catch ex As Exception
            errorHandler("Antivirus Monitor", "Antivirus Monitor ran into an issue. " & ex.Message)
        End Try
    End Sub
#End Region

End Class
