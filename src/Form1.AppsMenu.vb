' Builds the form's application menus by probing fixed install paths and the Start Menu folders.
' ConstructMenu works in one pass. It first enables or hides fixed menu items and copies each
' found program's icon onto them with SetToolStripIcon. It then adds an item for each detected
' program to the category menus with CreateMenuItem and hides empty entries under
' ToolStripMenuItem54. Last, it mirrors the all-users and current-user Start Menu Programs folders
' as nested submenus with CreateMenuItemDigDown. Every presence test goes through
' ICEngine.CheckForFile, and progress is written to Instigator.curstat and the log.
Imports System.Management
Imports System.IO
Partial Public Class Form1
    Inherits Form

    Public Sub ConstructMenu()
        ' The status text changes at each phase, so the current stage shows while the menus are
        ' built.
        Instigator.curstat.Text = "Setting localised icons..."
        Log("[ConstuctMenu] Called")

        Log("Updating menu items with localised icons...")

        'This handles default icon setting for menu items.
        'If a path exists, then the highlighter icon for the menu will be the icon for the path in question
        If ICEngine.CheckForFile("C:\Program Files (x86)\Hewlett Packard Enterprise\HPE iLO Integrated Remote Console\HPLOCONS.exe") = True Then
            ' The two install folders are tried in order, and the first match wins. The same
            ' executable's icon goes on both hpiloconsMenuItem and ToolStripMenuItem26.
            hpiloconsMenuItem.Enabled = True
            SetToolStripIcon("C:\Program Files (x86)\Hewlett Packard Enterprise\HPE iLO Integrated Remote Console\HPLOCONS.exe", hpiloconsMenuItem)
            SetToolStripIcon("C:\Program Files (x86)\Hewlett Packard Enterprise\HPE iLO Integrated Remote Console\HPLOCONS.exe", ToolStripMenuItem26)
            ' Tag records which install folder was found: 0 for the first path, 1 for the second.
            ' When neither exists, the Tag is left as it was and the item is disabled.
            hpiloconsMenuItem.Tag = 0


        ElseIf ICEngine.CheckForFile("C:\Program Files (x86)\Hewlett-Packard\HP iLO Integrated Remote Console\HPLOCONS.exe") Then
            ' This is the fallback folder, checked only when the first path was not found.
            hpiloconsMenuItem.Enabled = True
            SetToolStripIcon("C:\Program Files (x86)\Hewlett-Packard\HP iLO Integrated Remote Console\HPLOCONS.exe", hpiloconsMenuItem)
            SetToolStripIcon("C:\Program Files (x86)\Hewlett-Packard\HP iLO Integrated Remote Console\HPLOCONS.exe", ToolStripMenuItem26)
            hpiloconsMenuItem.Tag = 1

        Else
            hpiloconsMenuItem.Enabled = False
        End If

        '------------------------------------------------------------------


        If ICEngine.CheckForFile("C:\Program Files (x86)\LSI\LSIStorageAuthority\startupLSAUI.bat") Then
            ' Whether the item is enabled depends on the batch file. The icon is read from a
            ' different file, so the icon lookup can fail even when the item is enabled.
            ToolStripLSILSA.Enabled = True
            SetToolStripIcon("C:\Windows\Installer\{987173EA-B159-4DB9-92B3-4BBF4D40D048}\ARPPRODUCTICON.exe", ToolStripLSILSA)
        Else
            ToolStripLSILSA.Enabled = False
        End If
        If ICEngine.CheckForFile("C:\Program Files (x86)\MegaRAID Storage Manager\startupui.bat") Then
            ' The same pattern repeats below: enable the item and set its icon when the launcher
            ' exists, otherwise disable it.
            ToolStripMenuItem44.Enabled = True
            SetToolStripIcon("%SystemRoot%\Installer\{6B307B73-2B9B-465D-A693-B92DDE6FF93B}\NewShortcut101_3E0C4CE6019647DDB96047DFCD6ABF6A.exe", ToolStripMenuItem44)
        Else
            ToolStripMenuItem44.Enabled = False
        End If
        If ICEngine.CheckForFile("C:\Program Files\Smart Storage Administrator\ssa\bin\ssaclient.exe") Then
            ToolStripMenuItem45.Enabled = True
            SetToolStripIcon("C:\Program Files\Smart Storage Administrator\ssa\bin\ssaclient.exe", ToolStripMenuItem45)
        Else
            ToolStripMenuItem45.Enabled = False
        End If

        If ICEngine.CheckForFile("C:\Program Files\Hewlett Packard Enterprise\HPONCFG\hponcfg_gui.exe") Then
            ToolStripMenuItem50.Enabled = True
            SetToolStripIcon("C:\Program Files\Hewlett Packard Enterprise\HPONCFG\hponcfg_gui.exe", ToolStripMenuItem50)
        Else
            ToolStripMenuItem50.Enabled = False
        End If


        'Loop through system programs (cmd, notepad, etc) and if detected, set icon. This ensures that the icon set via Resource Hacker is read.
        Instigator.curstat.Text = "Detecting System Applications"
        Dim iSysPath As String = "C:\windows\system32\"
        ' SysPaths and SysPathItems are parallel arrays of 13 entries each, paired by index. A
        ' path added without a matching item makes SysPathItems(s) throw an index-out-of-range
        ' error.
        Dim SysPaths As String() = {iSysPath & "cmmon32.exe", "c:\windows\notepad.exe", iSysPath & "iscsicpl.exe", iSysPath & "lusrmgr.msc", iSysPath & "taskmgr.exe", iSysPath & "dvdplay.exe", iSysPath & "certmgr.msc", iSysPath & "compmgmt.msc", iSysPath & "diskpart.exe", iSysPath & "diskmgmt.msc", iSysPath & "devmgmt.msc", iSysPath & "eventvwr.exe", iSysPath & "mstsc.exe"}
        Dim SysPathItems As ToolStripMenuItem() = {RunProgramToolStripMenuItem, ToolStripMenuItem40, ToolStripMenuItem51, ToolStripMenuItem53, WindowsTaskManagerToolStripMenuItem, ToolStripMenuItem48, ToolStripMenuItem31, ToolStripMenuItem33, ToolStripMenuItem30, ToolStripMenuItem32, ToolStripMenuItem35, ToolStripMenuItem34, ToolStripMenuItem38}
        ' For each system program, the icon is applied when the file exists, and the item is
        ' hidden when it does not. The cmmon32 entry is the only exception.
        For s = 0 To SysPaths.Length - 1
            OngoingThing.Log("Checking for " & SysPaths(s))
            If ICEngine.CheckForFile(SysPaths(s)) = True Then
                OngoingThing.Log("Found, attempting to set icon...")
                ' An icon failure is logged and the item keeps its default image, so one bad file
                ' does not stop the loop.
                Try
                    SetToolStripIcon(SysPaths(s), SysPathItems(s))
                    OngoingThing.Log("Found, attempting to set icon...complete!")
                Catch ex As Exception
                    OngoingThing.Log("Found, attempting to set icon...failed! " & ex.Message)
                End Try
            Else
                ' ToLower makes the comparison case-insensitive. For example,
                ' "C:\windows\system32\CMMON32.EXE" still matches the lowercase case label.
                Select Case SysPaths(s).ToLower
                    Case "c:\windows\system32\cmmon32.exe"
                        OngoingThing.Log("Not found, but CoreGUI system application. Default icon has not been changed.")
                        ' Continue For skips the hide step below, so this item stays visible with
                        ' its designer icon even when the file is missing.
                        Continue For
                End Select
                OngoingThing.Log("NOT found, disabling link...")
                ' A missing program's item is hidden (Visible = False), not just disabled, so it
                ' drops out of the menu entirely.
                SysPathItems(s).Visible = False
            End If
        Next


        'this shows system control icon
        If ICEngine.CheckForFile("C:\Windows\System32\control.exe") Then
            ' Both settings items get the control.exe icon. When the file is missing, neither
            ' item's enabled state is touched.
            SettingsToolStripMenuItem.Enabled = True
            SetToolStripIcon("C:\Windows\System32\control.exe", SettingsToolStripMenuItem)
            SetToolStripIcon("C:\Windows\System32\control.exe", ControlPanelToolStripMenuItem)
        Else
            'do nothing


        End If

        'this shows system DirectX Diagnostic Tool icon
        If ICEngine.CheckForFile("C:\Windows\System32\dxdiag.exe") Then

            ' All three items share the one dxdiag icon.
            Dim DirectX() As ToolStripMenuItem = {ToolStripMenuItem47, ToolStripMenuItem49, ToolStripMenuItem52}
            For d = 0 To DirectX.Length - 1
                SetToolStripIcon("C:\Windows\System32\dxdiag.exe", DirectX(d))
            Next
        Else
            'do nothing

        End If

        If ICEngine.CheckForFile("c:\windows\explorer.exe") Then
            SetToolStripIcon("c:\windows\explorer.exe", FileExplorerToolStripMenuItem)
            SetToolStripIcon("c:\windows\explorer.exe", WindowsFileExplorerToolStripMenuItem)
        Else
            'Do nothing

        End If



        'All this does is build the App menu, and tags them to the correct parent menuitem...
        Instigator.curstat.Text = "Detecting 3rd Party supported apps..."
        OngoingThing.Log("[F1] Detecting local applications...")


        'MenuInternet
        Dim LocalAppName As String()
        Dim LocalAppPath As String()
        ' Each category below reassigns the same pair of parallel arrays: display names and
        ' executable paths. The loop runs over LocalAppName.Length, so the path array must have at
        ' least as many entries as the name array.
        LocalAppName = {"Microsoft Edge", "Google Chrome", "Mozilla FireFox", "Avant Browser", "Internet Explorer"}
        LocalAppPath = {"C:\Program Files (x86)\Microsoft\Edge\Application\msedge.exe",
        "c:\Program Files (x86)\Google\Chrome\application\chrome.exe",
        "C:\Program Files\Mozilla Firefox\firefox.exe",
        "avant",
        "C:\Program Files\Internet Explorer\iexplore.exe"}
        ' Each found program becomes a child of the category menu, with the name as its text and
        ' the path passed along. Missing programs are only logged, so the category shows only
        ' installed entries.
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuInternet, LocalAppName(l), LocalAppPath(l))

            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'MenuCoreGUI
        LocalAppName = {"Crashless Photos App", "CoreGUI MD Verifier", "CoreGUI Updater", "CoreGUI Wallpaper Application", "CoreGUI MAL", "Manual BStrap"}
        LocalAppPath = {"c:\cgui\cpa.exe",
        "c:\cgui\cguimd.exe",
        "c:\cgui\cguiupd.exe",
        "c:\cgui\autostart\cguiwp32.exe",
        "c:\cgui\coregui-mal.exe",
        "c:\cgui\mbstrap.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuCoreGUI, LocalAppName(l), LocalAppPath(l))

            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'Menuhwcontrol
        LocalAppName = {"ASUS AI Suite", "Corsair iCUE 4", "SpeedFan", "SteelSeries Engine 3", "MSI Afterburner"}
        LocalAppPath = {"C:\Program Files (x86)\ASUS\AI Suite III\AISuite3.exe",
        "C:\Program Files\Corsair\CORSAIR iCUE 4 Software\iCUE Launcher.exe",
        "C:\Program Files (x86)\SpeedFan\speedfan.exe",
        "C:\Program Files\SteelSeries\SteelSeries Engine 3\SteelSeriesEngine3Client.exe",
        "C:\Program Files (x86)\MSI Afterburner\MSIAfterburner.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuHWControl, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'MenuDiskManagement
        LocalAppName = {"CrystalDiskInfo", "CrystalDiskMark", "Disk Management", "Diskpart", "Kingston SSD Manager", "KIOXIA SSD Utility", "WD/SanDisk SSD Dashboard", "WinDirStat", "TreeSize Free"}
        ' Disk Management and Diskpart also appear in the system-program loop above. Here they are
        ' added a second time as new items under MenuDiskManagement.
        LocalAppPath = {"C:\Program Files\CrystalDiskMark8\DiskInfo64.exe", "C:\Program Files\CrystalDiskMark8\DiskMark64.exe", "c:\windows\system32\diskmgmt.msc", "c:\windows\system32\diskpart.exe", "C:\Program Files (x86)\Kingston_SSD_Manager\KSM.exe", "C:\Program Files (x86)\KIOXIA Corporation\SSD Utility\SSDUtility.exe", "C:\Program Files (x86)\Western Digital\SSD Dashboard\Dashboard.exe", "c:\program files (x86)\windirstat\windirstat.exe", "c:\program files (x86)\JAM Software\TreeSize Free\TreeSizeFree.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuDiskManagement, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'MenuFileAndCompression
        LocalAppName = {"7-Zip", "FileZilla FTP Client", "Windows Explorer"}
        LocalAppPath = {"C:\Program Files\7-Zip\7zFM.exe", "C:\Program Files\FileZilla FTP Client\filezilla.exe", "c:\windows\explorer.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuFileAndCompression, LocalAppName(l), LocalAppPath(l))

            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'MenuDevelopment
        LocalAppName = {"Resource Hacker", "Visual Studio 2022 (Community)"}
        LocalAppPath = {"c:\program files (x86)\Resource Hacker\ResourceHacker.exe", "C:\Program Files\Microsoft Visual Studio\2022\Community\Common7\IDE\devenv.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuDevelopment, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'MenuNetwork
        LocalAppName = {"Advanced IP Scanner", "WireShark"}
        LocalAppPath = {"C:\Program Files (x86)\Advanced IP Scanner\advanced_ip_scanner.exe", "c:\program files\wireshark\wireshark.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuNetwork, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'MenuUPS
        LocalAppName = {"APC Device IP Configuration Utility"}
        LocalAppPath = {"C:\Program Files (x86)\Schneider Electric\Device IP Utility\Device IP Configuration Utility.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuUPS, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'Video
        LocalAppName = {"HandBrake", "OBS Studio (32-Bit)", "Windows Media Player", "VEGAS Pro 17.0", "VLC Media Player"}
        LocalAppPath = {"C:\Program Files\HandBrake\HandBrake.exe", "C:\Program Files (x86)\obs-studio\bin\32bit\obs32.exe", "C:\Program Files\Windows Media Player\wmplayer.exe", "C:\Program Files\VEGAS\VEGAS Pro 17.0\vegas170.exe", "C:\Program Files\VideoLAN\VLC\vlc.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuVideo, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'Menu - System Admin
        LocalAppName = {"MSINFO32", "Notepad", "Windows File Explorer", "Command Prompt", "Control Panel"}
        LocalAppPath = {"c:\windows\system32\msinfo32.exe", "c:\windows\notepad.exe", "C:\windows\explorer.exe", "C:\windows\system32\cmd.exe", "C:\windows\system32\control.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuSystem, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'Office
        Dim OfficePath As String = "C:\Program Files\Microsoft Office\root\Office16\"
        LocalAppName = {"Microsoft Access", "Microsoft Excel", "Microsoft Publisher", "Microsoft OneNote", "Microsoft Outlook", "Microsoft PowerPoint", "Microsoft Word"}
        LocalAppPath = {OfficePath & "MSACCESS.exe", OfficePath & "EXCEL.EXE", OfficePath & "MSPUB.exe", OfficePath & "ONENOTE.exe", OfficePath & "OUTLOOK.EXE", OfficePath & "POWERPNT.exe", OfficePath & "WINWORD.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuOffice, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next

        'Audio
        LocalAppName = {"Audacity", "iTunes", "WinAMP"}
        LocalAppPath = {"c:\Program Files (x86)\Audacity\Audacity.exe", "C:\Program Files\iTunes\iTunes.exe", "C:\Program Files (x86)\Winamp\winamp.exe"}
        For l As Integer = 0 To LocalAppName.Length - 1
            OngoingThing.Log("[F1] Detecting " & LocalAppName(l))
            If ICEngine.CheckForFile(LocalAppPath(l)) Then
                OngoingThing.Log("[F1] Detected, polling: " & LocalAppName(l))
                CreateMenuItem(MenuAudio, LocalAppName(l), LocalAppPath(l))
            Else
                OngoingThing.Log("[F1] Not Detected: " & LocalAppName(l))
            End If
        Next


        OngoingThing.Log("[F1] Detecting local applications...done!")
        Log("Updating menu items with localised icons...done!")

        'Remove empty top level menus
        For Each TopLevel As ToolStripMenuItem In ToolStripMenuItem54.DropDownItems
            Log("Checking " & TopLevel.Text.ToString & " to see if dead menu")
            ' This check runs before the Start Menu scans, so folder menus added later under
            ' ToolStripMenuItem54 are never checked here.
            If Not TopLevel.HasDropDownItems Then
                TopLevel.Visible = False
                Log("Checking " & TopLevel.Text.ToString & " deleted. Dead menu.")
            End If
        Next


        Log("[ConstuctMenu] Called...finished!")
        Dim Firstime As Boolean = True
        Instigator.curstat.Text = "Building Apps Menu..."

        'from: https://stackoverflow.com/questions/3659273/getting-list-of-folders-in-data-directory
        Try
            ' CommonStartMenu is the all-users Start Menu. Adding "\Programs\" gives a prefix that
            ' ends in a backslash, so removing it from a full folder path leaves just the folder's
            ' own name.
            Dim startmenutopdir As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu)
            Dim programsDir As String = startmenutopdir & "\Programs\"

            For Each folder As String In My.Computer.FileSystem.GetDirectories(programsDir)
                ' Replace with Nothing deletes the prefix. For example, "...\Programs\Accessories"
                ' becomes "Accessories".
                Dim folderName = folder.Replace(programsDir, Nothing)
                ' Each top-level Programs folder becomes a submenu of ToolStripMenuItem27, and the
                ' returned item is the parent for its shortcuts.
                Dim folderMenu As ToolStripMenuItem = CreateMenuItemDigDown(ToolStripMenuItem27, folderName, folder)

                'check nests?
                'https://www.dreamincode.net/forums/topic/270244-getting-a-files-full-path/
                Dim files As Integer = 0

                ' GetFiles lists only files directly in the folder. Each file becomes an item
                ' named without its extension; for example, "Paint.lnk" shows as "Paint".
                For Each shortcut As String In My.Computer.FileSystem.GetFiles(folder)
                    CreateMenuItem(folderMenu, Path.GetFileNameWithoutExtension(shortcut), shortcut) 'create NOT digdown (nested two levels in)
                    files = files + 1
                Next

                ' Subfolders are scanned only when the folder holds no files of its own. A folder
                ' with both files and subfolders shows only the files.
                If files = 0 Then

                    'try the nested
                    For Each folderN As String In My.Computer.FileSystem.GetDirectories(folder)
                        Dim subfolderName = folderN.Replace(programsDir, Nothing)
                        ' This relies on folderMenu.Text matching the folder name. For example,
                        ' "Tools\Sub" loses "Tools\" and becomes "Sub".
                        subfolderName = subfolderName.Replace(folderMenu.Text & "\", Nothing)

                        'this will break anytime a mainmenu > submenu > submenu2next_one
                        Dim subfolderMenu As ToolStripMenuItem = CreateMenuItemDigDown(folderMenu, subfolderName, folderN)

                        For Each shortcut As String In My.Computer.FileSystem.GetFiles(folderN)
                            CreateMenuItem(subfolderMenu, Path.GetFileNameWithoutExtension(shortcut), shortcut) 'create NOT digdown (nested two levels in)
                        Next
                    Next
                End If
            Next


        Catch ex As Exception
            ' Any exception ends the whole all-users scan. Items built before it stay in place,
            ' and the current-user scan below still runs because it has its own Try.
            Log("Caught error whilst digging down. " & ex.Message)
            ICEngine.errorHandler("DigDown", ex.Message)
        End Try

        'Scan current users, globally matched
        Try
            ' ApplicationData is the current user's roaming profile. The per-user Start Menu
            ' Programs folder sits under it, and its folders are added to ToolStripMenuItem54
            ' instead of ToolStripMenuItem27.
            Dim startmenutopdir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            Dim programsDir As String = startmenutopdir & "\Microsoft\Windows\Start Menu\Programs\"

            For Each folder As String In My.Computer.FileSystem.GetDirectories(programsDir)
                Dim folderName = folder.Replace(programsDir, Nothing)
                Dim folderMenu As ToolStripMenuItem = CreateMenuItemDigDown(ToolStripMenuItem54, folderName, folder)

                'check nests?
                'https://www.dreamincode.net/forums/topic/270244-getting-a-files-full-path/
                Dim files As Integer = 0

                For Each shortcut As String In My.Computer.FileSystem.GetFiles(folder)
                    CreateMenuItem(folderMenu, Path.GetFileNameWithoutExtension(shortcut), shortcut) 'create NOT digdown (nested two levels in)
                    files = files + 1
                Next

                If files = 0 Then

                    'try the nested
                    For Each folderN As String In My.Computer.FileSystem.GetDirectories(folder)
                        Dim subfolderName = folderN.Replace(programsDir, Nothing)
                        ' "Parent\" is removed first, then every backslash. For example,
                        ' "Tools\Sub" becomes "Sub".
                        subfolderName = subfolderName.Replace(folderMenu.Text & "\", Nothing)
                        ' The second Replace also strips any backslash that remains, which keeps
                        ' the name to a single segment.
                        subfolderName = subfolderName.Replace("\", Nothing)

                        'this will break anytime a mainmenu > submenu > submenu2next_one
                        Dim subfolderMenu As ToolStripMenuItem = CreateMenuItemDigDown(folderMenu, subfolderName, folderN)

                        For Each shortcut As String In My.Computer.FileSystem.GetFiles(folderN)
                            CreateMenuItem(subfolderMenu, Path.GetFileNameWithoutExtension(shortcut), shortcut) 'create NOT digdown (nested two levels in)
                        Next

                        'Determine if a triple level directory is detected here. Then a nested within a nested is needed.
                        Dim thirdLevelDirCount As Integer = 0
                        ' Third-level folders are counted first. A count of zero jumps straight to
                        ' nexttier, skipping the deep dive for this subfolder only.
                        Log("Checking for triple level directories...")
                        For Each thirdLevelDir As String In My.Computer.FileSystem.GetDirectories(folderN)
                            Log("Checking for triple level directories..." & thirdLevelDir)
                            thirdLevelDirCount = thirdLevelDirCount + 1
                        Next
                        If thirdLevelDirCount = 0 Then
                            Log("Checking for triple level directories...none found")
                            ' The jump lands on the label just before Next, so the loop moves on
                            ' to the next subfolder.
                            GoTo nexttier
                        End If

                        'digdown the tier, aka do the next tier down to see if there is a file or folder..
                        For Each thirdLevelDir As String In My.Computer.FileSystem.GetDirectories(folderN)
                            Log("Deep dive: " & thirdLevelDir & " [[[[IN DIR]]]] " & folderN)
                            ' The name is built by removing the programs prefix, then the top
                            ' folder's text, then every backslash. For example, "Tools\Sub\Deep"
                            ' becomes "\Sub\Deep" and then "SubDeep".
                            Dim thirdLevelName = thirdLevelDir.Replace(programsDir, Nothing)
                            thirdLevelName = thirdLevelName.Replace(folderMenu.Text, Nothing)
                            thirdLevelName = thirdLevelName.Replace("\", Nothing)

                            'this will break anytime a mainmenu > submenu > submenu2next_one
                            Dim thirdLevelMenu As ToolStripMenuItem = CreateMenuItemDigDown(subfolderMenu, thirdLevelName, thirdLevelDir)

                            For Each shortcut As String In My.Computer.FileSystem.GetFiles(thirdLevelDir)
                                Log("Deep dive file discovery: " & shortcut & " [[[[IN DIR]]]] " & thirdLevelDir)
                                CreateMenuItem(thirdLevelMenu, Path.GetFileNameWithoutExtension(shortcut), shortcut) 'create NOT digdown (nested two levels in)
                            Next
                        Next
nexttier:
                    Next
                End If
            Next


        Catch ex As Exception
            ' Failures in the per-user scan are logged and passed to ICEngine.errorHandler under
            ' the same "DigDown" label as the all-users scan.
            Log("Caught error whilst digging down. " & ex.Message)
            ICEngine.errorHandler("DigDown", ex.Message)
        End Try

        Instigator.curstat.Text = "Preparing..."

        'handles show/hide of vmware tools inside tray
        If ICEngine.CheckForFile("C:\Program Files\VMware\VMware Tools\vmtoolsd.exe") Then
            ' The tray item is shown whenever the executable exists, even if reading its icon
            ' fails below.
            vmwaretoolstray.Visible = True
            Try
                ' The associated icon is converted to a bitmap because a tool strip item's Image
                ' takes an Image, not an Icon.
                Dim VMObjectIcon As Icon = Icon.ExtractAssociatedIcon("C:\Program Files\VMware\VMware Tools\vmtoolsd.exe")
                Dim VMBMP As Image = VMObjectIcon.ToBitmap
                vmwaretoolstray.Image = VMBMP
            Catch ex As Exception

            End Try

        Else
            ' Without the executable, the tray item is hidden so it cannot be used.
            vmwaretoolstray.Visible = False
        End If

    End Sub


End Class
