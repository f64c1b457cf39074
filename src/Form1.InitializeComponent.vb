Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.crtimer = New System.Windows.Forms.Timer(Me.components)
        Me.netchecker = New System.Windows.Forms.Timer(Me.components)
        Me.procCheck = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CoreGUIDockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.applauncher = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CoreGUIUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuArt = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuBenchmarking = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuBusiness = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCoreGUI = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDevelopment = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDiagnostics = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDiskManagement = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFileAndCompression = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuGames = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHWControl = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInternet = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuNetwork = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuOffice = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTextEditor = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSecurity = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuUPS = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP2P = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVideo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUIFileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsFileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUITaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsTaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLSILSA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElterioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FmgrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModularityMenu_TaskManager = New System.Windows.Forms.ToolStripMenuItem()
        Me.TasklistzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageInstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevBuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevAppHostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskzchooseactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RpgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModularityTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fmgrv3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cguiupdappmenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkAdaptersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.hpiloconsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecurityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AVToolkitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AVDetectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AVMonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUISettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetroSettingsmssettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermianlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoIdeaCLIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.resChecker = New System.Windows.Forms.Timer(Me.components)
        Me.LuiHandler = New System.Windows.Forms.Timer(Me.components)
        Me.AutoUpdateCheck = New System.Windows.Forms.Timer(Me.components)
        Me.AppMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.switch2Priv = New System.Windows.Forms.Timer(Me.components)
        Me.CGUISYSPROTSVC = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.crtm = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.curscrnres = New System.Windows.Forms.ToolStripLabel()
        Me.updatenotif = New System.Windows.Forms.ToolStripLabel()
        Me.avmondock = New System.Windows.Forms.ToolStripButton()
        Me.curnet = New System.Windows.Forms.ToolStripLabel()
        Me.vmwaretoolstray = New System.Windows.Forms.ToolStripButton()
        Me.batmon = New System.Windows.Forms.ToolStripButton()
        Me.debugwarningnotif = New System.Windows.Forms.ToolStripButton()
        Me.UpdateAvailable = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.batman = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartWRSAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WRSAPollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.AppMenu.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        'crtimer
        Me.crtimer.Interval = 1000
        'netchecker
        Me.netchecker.Enabled = True
        Me.netchecker.Interval = 50000
        'procCheck
        Me.procCheck.Interval = 5000
        'ToolStrip1
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.applauncher})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(114, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "COREGUI"
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIDockToolStripMenuItem, Me.ToolStripMenuItem15, Me.ToolStripMenuItem10, Me.DockSettingsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 92)
        'CoreGUIDockToolStripMenuItem
        Me.CoreGUIDockToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIDockToolStripMenuItem.Enabled = False
        Me.CoreGUIDockToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.CoreGUIDockToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIDockToolStripMenuItem.Name = "CoreGUIDockToolStripMenuItem"
        Me.CoreGUIDockToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.CoreGUIDockToolStripMenuItem.Text = "CoreGUI Dock"
        'ToolStripMenuItem15
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem15.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem15.Text = "Use PrivTB"
        'ToolStripMenuItem10
        Me.ToolStripMenuItem10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem10.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem10.Text = "Task Manager"
        'DockSettingsToolStripMenuItem
        Me.DockSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DockSettingsToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.DockSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DockSettingsToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.DockSettingsToolStripMenuItem.Name = "DockSettingsToolStripMenuItem"
        Me.DockSettingsToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.DockSettingsToolStripMenuItem.Text = "Dock Settings"
        'applauncher
        Me.applauncher.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIUserToolStripMenuItem, Me.ToolStripMenuItem54, Me.ToolStripMenuItem27, Me.FileExplorerToolStripMenuItem, Me.RunProgramToolStripMenuItem, Me.TaskManagerToolStripMenuItem, Me.ToolStripMenuItem18, Me.SystemToolStripMenuItem, Me.ToolStripMenuItem47, Me.NetworkToolStripMenuItem, Me.ToolStripMenuItem26, Me.SecurityToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.TermianlToolStripMenuItem, Me.ToolStripMenuItem5, Me.ExitToolStripMenuItem, Me.PowerToolStripMenuItem})
        Me.applauncher.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.applauncher.Image = My.Resources.Resources.APPlauncherglows
        Me.applauncher.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.applauncher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.applauncher.Name = "applauncher"
        Me.applauncher.Size = New System.Drawing.Size(80, 36)
        Me.applauncher.Text = "Apps"
        'CoreGUIUserToolStripMenuItem
        Me.CoreGUIUserToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIUserToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.CoreGUIUserToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIUserToolStripMenuItem.Name = "CoreGUIUserToolStripMenuItem"
        Me.CoreGUIUserToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.CoreGUIUserToolStripMenuItem.Text = "CoreGUI User"
        'ToolStripMenuItem54
        Me.ToolStripMenuItem54.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem54.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuArt, Me.MenuAudio, Me.MenuBenchmarking, Me.MenuBusiness, Me.MenuCoreGUI, Me.MenuDevelopment, Me.MenuDiagnostics, Me.MenuDiskManagement, Me.MenuFileAndCompression, Me.MenuGames, Me.MenuHWControl, Me.MenuInternet, Me.MenuNetwork, Me.MenuOffice, Me.MenuTextEditor, Me.MenuSecurity, Me.MenuUPS, Me.MenuP2P, Me.MenuVideo, Me.MenuSystem})
        Me.ToolStripMenuItem54.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem54.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem54.Image = My.Resources.Resources.APPlauncherglows
        Me.ToolStripMenuItem54.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(324, 38)
        Me.ToolStripMenuItem54.Text = "Applications"
        'MenuArt
        Me.MenuArt.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuArt.ForeColor = System.Drawing.Color.White
        Me.MenuArt.Image = CType(resources.GetObject("MenuArt.Image"), System.Drawing.Image)
        Me.MenuArt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuArt.Name = "MenuArt"
        Me.MenuArt.Size = New System.Drawing.Size(371, 38)
        Me.MenuArt.Text = "Art && Graphics"
        'MenuAudio
        Me.MenuAudio.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuAudio.ForeColor = System.Drawing.Color.White
        Me.MenuAudio.Image = CType(resources.GetObject("MenuAudio.Image"), System.Drawing.Image)
        Me.MenuAudio.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuAudio.Name = "MenuAudio"
        Me.MenuAudio.Size = New System.Drawing.Size(371, 38)
        Me.MenuAudio.Text = "Audio"
        'MenuBenchmarking
        Me.MenuBenchmarking.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuBenchmarking.ForeColor = System.Drawing.Color.White
        Me.MenuBenchmarking.Image = CType(resources.GetObject("MenuBenchmarking.Image"), System.Drawing.Image)
        Me.MenuBenchmarking.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuBenchmarking.Name = "MenuBenchmarking"
        Me.MenuBenchmarking.Size = New System.Drawing.Size(371, 38)
        Me.MenuBenchmarking.Text = "Benchmarking"
        'MenuBusiness
        Me.MenuBusiness.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuBusiness.ForeColor = System.Drawing.Color.White
        Me.MenuBusiness.Image = CType(resources.GetObject("MenuBusiness.Image"), System.Drawing.Image)
        Me.MenuBusiness.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuBusiness.Name = "MenuBusiness"
        Me.MenuBusiness.Size = New System.Drawing.Size(371, 38)
        Me.MenuBusiness.Text = "Business"
        'MenuCoreGUI
        Me.MenuCoreGUI.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuCoreGUI.ForeColor = System.Drawing.Color.White
        Me.MenuCoreGUI.Image = CType(resources.GetObject("MenuCoreGUI.Image"), System.Drawing.Image)
        Me.MenuCoreGUI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuCoreGUI.Name = "MenuCoreGUI"
        Me.MenuCoreGUI.Size = New System.Drawing.Size(371, 38)
        Me.MenuCoreGUI.Text = "CoreGUI"
        'MenuDevelopment
        Me.MenuDevelopment.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuDevelopment.ForeColor = System.Drawing.Color.White
        Me.MenuDevelopment.Image = CType(resources.GetObject("MenuDevelopment.Image"), System.Drawing.Image)
        Me.MenuDevelopment.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuDevelopment.Name = "MenuDevelopment"
        Me.MenuDevelopment.Size = New System.Drawing.Size(371, 38)
        Me.MenuDevelopment.Text = "Development && Programming"
        'MenuDiagnostics
        Me.MenuDiagnostics.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuDiagnostics.ForeColor = System.Drawing.Color.White
        Me.MenuDiagnostics.Image = CType(resources.GetObject("MenuDiagnostics.Image"), System.Drawing.Image)
        Me.MenuDiagnostics.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuDiagnostics.Name = "MenuDiagnostics"
        Me.MenuDiagnostics.Size = New System.Drawing.Size(371, 38)
        Me.MenuDiagnostics.Text = "Diagnostics"
        'MenuDiskManagement
        Me.MenuDiskManagement.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuDiskManagement.ForeColor = System.Drawing.Color.White
        Me.MenuDiskManagement.Image = CType(resources.GetObject("MenuDiskManagement.Image"), System.Drawing.Image)
        Me.MenuDiskManagement.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuDiskManagement.Name = "MenuDiskManagement"
        Me.MenuDiskManagement.Size = New System.Drawing.Size(371, 38)
        Me.MenuDiskManagement.Text = "Disk Management"
        'MenuFileAndCompression
        Me.MenuFileAndCompression.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuFileAndCompression.ForeColor = System.Drawing.Color.White
        Me.MenuFileAndCompression.Image = CType(resources.GetObject("MenuFileAndCompression.Image"), System.Drawing.Image)
        Me.MenuFileAndCompression.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuFileAndCompression.Name = "MenuFileAndCompression"
        Me.MenuFileAndCompression.Size = New System.Drawing.Size(371, 38)
        Me.MenuFileAndCompression.Text = "File && Compression"
        'MenuGames
        Me.MenuGames.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuGames.ForeColor = System.Drawing.Color.White
        Me.MenuGames.Image = CType(resources.GetObject("MenuGames.Image"), System.Drawing.Image)
        Me.MenuGames.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuGames.Name = "MenuGames"
        Me.MenuGames.Size = New System.Drawing.Size(371, 38)
        Me.MenuGames.Text = "Games"
        'MenuHWControl
        Me.MenuHWControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuHWControl.ForeColor = System.Drawing.Color.White
        Me.MenuHWControl.Image = CType(resources.GetObject("MenuHWControl.Image"), System.Drawing.Image)
        Me.MenuHWControl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuHWControl.Name = "MenuHWControl"
        Me.MenuHWControl.Size = New System.Drawing.Size(371, 38)
        Me.MenuHWControl.Text = "Hardware Control"
        'MenuInternet
        Me.MenuInternet.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuInternet.ForeColor = System.Drawing.Color.White
        Me.MenuInternet.Image = CType(resources.GetObject("MenuInternet.Image"), System.Drawing.Image)
        Me.MenuInternet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuInternet.Name = "MenuInternet"
        Me.MenuInternet.Size = New System.Drawing.Size(371, 38)
        Me.MenuInternet.Text = "Internet"
        'MenuNetwork
        Me.MenuNetwork.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuNetwork.ForeColor = System.Drawing.Color.White
        Me.MenuNetwork.Image = CType(resources.GetObject("MenuNetwork.Image"), System.Drawing.Image)
        Me.MenuNetwork.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuNetwork.Name = "MenuNetwork"
        Me.MenuNetwork.Size = New System.Drawing.Size(371, 38)
        Me.MenuNetwork.Text = "Network"
        'MenuOffice
        Me.MenuOffice.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuOffice.ForeColor = System.Drawing.Color.White
        Me.MenuOffice.Name = "MenuOffice"
        Me.MenuOffice.Size = New System.Drawing.Size(371, 38)
        Me.MenuOffice.Text = "Office"
        'MenuTextEditor
        Me.MenuTextEditor.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuTextEditor.ForeColor = System.Drawing.Color.White
        Me.MenuTextEditor.Image = CType(resources.GetObject("MenuTextEditor.Image"), System.Drawing.Image)
        Me.MenuTextEditor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuTextEditor.Name = "MenuTextEditor"
        Me.MenuTextEditor.Size = New System.Drawing.Size(371, 38)
        Me.MenuTextEditor.Text = "Text Editors"
        'MenuSecurity
        Me.MenuSecurity.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuSecurity.ForeColor = System.Drawing.Color.White
        Me.MenuSecurity.Image = CType(resources.GetObject("MenuSecurity.Image"), System.Drawing.Image)
        Me.MenuSecurity.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuSecurity.Name = "MenuSecurity"
        Me.MenuSecurity.Size = New System.Drawing.Size(371, 38)
        Me.MenuSecurity.Text = "Security"
        'MenuUPS
        Me.MenuUPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuUPS.ForeColor = System.Drawing.Color.White
        Me.MenuUPS.Image = CType(resources.GetObject("MenuUPS.Image"), System.Drawing.Image)
        Me.MenuUPS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuUPS.Name = "MenuUPS"
        Me.MenuUPS.Size = New System.Drawing.Size(371, 38)
        Me.MenuUPS.Text = "UPS Configuration"
        'MenuP2P
        Me.MenuP2P.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuP2P.ForeColor = System.Drawing.Color.White
        Me.MenuP2P.Image = CType(resources.GetObject("MenuP2P.Image"), System.Drawing.Image)
        Me.MenuP2P.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuP2P.Name = "MenuP2P"
        Me.MenuP2P.Size = New System.Drawing.Size(371, 38)
        Me.MenuP2P.Text = "P2P"
        'MenuVideo
        Me.MenuVideo.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuVideo.ForeColor = System.Drawing.Color.White
        Me.MenuVideo.Image = CType(resources.GetObject("MenuVideo.Image"), System.Drawing.Image)
        Me.MenuVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuVideo.Name = "MenuVideo"
        Me.MenuVideo.Size = New System.Drawing.Size(371, 38)
        Me.MenuVideo.Text = "Video"
        'MenuSystem
        Me.MenuSystem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MenuSystem.ForeColor = System.Drawing.Color.White
        Me.MenuSystem.Image = CType(resources.GetObject("MenuSystem.Image"), System.Drawing.Image)
        Me.MenuSystem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuSystem.Name = "MenuSystem"
        Me.MenuSystem.Size = New System.Drawing.Size(371, 38)
        Me.MenuSystem.Text = "System"
        'ToolStripMenuItem27
        Me.ToolStripMenuItem27.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem27.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem27.Image = My.Resources.Resources.APPlauncherglows
        Me.ToolStripMenuItem27.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(324, 38)
        Me.ToolStripMenuItem27.Text = "System Start Menu"
        'FileExplorerToolStripMenuItem
        Me.FileExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FileExplorerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIFileExplorerToolStripMenuItem, Me.WindowsFileExplorerToolStripMenuItem})
        Me.FileExplorerToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.FileExplorerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FileExplorerToolStripMenuItem.Image = My.Resources.Resources.fmgrv2
        Me.FileExplorerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        'CoreGUIFileExplorerToolStripMenuItem
        Me.CoreGUIFileExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIFileExplorerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIFileExplorerToolStripMenuItem.Image = My.Resources.Resources.cguitranspa
        Me.CoreGUIFileExplorerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoreGUIFileExplorerToolStripMenuItem.Name = "CoreGUIFileExplorerToolStripMenuItem"
        Me.CoreGUIFileExplorerToolStripMenuItem.Size = New System.Drawing.Size(327, 38)
        Me.CoreGUIFileExplorerToolStripMenuItem.Text = "CoreGUI File Explorer"
        'WindowsFileExplorerToolStripMenuItem
        Me.WindowsFileExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.WindowsFileExplorerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.WindowsFileExplorerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.WindowsFileExplorerToolStripMenuItem.Name = "WindowsFileExplorerToolStripMenuItem"
        Me.WindowsFileExplorerToolStripMenuItem.Size = New System.Drawing.Size(327, 38)
        Me.WindowsFileExplorerToolStripMenuItem.Text = "Windows File Explorer"
        'RunProgramToolStripMenuItem
        Me.RunProgramToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RunProgramToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.RunProgramToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RunProgramToolStripMenuItem.Image = My.Resources.Resources.packmangrinst
        Me.RunProgramToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RunProgramToolStripMenuItem.Name = "RunProgramToolStripMenuItem"
        Me.RunProgramToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.RunProgramToolStripMenuItem.Text = "Run Program"
        'TaskManagerToolStripMenuItem
        Me.TaskManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskManagerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUITaskManagerToolStripMenuItem, Me.WindowsTaskManagerToolStripMenuItem})
        Me.TaskManagerToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.TaskManagerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TaskManagerToolStripMenuItem.Image = My.Resources.Resources.taskmgr32
        Me.TaskManagerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.TaskManagerToolStripMenuItem.Text = "Task Manager"
        'CoreGUITaskManagerToolStripMenuItem
        Me.CoreGUITaskManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUITaskManagerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUITaskManagerToolStripMenuItem.Image = CType(resources.GetObject("CoreGUITaskManagerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CoreGUITaskManagerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoreGUITaskManagerToolStripMenuItem.Name = "CoreGUITaskManagerToolStripMenuItem"
        Me.CoreGUITaskManagerToolStripMenuItem.Size = New System.Drawing.Size(316, 38)
        Me.CoreGUITaskManagerToolStripMenuItem.Text = "CoreGUI Task Manager"
        'WindowsTaskManagerToolStripMenuItem
        Me.WindowsTaskManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.WindowsTaskManagerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.WindowsTaskManagerToolStripMenuItem.Image = CType(resources.GetObject("WindowsTaskManagerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindowsTaskManagerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.WindowsTaskManagerToolStripMenuItem.Name = "WindowsTaskManagerToolStripMenuItem"
        Me.WindowsTaskManagerToolStripMenuItem.Size = New System.Drawing.Size(316, 38)
        Me.WindowsTaskManagerToolStripMenuItem.Text = "Windows Task Manager"
        'ToolStripMenuItem18
        Me.ToolStripMenuItem18.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.ToolStripMenuItem23, Me.ToolStripMenuItem46, Me.ToolStripMenuItem24, Me.ToolStripMenuItem21})
        Me.ToolStripMenuItem18.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem18.Image = My.Resources.Resources.r730_32
        Me.ToolStripMenuItem18.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(324, 38)
        Me.ToolStripMenuItem18.Text = "Server"
        'ToolStripMenuItem19
        Me.ToolStripMenuItem19.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem19.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem19.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem19.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem19.Text = "CoreGUI Server Manager"
        'ToolStripMenuItem23
        Me.ToolStripMenuItem23.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem23.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem23.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem23.Text = "CoreGUI Roles and Features"
        'ToolStripMenuItem46
        Me.ToolStripMenuItem46.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem46.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem50})
        Me.ToolStripMenuItem46.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem46.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem46.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem46.Text = "BMC, iLO and IMM"
        'ToolStripMenuItem50
        Me.ToolStripMenuItem50.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem50.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem50.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem50.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(404, 38)
        Me.ToolStripMenuItem50.Text = "HP iLO Configuration Utility"
        'ToolStripMenuItem24
        Me.ToolStripMenuItem24.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem45, Me.ToolStripLSILSA, Me.ToolStripMenuItem44})
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem24.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem24.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem24.Text = "Storage"
        'ToolStripMenuItem25
        Me.ToolStripMenuItem25.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem25.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem25.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(404, 38)
        Me.ToolStripMenuItem25.Text = "Data Deduplication"
        'ToolStripMenuItem45
        Me.ToolStripMenuItem45.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem45.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem45.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem45.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(404, 38)
        Me.ToolStripMenuItem45.Text = "HP Smart Storage Manager"
        'ToolStripLSILSA
        Me.ToolStripLSILSA.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripLSILSA.ForeColor = System.Drawing.Color.White
        Me.ToolStripLSILSA.Image = My.Resources.Resources.dedupeman
        Me.ToolStripLSILSA.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLSILSA.Name = "ToolStripLSILSA"
        Me.ToolStripLSILSA.Size = New System.Drawing.Size(404, 38)
        Me.ToolStripLSILSA.Text = "LSI Storage Authority"
        'ToolStripMenuItem44
        Me.ToolStripMenuItem44.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem44.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem44.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem44.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(404, 38)
        Me.ToolStripMenuItem44.Text = "LSI MegaRAID Storage Manager"
        'ToolStripMenuItem21
        Me.ToolStripMenuItem21.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem21.Image = My.Resources.Resources.cmd3
        Me.ToolStripMenuItem21.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem21.Text = "Server Configuration (SCONFIG)"
        'SystemToolStripMenuItem
        Me.SystemToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIToolStripMenuItem, Me.cguiupdappmenu, Me.ToolStripMenuItem9, Me.ToolStripMenuItem17, Me.ToolStripMenuItem48, Me.ToolStripMenuItem58, Me.ToolStripMenuItem29, Me.ToolStripMenuItem40, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.SystemLogToolStripMenuItem})
        Me.SystemToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.SystemToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SystemToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.SystemToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.SystemToolStripMenuItem.Text = "Core-GUI Utilities"
        'CoreGUIToolStripMenuItem
        Me.CoreGUIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CoreGUIToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CoreGUIToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CoreGUIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElterioToolStripMenuItem, Me.ActivateProcessToolStripMenuItem, Me.CoreSettingsToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem6, Me.DownloadToolToolStripMenuItem, Me.F1ToolStripMenuItem, Me.FmgrToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem2, Me.ModularityMenu_TaskManager, Me.TasklistzToolStripMenuItem, Me.PackageInstToolStripMenuItem, Me.ToolStripMenuItem3, Me.DevBuildToolStripMenuItem, Me.DevAppHostToolStripMenuItem, Me.KprocToolStripMenuItem, Me.SprocToolStripMenuItem, Me.TaskzchooseactToolStripMenuItem, Me.RpgToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem16, Me.ToolStripMenuItem7, Me.ModularityTestToolStripMenuItem, Me.Fmgrv3ToolStripMenuItem})
        Me.CoreGUIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreGUIToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoreGUIToolStripMenuItem.Name = "CoreGUIToolStripMenuItem"
        Me.CoreGUIToolStripMenuItem.Size = New System.Drawing.Size(426, 38)
        Me.CoreGUIToolStripMenuItem.Text = "CoreGUI Debug Control Panel"
        Me.CoreGUIToolStripMenuItem.Visible = False
        'ElterioToolStripMenuItem
        Me.ElterioToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ElterioToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ElterioToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ElterioToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ElterioToolStripMenuItem.Name = "ElterioToolStripMenuItem"
        Me.ElterioToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.ElterioToolStripMenuItem.Text = "Elterio NT Authority Power Management"
        Me.ElterioToolStripMenuItem.Visible = False
        'ActivateProcessToolStripMenuItem
        Me.ActivateProcessToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ActivateProcessToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ActivateProcessToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ActivateProcessToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ActivateProcessToolStripMenuItem.Name = "ActivateProcessToolStripMenuItem"
        Me.ActivateProcessToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.ActivateProcessToolStripMenuItem.Text = "Apply Dock Policy"
        'CoreSettingsToolStripMenuItem
        Me.CoreSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CoreSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CoreSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreSettingsToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreSettingsToolStripMenuItem.Name = "CoreSettingsToolStripMenuItem"
        Me.CoreSettingsToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.CoreSettingsToolStripMenuItem.Text = "CoreSettings"
        'ToolStripMenuItem8
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem8.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem8.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem8.Text = "CoreSettings V2"
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem6.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem6.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem6.Text = "Configuration Editor"
        'DownloadToolToolStripMenuItem
        Me.DownloadToolToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DownloadToolToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DownloadToolToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolToolStripMenuItem.Image = My.Resources.Resources.backupicon
        Me.DownloadToolToolStripMenuItem.Name = "DownloadToolToolStripMenuItem"
        Me.DownloadToolToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.DownloadToolToolStripMenuItem.Text = "Download-Tool"
        'F1ToolStripMenuItem
        Me.F1ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.F1ToolStripMenuItem.BackgroundImage = CType(resources.GetObject("F1ToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.F1ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.F1ToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.F1ToolStripMenuItem.Name = "F1ToolStripMenuItem"
        Me.F1ToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.F1ToolStripMenuItem.Text = "F1-Taskbar"
        'FmgrToolStripMenuItem
        Me.FmgrToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FmgrToolStripMenuItem.BackgroundImage = CType(resources.GetObject("FmgrToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.FmgrToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FmgrToolStripMenuItem.Image = My.Resources.Resources.dirq
        Me.FmgrToolStripMenuItem.Name = "FmgrToolStripMenuItem"
        Me.FmgrToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.FmgrToolStripMenuItem.Text = "File Manager V1"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem4.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem4.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.fmgrv2
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem4.Text = "File Manager V2"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem2.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.deleteup
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem2.Text = "File Manager based Application Launcher Utility"
        'ModularityMenu_TaskManager
        Me.ModularityMenu_TaskManager.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ModularityMenu_TaskManager.BackgroundImage = CType(resources.GetObject("ModularityMenu_TaskManager.BackgroundImage"), System.Drawing.Image)
        Me.ModularityMenu_TaskManager.ForeColor = System.Drawing.Color.White
        Me.ModularityMenu_TaskManager.Image = My.Resources.Resources.taskmgr
        Me.ModularityMenu_TaskManager.Name = "ModularityMenu_TaskManager"
        Me.ModularityMenu_TaskManager.Size = New System.Drawing.Size(597, 28)
        Me.ModularityMenu_TaskManager.Text = "Task Manager (Modularity)"
        'TasklistzToolStripMenuItem
        Me.TasklistzToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TasklistzToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TasklistzToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TasklistzToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TasklistzToolStripMenuItem.Image = My.Resources.Resources.taskmgr
        Me.TasklistzToolStripMenuItem.Name = "TasklistzToolStripMenuItem"
        Me.TasklistzToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.TasklistzToolStripMenuItem.Text = "Task Manager"
        'PackageInstToolStripMenuItem
        Me.PackageInstToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackageInstToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PackageInstToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PackageInstToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackageInstToolStripMenuItem.Image = My.Resources.Resources.packmangrinst
        Me.PackageInstToolStripMenuItem.Name = "PackageInstToolStripMenuItem"
        Me.PackageInstToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.PackageInstToolStripMenuItem.Text = "Package Installation Tool"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem3.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem3.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.pet300redone
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem3.Text = "Virtual Machine Detection Tool (32 bit)"
        'DevBuildToolStripMenuItem
        Me.DevBuildToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevBuildToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DevBuildToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DevBuildToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevBuildToolStripMenuItem.Name = "DevBuildToolStripMenuItem"
        Me.DevBuildToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.DevBuildToolStripMenuItem.Text = "DevBuild"
        'DevAppHostToolStripMenuItem
        Me.DevAppHostToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevAppHostToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DevAppHostToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DevAppHostToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevAppHostToolStripMenuItem.Image = My.Resources.Resources.noentry
        Me.DevAppHostToolStripMenuItem.Name = "DevAppHostToolStripMenuItem"
        Me.DevAppHostToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.DevAppHostToolStripMenuItem.Text = "DevAppHost"
        'KprocToolStripMenuItem
        Me.KprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.KprocToolStripMenuItem.BackgroundImage = CType(resources.GetObject("KprocToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.KprocToolStripMenuItem.Enabled = False
        Me.KprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.KprocToolStripMenuItem.Name = "KprocToolStripMenuItem"
        Me.KprocToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.KprocToolStripMenuItem.Text = "kproc"
        'SprocToolStripMenuItem
        Me.SprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SprocToolStripMenuItem.BackgroundImage = CType(resources.GetObject("SprocToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.SprocToolStripMenuItem.Enabled = False
        Me.SprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SprocToolStripMenuItem.Name = "SprocToolStripMenuItem"
        Me.SprocToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.SprocToolStripMenuItem.Text = "sproc"
        'TaskzchooseactToolStripMenuItem
        Me.TaskzchooseactToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskzchooseactToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TaskzchooseactToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TaskzchooseactToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TaskzchooseactToolStripMenuItem.Image = My.Resources.Resources.noentry
        Me.TaskzchooseactToolStripMenuItem.Name = "TaskzchooseactToolStripMenuItem"
        Me.TaskzchooseactToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.TaskzchooseactToolStripMenuItem.Text = "TaskZ Choose Action"
        'RpgToolStripMenuItem
        Me.RpgToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RpgToolStripMenuItem.BackgroundImage = CType(resources.GetObject("RpgToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.RpgToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RpgToolStripMenuItem.Name = "RpgToolStripMenuItem"
        Me.RpgToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.RpgToolStripMenuItem.Text = "rpg"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.settings
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem1.Text = "Event Viewer"
        'ToolStripMenuItem16
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem16.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem16.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.wine16
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem16.Text = "Wine Environment Detection Tool"
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem7.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem7.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem7.Text = "Open With Runtime Application"
        'ModularityTestToolStripMenuItem
        Me.ModularityTestToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ModularityTestToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ModularityTestToolStripMenuItem.Name = "ModularityTestToolStripMenuItem"
        Me.ModularityTestToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.ModularityTestToolStripMenuItem.Text = "ModularityTest"
        'Fmgrv3ToolStripMenuItem
        Me.Fmgrv3ToolStripMenuItem.Name = "Fmgrv3ToolStripMenuItem"
        Me.Fmgrv3ToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.Fmgrv3ToolStripMenuItem.Text = "fmgrv3"
        'cguiupdappmenu
        Me.cguiupdappmenu.BackgroundImage = My.Resources.Resources.cwTB1
        Me.cguiupdappmenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cguiupdappmenu.ForeColor = System.Drawing.Color.White
        Me.cguiupdappmenu.Image = My.Resources.Resources.UpdateIcon
        Me.cguiupdappmenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cguiupdappmenu.Name = "cguiupdappmenu"
        Me.cguiupdappmenu.Size = New System.Drawing.Size(426, 38)
        Me.cguiupdappmenu.Text = "CoreGUI Manual Updater"
        Me.cguiupdappmenu.Visible = False
        'ToolStripMenuItem9
        Me.ToolStripMenuItem9.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem9.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.UpdateIcon
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem9.Text = "AutomaticaUPD"
        Me.ToolStripMenuItem9.Visible = False
        'ToolStripMenuItem17
        Me.ToolStripMenuItem17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem17.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem17.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem17.Image = My.Resources.Resources.coreguiicon
        Me.ToolStripMenuItem17.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem17.Text = "F2"
        Me.ToolStripMenuItem17.Visible = False
        'ToolStripMenuItem48
        Me.ToolStripMenuItem48.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem48.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem48.Image = My.Resources.Resources.taskmgr32
        Me.ToolStripMenuItem48.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem48.Text = "dvdplay (Windows Media Player)"
        'ToolStripMenuItem58
        Me.ToolStripMenuItem58.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem58.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem58.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem58.Image = My.Resources.Resources.cmd3
        Me.ToolStripMenuItem58.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem58.Text = "opmv2"
        'ToolStripMenuItem29
        Me.ToolStripMenuItem29.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem29.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem29.Image = My.Resources.Resources.cmd3
        Me.ToolStripMenuItem29.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem29.Text = "MD5-This"
        'ToolStripMenuItem40
        Me.ToolStripMenuItem40.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem40.Checked = True
        Me.ToolStripMenuItem40.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ToolStripMenuItem40.Enabled = False
        Me.ToolStripMenuItem40.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem40.Image = My.Resources.Resources.taskmgr32
        Me.ToolStripMenuItem40.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem40.Text = "CoreGUI Notespad"
        'ToolStripMenuItem55
        Me.ToolStripMenuItem55.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem55.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem55.Image = My.Resources.Resources.taskmgr32
        Me.ToolStripMenuItem55.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem55.Text = "f1health"
        'ToolStripMenuItem56
        Me.ToolStripMenuItem56.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem56.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem56.Image = My.Resources.Resources.taskmgr32
        Me.ToolStripMenuItem56.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem56.Text = "Test Center"
        'ToolStripMenuItem57
        Me.ToolStripMenuItem57.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripMenuItem57.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem57.Image = My.Resources.Resources.deskres32
        Me.ToolStripMenuItem57.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(426, 38)
        Me.ToolStripMenuItem57.Text = "Redraw Screen (Windows Core)"
        'SystemLogToolStripMenuItem
        Me.SystemLogToolStripMenuItem.BackgroundImage = My.Resources.Resources.PrivTB
        Me.SystemLogToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SystemLogToolStripMenuItem.Image = My.Resources.Resources.taskmgr32
        Me.SystemLogToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SystemLogToolStripMenuItem.Name = "SystemLogToolStripMenuItem"
        Me.SystemLogToolStripMenuItem.Size = New System.Drawing.Size(426, 38)
        Me.SystemLogToolStripMenuItem.Text = "System Log"
        'ToolStripMenuItem47
        Me.ToolStripMenuItem47.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem47.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem49, Me.ToolStripMenuItem52})
        Me.ToolStripMenuItem47.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem47.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem47.Image = My.Resources.Resources.iconframework
        Me.ToolStripMenuItem47.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(324, 38)
        Me.ToolStripMenuItem47.Text = "DirectX Diagnostics"
        'ToolStripMenuItem49
        Me.ToolStripMenuItem49.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem49.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem49.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(311, 28)
        Me.ToolStripMenuItem49.Text = "DirectX Control Panel"
        'ToolStripMenuItem52
        Me.ToolStripMenuItem52.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem52.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem52.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(311, 28)
        Me.ToolStripMenuItem52.Text = "DirectX Diagnostics"
        'NetworkToolStripMenuItem
        Me.NetworkToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadToolStripMenuItem, Me.ToolStripMenuItem28, Me.ToolStripMenuItem39, Me.NetworkSettingsToolStripMenuItem, Me.ToolStripMenuItem51, Me.NetworkAdaptersToolStripMenuItem, Me.OpenSMToolStripMenuItem})
        Me.NetworkToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.NetworkToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NetworkToolStripMenuItem.Image = My.Resources.Resources.networkConnection
        Me.NetworkToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetworkToolStripMenuItem.Name = "NetworkToolStripMenuItem"
        Me.NetworkToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.NetworkToolStripMenuItem.Text = "Network"
        'DownloadToolStripMenuItem
        Me.DownloadToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DownloadToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DownloadToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolStripMenuItem.Image = My.Resources.Resources.backupicon
        Me.DownloadToolStripMenuItem.Name = "DownloadToolStripMenuItem"
        Me.DownloadToolStripMenuItem.Size = New System.Drawing.Size(305, 38)
        Me.DownloadToolStripMenuItem.Text = "Download"
        'ToolStripMenuItem28
        Me.ToolStripMenuItem28.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem28.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem28.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem28.Image = My.Resources.Resources.GoodNetworkConnection
        Me.ToolStripMenuItem28.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(305, 38)
        Me.ToolStripMenuItem28.Text = "Flush DNS"
        'ToolStripMenuItem39
        Me.ToolStripMenuItem39.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem39.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem39.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem39.Image = My.Resources.Resources.GoodNetworkConnection
        Me.ToolStripMenuItem39.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(305, 38)
        Me.ToolStripMenuItem39.Text = "IP Config"
        'NetworkSettingsToolStripMenuItem
        Me.NetworkSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkSettingsToolStripMenuItem.Image = My.Resources.Resources.GoodNetworkConnection
        Me.NetworkSettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetworkSettingsToolStripMenuItem.Name = "NetworkSettingsToolStripMenuItem"
        Me.NetworkSettingsToolStripMenuItem.Size = New System.Drawing.Size(305, 38)
        Me.NetworkSettingsToolStripMenuItem.Text = "Network Settings"
        'ToolStripMenuItem51
        Me.ToolStripMenuItem51.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem51.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem51.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem51.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem51.Image = My.Resources.Resources.netman
        Me.ToolStripMenuItem51.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(305, 38)
        Me.ToolStripMenuItem51.Text = "iSCSI Control Panel"
        'NetworkAdaptersToolStripMenuItem
        Me.NetworkAdaptersToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkAdaptersToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkAdaptersToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkAdaptersToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkAdaptersToolStripMenuItem.Image = My.Resources.Resources.netman
        Me.NetworkAdaptersToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetworkAdaptersToolStripMenuItem.Name = "NetworkAdaptersToolStripMenuItem"
        Me.NetworkAdaptersToolStripMenuItem.Size = New System.Drawing.Size(305, 38)
        Me.NetworkAdaptersToolStripMenuItem.Text = "Network Adapters"
        'OpenSMToolStripMenuItem
        Me.OpenSMToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OpenSMToolStripMenuItem.BackgroundImage = CType(resources.GetObject("OpenSMToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.OpenSMToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OpenSMToolStripMenuItem.Image = My.Resources.Resources.netcard
        Me.OpenSMToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenSMToolStripMenuItem.Name = "OpenSMToolStripMenuItem"
        Me.OpenSMToolStripMenuItem.Size = New System.Drawing.Size(305, 38)
        Me.OpenSMToolStripMenuItem.Text = "OpenSM"
        Me.OpenSMToolStripMenuItem.Visible = False
        'ToolStripMenuItem26
        Me.ToolStripMenuItem26.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.hpiloconsMenuItem, Me.ToolStripMenuItem36, Me.ToolStripMenuItem38})
        Me.ToolStripMenuItem26.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem26.Image = My.Resources.Resources.ilo32
        Me.ToolStripMenuItem26.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(324, 38)
        Me.ToolStripMenuItem26.Text = "Remote Administration"
        'hpiloconsMenuItem
        Me.hpiloconsMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.hpiloconsMenuItem.Enabled = False
        Me.hpiloconsMenuItem.ForeColor = System.Drawing.Color.White
        Me.hpiloconsMenuItem.Image = My.Resources.Resources.ilo32
        Me.hpiloconsMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.hpiloconsMenuItem.Name = "hpiloconsMenuItem"
        Me.hpiloconsMenuItem.Size = New System.Drawing.Size(327, 38)
        Me.hpiloconsMenuItem.Text = "HPE iLO Console"
        'ToolStripMenuItem36
        Me.ToolStripMenuItem36.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem36.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem41, Me.ToolStripMenuItem43, Me.ToolStripMenuItem42, Me.ToolStripMenuItem37})
        Me.ToolStripMenuItem36.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem36.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem36.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(327, 38)
        Me.ToolStripMenuItem36.Text = "IBM POWER"
        'ToolStripMenuItem41
        Me.ToolStripMenuItem41.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem41.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem41.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem41.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(239, 38)
        Me.ToolStripMenuItem41.Text = "Telnet"
        'ToolStripMenuItem43
        Me.ToolStripMenuItem43.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem43.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem43.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem43.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(239, 38)
        Me.ToolStripMenuItem43.Text = "HyperTerminal"
        'ToolStripMenuItem42
        Me.ToolStripMenuItem42.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem42.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem42.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem42.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(239, 38)
        Me.ToolStripMenuItem42.Text = "PutTTY"
        'ToolStripMenuItem37
        Me.ToolStripMenuItem37.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem37.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem37.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem37.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(239, 38)
        Me.ToolStripMenuItem37.Text = "RealTerm"
        'ToolStripMenuItem38
        Me.ToolStripMenuItem38.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem38.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem38.Image = My.Resources.Resources.dedupeman
        Me.ToolStripMenuItem38.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(327, 38)
        Me.ToolStripMenuItem38.Text = "Remote Desktop Client"
        'SecurityToolStripMenuItem
        Me.SecurityToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SecurityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AVToolkitToolStripMenuItem, Me.AVDetectorToolStripMenuItem, Me.AVMonToolStripMenuItem})
        Me.SecurityToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.SecurityToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SecurityToolStripMenuItem.Image = My.Resources.Resources.avmonbad
        Me.SecurityToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SecurityToolStripMenuItem.Name = "SecurityToolStripMenuItem"
        Me.SecurityToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.SecurityToolStripMenuItem.Text = "Security"
        'AVToolkitToolStripMenuItem
        Me.AVToolkitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AVToolkitToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AVToolkitToolStripMenuItem.Image = My.Resources.Resources.avmonundert
        Me.AVToolkitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AVToolkitToolStripMenuItem.Name = "AVToolkitToolStripMenuItem"
        Me.AVToolkitToolStripMenuItem.Size = New System.Drawing.Size(261, 38)
        Me.AVToolkitToolStripMenuItem.Text = "Security Center"
        'AVDetectorToolStripMenuItem
        Me.AVDetectorToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AVDetectorToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AVDetectorToolStripMenuItem.Name = "AVDetectorToolStripMenuItem"
        Me.AVDetectorToolStripMenuItem.Size = New System.Drawing.Size(261, 38)
        Me.AVDetectorToolStripMenuItem.Text = "AV Detector"
        Me.AVDetectorToolStripMenuItem.Visible = False
        'AVMonToolStripMenuItem
        Me.AVMonToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AVMonToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AVMonToolStripMenuItem.Name = "AVMonToolStripMenuItem"
        Me.AVMonToolStripMenuItem.Size = New System.Drawing.Size(261, 38)
        Me.AVMonToolStripMenuItem.Text = "AVMon"
        Me.AVMonToolStripMenuItem.Visible = False
        'SettingsToolStripMenuItem
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.CoreGUISettingsToolStripMenuItem, Me.ToolStripMenuItem11, Me.MetroSettingsmssettingsToolStripMenuItem, Me.ToolStripMenuItem31, Me.ControlPanelToolStripMenuItem, Me.ToolStripMenuItem33, Me.ToolStripMenuItem35, Me.ToolStripMenuItem32, Me.ToolStripMenuItem30, Me.ToolStripMenuItem34, Me.ToolStripMenuItem53})
        Me.SettingsToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.SettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        'ToolStripMenuItem20
        Me.ToolStripMenuItem20.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem20.Image = My.Resources.Resources.coreguiicon
        Me.ToolStripMenuItem20.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem20.Text = "CSv4-Beta"
        Me.ToolStripMenuItem20.Visible = False
        'CoreGUISettingsToolStripMenuItem
        Me.CoreGUISettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUISettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUISettingsToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreGUISettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoreGUISettingsToolStripMenuItem.Name = "CoreGUISettingsToolStripMenuItem"
        Me.CoreGUISettingsToolStripMenuItem.Size = New System.Drawing.Size(448, 38)
        Me.CoreGUISettingsToolStripMenuItem.Text = "CoreGUI Settings"
        'ToolStripMenuItem11
        Me.ToolStripMenuItem11.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.coreguiicon
        Me.ToolStripMenuItem11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem11.Text = "CoreGUI Settings (Multithreaded)"
        'MetroSettingsmssettingsToolStripMenuItem
        Me.MetroSettingsmssettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MetroSettingsmssettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MetroSettingsmssettingsToolStripMenuItem.Image = My.Resources.Resources.gear24
        Me.MetroSettingsmssettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MetroSettingsmssettingsToolStripMenuItem.Name = "MetroSettingsmssettingsToolStripMenuItem"
        Me.MetroSettingsmssettingsToolStripMenuItem.Size = New System.Drawing.Size(448, 38)
        Me.MetroSettingsmssettingsToolStripMenuItem.Text = "Metro Settings (ms-settings)"
        'ToolStripMenuItem31
        Me.ToolStripMenuItem31.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem31.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem31.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem31.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem31.Text = "Certificate Management"
        'ControlPanelToolStripMenuItem
        Me.ControlPanelToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ControlPanelToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ControlPanelToolStripMenuItem.Image = My.Resources.Resources.controlpanelico
        Me.ControlPanelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Size = New System.Drawing.Size(448, 38)
        Me.ControlPanelToolStripMenuItem.Text = "Control Panel"
        'ToolStripMenuItem33
        Me.ToolStripMenuItem33.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem33.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem33.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem33.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem33.Text = "Computer Management"
        'ToolStripMenuItem35
        Me.ToolStripMenuItem35.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem35.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem35.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem35.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem35.Text = "Device Manager"
        'ToolStripMenuItem32
        Me.ToolStripMenuItem32.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem32.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem32.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem32.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem32.Text = "Disk Management"
        'ToolStripMenuItem30
        Me.ToolStripMenuItem30.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem30.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem30.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem30.Text = "Diskpart"
        'ToolStripMenuItem34
        Me.ToolStripMenuItem34.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem34.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem34.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem34.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem34.Text = "Event Viewer"
        'ToolStripMenuItem53
        Me.ToolStripMenuItem53.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem53.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem53.Image = My.Resources.Resources.controlpanelico
        Me.ToolStripMenuItem53.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(448, 38)
        Me.ToolStripMenuItem53.Text = "Local Users and Groups"
        'TermianlToolStripMenuItem
        Me.TermianlToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TermianlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdToolStripMenuItem, Me.NoIdeaCLIToolStripMenuItem})
        Me.TermianlToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.TermianlToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TermianlToolStripMenuItem.Image = My.Resources.Resources.cmd3
        Me.TermianlToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TermianlToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TermianlToolStripMenuItem.Name = "TermianlToolStripMenuItem"
        Me.TermianlToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.TermianlToolStripMenuItem.Text = "Terminal"
        'CmdToolStripMenuItem
        Me.CmdToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CmdToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CmdToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CmdToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CmdToolStripMenuItem.Image = My.Resources.Resources.cmd3
        Me.CmdToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdToolStripMenuItem.Name = "CmdToolStripMenuItem"
        Me.CmdToolStripMenuItem.Size = New System.Drawing.Size(250, 38)
        Me.CmdToolStripMenuItem.Text = "Command Prompt"
        'NoIdeaCLIToolStripMenuItem
        Me.NoIdeaCLIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NoIdeaCLIToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NoIdeaCLIToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NoIdeaCLIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NoIdeaCLIToolStripMenuItem.Image = My.Resources.Resources.pshell
        Me.NoIdeaCLIToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NoIdeaCLIToolStripMenuItem.Name = "NoIdeaCLIToolStripMenuItem"
        Me.NoIdeaCLIToolStripMenuItem.Size = New System.Drawing.Size(250, 38)
        Me.NoIdeaCLIToolStripMenuItem.Text = "Powershell"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem5.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.coreguiicon
        Me.ToolStripMenuItem5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(324, 38)
        Me.ToolStripMenuItem5.Text = "Restart CoreGUI"
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.power
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.ExitToolStripMenuItem.Text = "Exit"
        'PowerToolStripMenuItem
        Me.PowerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PowerToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.PowerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PowerToolStripMenuItem.Image = My.Resources.Resources.power
        Me.PowerToolStripMenuItem.Name = "PowerToolStripMenuItem"
        Me.PowerToolStripMenuItem.Size = New System.Drawing.Size(324, 38)
        Me.PowerToolStripMenuItem.Text = "Power"
        'resChecker
        Me.resChecker.Interval = 2000
        'LuiHandler
        Me.LuiHandler.Interval = 1000
        Me.LuiHandler.Tag = "0"
        'AutoUpdateCheck
        Me.AutoUpdateCheck.Interval = 4000
        'AppMenu
        Me.AppMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.AppMenu.Name = "ContextMenuStrip1"
        Me.AppMenu.Size = New System.Drawing.Size(145, 70)
        'ToolStripMenuItem12
        Me.ToolStripMenuItem12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem12.Enabled = False
        Me.ToolStripMenuItem12.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem12.Text = "{Undefined}"
        'ToolStripMenuItem13
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.taskmgr
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem13.Text = "Launch New"
        'ToolStripMenuItem14
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem14.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.noentry
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem14.Text = "Terminate"
        'switch2Priv
        Me.switch2Priv.Interval = 1000
        Me.switch2Priv.Tag = "0"
        'CGUISYSPROTSVC
        Me.CGUISYSPROTSVC.Interval = 5000
        'TableLayoutPanel1
        Me.TableLayoutPanel1.BackgroundImage = My.Resources.Resources.PrivTB
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip4, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1426, 58)
        Me.TableLayoutPanel1.TabIndex = 2
        'ToolStrip2
        Me.ToolStrip2.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton5})
        Me.ToolStrip2.Location = New System.Drawing.Point(114, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(26, 39)
        Me.ToolStrip2.TabIndex = 3
        Me.ToolStrip2.Text = "COREGUI"
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.spacer3210
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton1.Text = "TaskbarHelper"
        'ToolStripButton5
        Me.ToolStripButton5.BackgroundImage = My.Resources.Resources.vrtb
        Me.ToolStripButton5.Image = My.Resources.Resources.iconframework
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(106, 36)
        Me.ToolStripButton5.Text = "Default App"
        Me.ToolStripButton5.Visible = False
        'ToolStrip3
        Me.ToolStrip3.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.crtm, Me.ToolStripSeparator6, Me.curscrnres, Me.updatenotif, Me.avmondock, Me.curnet, Me.vmwaretoolstray, Me.batmon, Me.debugwarningnotif, Me.UpdateAvailable, Me.ToolStripSeparator9, Me.ToolStripLabel1})
        Me.ToolStrip3.Location = New System.Drawing.Point(391, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip3.Size = New System.Drawing.Size(1035, 39)
        Me.ToolStrip3.TabIndex = 3
        Me.ToolStrip3.Text = "ToolStrip3"
        'crtm
        Me.crtm.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.crtm.Name = "crtm"
        Me.crtm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.crtm.Size = New System.Drawing.Size(112, 36)
        Me.crtm.Text = "5/9/78 00:00:00"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        'curscrnres
        Me.curscrnres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.curscrnres.DoubleClickEnabled = True
        Me.curscrnres.Image = My.Resources.Resources.deskres32
        Me.curscrnres.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curscrnres.Name = "curscrnres"
        Me.curscrnres.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.curscrnres.Size = New System.Drawing.Size(24, 36)
        Me.curscrnres.Text = "1920x1080"
        'updatenotif
        Me.updatenotif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.updatenotif.Image = My.Resources.Resources.update123
        Me.updatenotif.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.updatenotif.Name = "updatenotif"
        Me.updatenotif.Size = New System.Drawing.Size(32, 36)
        Me.updatenotif.Text = "Checking for updates"
        Me.updatenotif.Visible = False
        'avmondock
        Me.avmondock.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.avmondock.Image = My.Resources.Resources.avmonbad
        Me.avmondock.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.avmondock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.avmondock.Name = "avmondock"
        Me.avmondock.Size = New System.Drawing.Size(36, 36)
        Me.avmondock.Text = "Antivirus Monitor"
        'curnet
        Me.curnet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.curnet.Image = My.Resources.Resources.LocalNetworkConnection1
        Me.curnet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curnet.Name = "curnet"
        Me.curnet.Size = New System.Drawing.Size(24, 36)
        Me.curnet.Text = "No Internet"
        'vmwaretoolstray
        Me.vmwaretoolstray.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.vmwaretoolstray.Image = My.Resources.Resources.batprob2
        Me.vmwaretoolstray.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.vmwaretoolstray.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vmwaretoolstray.Name = "vmwaretoolstray"
        Me.vmwaretoolstray.Size = New System.Drawing.Size(36, 36)
        Me.vmwaretoolstray.Text = "VMware Tools"
        'batmon
        Me.batmon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.batmon.Image = My.Resources.Resources.batfull
        Me.batmon.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.batmon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.batmon.Name = "batmon"
        Me.batmon.Size = New System.Drawing.Size(36, 36)
        Me.batmon.Text = "batman"
        'debugwarningnotif
        Me.debugwarningnotif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.debugwarningnotif.Image = My.Resources.Resources.debugwarning
        Me.debugwarningnotif.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.debugwarningnotif.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.debugwarningnotif.Name = "debugwarningnotif"
        Me.debugwarningnotif.Size = New System.Drawing.Size(28, 36)
        Me.debugwarningnotif.Text = "Debugging mode is enabled"
        Me.debugwarningnotif.Visible = False
        'UpdateAvailable
        Me.UpdateAvailable.BackgroundImage = My.Resources.Resources.votb
        Me.UpdateAvailable.Image = My.Resources.Resources.UpdateIcon
        Me.UpdateAvailable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UpdateAvailable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdateAvailable.Name = "UpdateAvailable"
        Me.UpdateAvailable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdateAvailable.Size = New System.Drawing.Size(119, 36)
        Me.UpdateAvailable.Text = "Update Available!"
        Me.UpdateAvailable.Visible = False
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        'ToolStripLabel1
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(152, 36)
        Me.ToolStripLabel1.Text = "CoreGUI Enterprise (Debug)"
        Me.ToolStripLabel1.Visible = False
        'ToolStrip4
        Me.ToolStrip4.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton3})
        Me.ToolStrip4.Location = New System.Drawing.Point(140, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(251, 39)
        Me.ToolStrip4.TabIndex = 5
        Me.ToolStrip4.Text = "COREGUI"
        'ToolStripButton4
        Me.ToolStripButton4.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.ToolStripButton4.Image = My.Resources.Resources.iconframework
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(225, 36)
        Me.ToolStripButton4.Text = "Show All Windows Processes"
        'ToolStripButton3
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton3.Text = "TaskbarHelper"
        'batman
        Me.batman.Enabled = True
        Me.batman.Interval = 1000
        'ContextMenuStrip2
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.ToolStripSeparator1, Me.StartWRSAToolStripMenuItem, Me.WRSAPollToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(262, 76)
        'ToolStripMenuItem22
        Me.ToolStripMenuItem22.Enabled = False
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem22.Text = "Webroot SecureAnywhere Antivirus"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(258, 6)
        'StartWRSAToolStripMenuItem
        Me.StartWRSAToolStripMenuItem.Name = "StartWRSAToolStripMenuItem"
        Me.StartWRSAToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.StartWRSAToolStripMenuItem.Text = "Start WRSA"
        'WRSAPollToolStripMenuItem
        Me.WRSAPollToolStripMenuItem.Name = "WRSAPollToolStripMenuItem"
        Me.WRSAPollToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.WRSAPollToolStripMenuItem.Text = "WRSA Poll"
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1426, 40)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1167, 33)
        Me.Name = "Form1"
        Me.Opacity = 0.9R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CoreGUI"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.AppMenu.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
