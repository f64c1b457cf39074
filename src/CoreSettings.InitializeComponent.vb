Partial Class CoreSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CoreSettings))
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("test", System.Windows.Forms.HorizontalAlignment.Center)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"test", "", "", ""}, 1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabDiagnostics = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.AdvancedAppDGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.TabAdditionalDependancies = New System.Windows.Forms.TabPage()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabUpdates = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabActivation = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPersonalisation = New System.Windows.Forms.TabPage()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.TabStorage = New System.Windows.Forms.TabPage()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.driview = New System.Windows.Forms.DataGridView()
        Me.DiskNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FriendlyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreeSpace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalSpace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabDisplay = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.disapt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.curres = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabConnectivity2 = New System.Windows.Forms.TabPage()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.connectionstatus = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.icon_network = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.icon_internet = New System.Windows.Forms.PictureBox()
        Me.icon_ypc = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabSpecs = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.PCSpecs = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cachewarning = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.pctype = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TabAbout = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.produinfo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.branchversion = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.opacstat = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabMainMenu = New System.Windows.Forms.TabPage()
        Me.TabMainMenu2 = New System.Windows.Forms.TabPage()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.TabMainMenu3 = New System.Windows.Forms.TabPage()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.TabMainMenuLV = New System.Windows.Forms.TabPage()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.TabDrivers = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.dqout = New System.Windows.Forms.TextBox()
        Me.tabPower = New System.Windows.Forms.TabPage()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.setUpdateStatus = New System.Windows.Forms.Timer(Me.components)
        Me.Button86 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabDiagnostics.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.AdvancedAppDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAdditionalDependancies.SuspendLayout()
        Me.TabUpdates.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage29.SuspendLayout()
        Me.TabActivation.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPersonalisation.SuspendLayout()
        Me.TabStorage.SuspendLayout()
        CType(Me.driview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDisplay.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabConnectivity2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSpecs.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAbout.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TabMainMenu.SuspendLayout()
        Me.TabMainMenu2.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.Add("rtr64.png", My.Resources.Resources.rtr64)
        Me.ImageList1.Images.Add("upmate32.png", My.Resources.Resources.UpdateIcon)
        '
        'Button13
        '
        Me.Button13.BackgroundImage = My.Resources.Resources.PrivTB
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(123, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(1684, 77)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "CoreGUI Settings"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.PrivTB
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(3, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(114, 77)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "<"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.BackgroundImage = My.Resources.Resources.PrivTB
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(1813, 3)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(114, 77)
        Me.Button63.TabIndex = 8
        Me.Button63.Text = "X"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 33)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1922, 636)
        Me.TabPage1.TabIndex = 17
        Me.TabPage1.Text = "Settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label2.Location = New System.Drawing.Point(12, 359)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 41)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Use Default Settings App"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 367)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1354, 244)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.Label3.Location = New System.Drawing.Point(8, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(733, 116)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "If you wish to use the non RT settings app designed for Tablets, please" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "use this below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This"& _ 
    " will trigger desktop CoreSettings to load instead of the RT based one."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 41)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Settings (RT)"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage27.Controls.Add(Me.GroupBox14)
        Me.TabPage27.Controls.Add(Me.Label42)
        Me.TabPage27.Controls.Add(Me.Label31)
        Me.TabPage27.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage27.ForeColor = System.Drawing.Color.White
        Me.TabPage27.Location = New System.Drawing.Point(4, 33)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(1922, 636)
        Me.TabPage27.TabIndex = 16
        Me.TabPage27.Text = "Security Settings"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button48)
        Me.GroupBox14.Controls.Add(Me.Label45)
        Me.GroupBox14.Controls.Add(Me.Button47)
        Me.GroupBox14.Controls.Add(Me.Label44)
        Me.GroupBox14.Controls.Add(Me.Label43)
        Me.GroupBox14.Controls.Add(Me.TrackBar3)
        Me.GroupBox14.Location = New System.Drawing.Point(12, 417)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(1342, 194)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        '
        'Button48
        '
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Location = New System.Drawing.Point(1036, 23)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(300, 68)
        Me.Button48.TabIndex = 7
        Me.Button48.Text = "Reset trusted files"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(58, 161)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(149, 17)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Reccommended Defaults"
        '
        'Button47
        '
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Location = New System.Drawing.Point(1036, 97)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(300, 89)
        Me.Button47.TabIndex = 2
        Me.Button47.Text = "Apply"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(58, 97)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 17)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "Minimum Security"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(58, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(234, 17)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "Maximum Security (Require file unblock)"
        '
        'TrackBar3
        '
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(6, 23)
        Me.TrackBar3.Maximum = 2
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(45, 165)
        Me.TrackBar3.TabIndex = 3
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label42.Location = New System.Drawing.Point(11, 55)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(519, 190)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = resources.GetString("Label42.Text")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 24.0!)
        Me.Label31.Location = New System.Drawing.Point(8, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(248, 39)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Downloaded Files"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage13.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage13.ForeColor = System.Drawing.Color.White
        Me.TabPage13.Location = New System.Drawing.Point(4, 33)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1922, 636)
        Me.TabPage13.TabIndex = 14
        Me.TabPage13.Text = "Advanced"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1839.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.900677!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.09932!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 52)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1910, 575)
        Me.TabControl3.TabIndex = 2
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.GroupBox13)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1902, 547)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "WINE Settings"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.Button44)
        Me.GroupBox13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox13.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(408, 161)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Stealth Mode"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(318, 85)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = resources.GetString("Label34.Text")
        '
        'Button44
        '
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Location = New System.Drawing.Point(251, 122)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(151, 33)
        Me.Button44.TabIndex = 0
        Me.Button44.Text = "Enable Stealth Mode"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage17.Controls.Add(Me.ListView1)
        Me.TabPage17.Location = New System.Drawing.Point(4, 24)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(1825, 520)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "tlo"
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.ForeColor = System.Drawing.Color.White
        ListViewGroup1.Header = "test"
        ListViewGroup1.HeaderAlignment = System.Windows.Forms.HorizontalAlignment.Center
        ListViewGroup1.Name = "ListViewGroup1"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1})
        Me.ListView1.HideSelection = False
        ListViewItem4.Group = ListViewGroup1
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6})
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(3, 3)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1819, 514)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "test2"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "tetr"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage18.Controls.Add(Me.GroupBox7)
        Me.TabPage18.Location = New System.Drawing.Point(4, 24)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(1825, 520)
        Me.TabPage18.TabIndex = 2
        Me.TabPage18.Text = "Startup"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.CheckBox3)
        Me.GroupBox7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(408, 73)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SOWARN"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(340, 17)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Enables / Disables SOWARN startup acknowledgement box."
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(283, 46)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(119, 21)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Enable SOWARN"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.Label33.Location = New System.Drawing.Point(3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(189, 29)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "advanced settings"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.Button34)
        Me.TabPage12.Controls.Add(Me.Label26)
        Me.TabPage12.Controls.Add(Me.Label27)
        Me.TabPage12.ForeColor = System.Drawing.Color.White
        Me.TabPage12.Location = New System.Drawing.Point(4, 33)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1922, 636)
        Me.TabPage12.TabIndex = 13
        Me.TabPage12.Text = "Startup"
        '
        'Button34
        '
        Me.Button34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Button34.Image = My.Resources.Resources.taskmgr
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.Location = New System.Drawing.Point(3, 513)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(1916, 120)
        Me.Button34.TabIndex = 11
        Me.Button34.Text = "Launch Task Manager"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(8, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(283, 19)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "This tab has been moved to Task Manager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(298, 41)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Startup Applications"
        '
        'TabDiagnostics
        '
        Me.TabDiagnostics.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDiagnostics.Controls.Add(Me.TableLayoutPanel2)
        Me.TabDiagnostics.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabDiagnostics.ForeColor = System.Drawing.Color.White
        Me.TabDiagnostics.Location = New System.Drawing.Point(4, 33)
        Me.TabDiagnostics.Name = "TabDiagnostics"
        Me.TabDiagnostics.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDiagnostics.Size = New System.Drawing.Size(1922, 636)
        Me.TabDiagnostics.TabIndex = 12
        Me.TabDiagnostics.Text = "Diagnostics"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl4, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel2.TabIndex = 14
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 22.0!)
        Me.Label29.Location = New System.Drawing.Point(4, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(154, 37)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "diagnostics"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage19)
        Me.TabControl4.Controls.Add(Me.TabPage20)
        Me.TabControl4.Controls.Add(Me.TabPage21)
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Controls.Add(Me.TabPage23)
        Me.TabControl4.Controls.Add(Me.TabPage24)
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Controls.Add(Me.TabPage26)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(4, 67)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1908, 559)
        Me.TabControl4.TabIndex = 10
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage19.Location = New System.Drawing.Point(4, 24)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(1900, 531)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Home"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.AdvancedAppDGV, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1894, 525)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 20.0!)
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(445, 33)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "What are you experiencing issues with?"
        '
        'AdvancedAppDGV
        '
        Me.AdvancedAppDGV.AllowUserToAddRows = False
        Me.AdvancedAppDGV.AllowUserToDeleteRows = False
        Me.AdvancedAppDGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AdvancedAppDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdvancedAppDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AdvancedAppDGV.DefaultCellStyle = DataGridViewCellStyle3
        Me.AdvancedAppDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvancedAppDGV.Location = New System.Drawing.Point(3, 55)
        Me.AdvancedAppDGV.Name = "AdvancedAppDGV"
        Me.AdvancedAppDGV.ReadOnly = True
        Me.AdvancedAppDGV.RowHeadersVisible = False
        Me.AdvancedAppDGV.Size = New System.Drawing.Size(1888, 467)
        Me.AdvancedAppDGV.TabIndex = 11
        '
        'Column1
        '
        Me.Column1.HeaderText = "Item"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 695
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage20.Controls.Add(Me.GroupBox9)
        Me.TabPage20.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage20.Location = New System.Drawing.Point(4, 24)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Old Diagnostics Panel"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button46)
        Me.GroupBox9.Controls.Add(Me.Button43)
        Me.GroupBox9.Controls.Add(Me.Button42)
        Me.GroupBox9.Controls.Add(Me.Button41)
        Me.GroupBox9.Controls.Add(Me.Button40)
        Me.GroupBox9.Controls.Add(Me.Button38)
        Me.GroupBox9.Controls.Add(Me.Button37)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Button23)
        Me.GroupBox9.Controls.Add(Me.TrackBar2)
        Me.GroupBox9.Controls.Add(Me.Button22)
        Me.GroupBox9.Controls.Add(Me.Button30)
        Me.GroupBox9.Controls.Add(Me.Button29)
        Me.GroupBox9.Controls.Add(Me.Button28)
        Me.GroupBox9.Controls.Add(Me.Button27)
        Me.GroupBox9.Controls.Add(Me.Button26)
        Me.GroupBox9.Controls.Add(Me.Button25)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1817, 1049)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "System Applications"
        '
        'Button21
        '
        Me.Button21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button21.Image = My.Resources.Resources.power
        Me.Button21.Name = "Button21"
        Me.Button21.TabIndex = 16
        Me.Button21.Text = "Power"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Location = New System.Drawing.Point(159, 284)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(147, 38)
        Me.Button46.TabIndex = 25
        Me.Button46.Text = "dockwatch"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Location = New System.Drawing.Point(159, 240)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(147, 38)
        Me.Button43.TabIndex = 24
        Me.Button43.Text = "Reload F1"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Location = New System.Drawing.Point(159, 196)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(147, 38)
        Me.Button42.TabIndex = 23
        Me.Button42.Text = "Lowdll"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Location = New System.Drawing.Point(312, 20)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(119, 38)
        Me.Button41.TabIndex = 22
        Me.Button41.Text = "CSH"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Location = New System.Drawing.Point(6, 284)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(147, 38)
        Me.Button40.TabIndex = 21
        Me.Button40.Text = "MD5 This"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(6, 240)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(147, 38)
        Me.Button38.TabIndex = 20
        Me.Button38.Text = "PATST"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(159, 152)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(147, 38)
        Me.Button37.TabIndex = 19
        Me.Button37.Text = "CTE"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(1086, 457)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(171, 39)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "Show apps in taskbar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(This is in beta and WILL slow down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CoreGUI)"
        '
        'Button23
        '
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Location = New System.Drawing.Point(6, 196)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(147, 38)
        Me.Button23.TabIndex = 11
        Me.Button23.Text = "Reload CoreGUI"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(1263, 457)
        Me.TrackBar2.Maximum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(69, 45)
        Me.TrackBar2.TabIndex = 17
        '
        'Button22
        '
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(159, 20)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(147, 38)
        Me.Button22.TabIndex = 10
        Me.Button22.Text = "Reload CoreGUI Wallpaper Application (fixes flashes)"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Location = New System.Drawing.Point(159, 64)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(147, 38)
        Me.Button30.TabIndex = 14
        Me.Button30.Text = "trigconfrestzdrp"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Location = New System.Drawing.Point(6, 152)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(147, 38)
        Me.Button29.TabIndex = 16
        Me.Button29.Text = "Reset TasklistZ"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(159, 108)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(147, 38)
        Me.Button28.TabIndex = 15
        Me.Button28.Text = "Reset RecSnm"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(6, 108)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(147, 38)
        Me.Button27.TabIndex = 14
        Me.Button27.Text = "Reset RecSap"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Location = New System.Drawing.Point(6, 20)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(147, 38)
        Me.Button26.TabIndex = 13
        Me.Button26.Text = "Reset F1ops"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(6, 64)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(147, 38)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = "Reset PowerZ"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Location = New System.Drawing.Point(4, 24)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage21.TabIndex = 2
        Me.TabPage21.Text = "CoreGUI"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Location = New System.Drawing.Point(4, 24)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage22.TabIndex = 3
        Me.TabPage22.Text = "Display"
        Me.TabPage22.BackColor = System.Drawing.Color.FromArgb(25, 25, 25)
        '
        'TabPage23
        '
        Me.TabPage23.Location = New System.Drawing.Point(4, 24)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage23.TabIndex = 4
        Me.TabPage23.Text = "Dock"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Location = New System.Drawing.Point(4, 24)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage24.TabIndex = 5
        Me.TabPage24.Text = "Drivers"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Location = New System.Drawing.Point(4, 24)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage25.TabIndex = 6
        Me.TabPage25.Text = "Internet"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Location = New System.Drawing.Point(4, 24)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(1823, 1055)
        Me.TabPage26.TabIndex = 7
        Me.TabPage26.Text = "Updates"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'TabAdditionalDependancies
        '
        Me.TabAdditionalDependancies.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabAdditionalDependancies.Controls.Add(Me.Button31)
        Me.TabAdditionalDependancies.Controls.Add(Me.Button20)
        Me.TabAdditionalDependancies.Controls.Add(Me.Label17)
        Me.TabAdditionalDependancies.Controls.Add(Me.Label18)
        Me.TabAdditionalDependancies.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabAdditionalDependancies.ForeColor = System.Drawing.Color.White
        Me.TabAdditionalDependancies.Location = New System.Drawing.Point(4, 33)
        Me.TabAdditionalDependancies.Name = "TabAdditionalDependancies"
        Me.TabAdditionalDependancies.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAdditionalDependancies.Size = New System.Drawing.Size(1922, 636)
        Me.TabAdditionalDependancies.TabIndex = 9
        Me.TabAdditionalDependancies.Text = "Additional Dependancies"
        '
        'Button31
        '
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.Button31.Image = My.Resources.Resources.netcard
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.Location = New System.Drawing.Point(3, 476)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(254, 23)
        Me.Button31.TabIndex = 8
        Me.Button31.Text = "deve2"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.Button20.Image = My.Resources.Resources.cmd
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.Location = New System.Drawing.Point(3, 524)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(1916, 109)
        Me.Button20.TabIndex = 6
        Me.Button20.Text = "Manage"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.Label17.Location = New System.Drawing.Point(10, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(683, 189)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = resources.GetString("Label17.Text")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label18.Location = New System.Drawing.Point(7, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(357, 41)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "additional dependancies"
        '
        'TabUpdates
        '
        Me.TabUpdates.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabUpdates.Controls.Add(Me.TableLayoutPanel17)
        Me.TabUpdates.ForeColor = System.Drawing.Color.White
        Me.TabUpdates.Location = New System.Drawing.Point(4, 33)
        Me.TabUpdates.Name = "TabUpdates"
        Me.TabUpdates.Padding = New System.Windows.Forms.Padding(3)
        Me.TabUpdates.Size = New System.Drawing.Size(1922, 636)
        Me.TabUpdates.TabIndex = 8
        Me.TabUpdates.Text = "Updates"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage28)
        Me.TabControl5.Controls.Add(Me.TabPage29)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(3, 129)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(1910, 498)
        Me.TabControl5.TabIndex = 10
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage28.Controls.Add(Me.PictureBox12)
        Me.TabPage28.Controls.Add(Me.Label46)
        Me.TabPage28.Controls.Add(Me.ProgressBar1)
        Me.TabPage28.Controls.Add(Me.Button19)
        Me.TabPage28.Location = New System.Drawing.Point(4, 33)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(1902, 461)
        Me.TabPage28.TabIndex = 0
        Me.TabPage28.Text = "CoreGUI Updates"
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Image = My.Resources.Resources.coreguiicon
        Me.PictureBox12.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label46.Location = New System.Drawing.Point(82, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(297, 23)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Please check for updates to continue."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 318)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1896, 23)
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Visible = False
        '
        'Button19
        '
        Me.Button19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button19.Location = New System.Drawing.Point(3, 341)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(1896, 117)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Check for Updates"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage29.Controls.Add(Me.Button11)
        Me.TabPage29.Controls.Add(Me.Button17)
        Me.TabPage29.Controls.Add(Me.Button36)
        Me.TabPage29.Location = New System.Drawing.Point(4, 33)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(1352, 469)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "Windows Updates"
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button11.Location = New System.Drawing.Point(487, 186)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(216, 57)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Windows Update (Win 7)"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button17.Location = New System.Drawing.Point(487, 123)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(216, 57)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Launch sconfig"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button36.Location = New System.Drawing.Point(487, 249)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(216, 57)
        Me.Button36.TabIndex = 6
        Me.Button36.Text = "Windows Update (Win 10)"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label20.Location = New System.Drawing.Point(3, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(381, 38)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "The following tools can be used to update your version of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CoreGUI and Windows."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label21.Location = New System.Drawing.Point(3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(283, 41)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Updates && Security"
        '
        'TabActivation
        '
        Me.TabActivation.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabActivation.Controls.Add(Me.Button10)
        Me.TabActivation.Controls.Add(Me.GroupBox15)
        Me.TabActivation.Controls.Add(Me.Label12)
        Me.TabActivation.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabActivation.ForeColor = System.Drawing.Color.White
        Me.TabActivation.Location = New System.Drawing.Point(4, 33)
        Me.TabActivation.Name = "TabActivation"
        Me.TabActivation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabActivation.Size = New System.Drawing.Size(1922, 636)
        Me.TabActivation.TabIndex = 6
        Me.TabActivation.Text = "Windows Activation"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button9)
        Me.GroupBox15.Controls.Add(Me.PictureBox15)
        Me.GroupBox15.Controls.Add(Me.Label48)
        Me.GroupBox15.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox15.Location = New System.Drawing.Point(7, 78)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(1353, 533)
        Me.GroupBox15.TabIndex = 11
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Windows Activation"
        Me.GroupBox15.Visible = False
        '
        'Button9
        '
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Button9.Location = New System.Drawing.Point(3, 423)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(1347, 107)
        Me.Button9.TabIndex = 11
        Me.Button9.Text = "Activate Windows"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Image = My.Resources.Resources.APPlauncherglows
        Me.PictureBox15.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox15.TabIndex = 7
        Me.PictureBox15.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label48.Location = New System.Drawing.Point(76, 19)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(364, 69)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Windows is reporting that it's not activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A watermark may be visi"& _ 
    "ble until you activate."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label12.Location = New System.Drawing.Point(7, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(294, 41)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Windows Activation"
        '
        'TabPersonalisation
        '
        Me.TabPersonalisation.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPersonalisation.Controls.Add(Me.Button18)
        Me.TabPersonalisation.Controls.Add(Me.Label15)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox1)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox10)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox9)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox8)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox7)
        Me.TabPersonalisation.ForeColor = System.Drawing.Color.White
        Me.TabPersonalisation.Location = New System.Drawing.Point(4, 33)
        Me.TabPersonalisation.Name = "TabPersonalisation"
        Me.TabPersonalisation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPersonalisation.Size = New System.Drawing.Size(1922, 636)
        Me.TabPersonalisation.TabIndex = 5
        Me.TabPersonalisation.Text = "Dock"
        '
        'Button18
        '
        Me.Button18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.Button18.Location = New System.Drawing.Point(3, 507)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(1916, 126)
        Me.Button18.TabIndex = 10
        Me.Button18.Text = "Personalisation"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label15.Location = New System.Drawing.Point(7, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(197, 41)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "dock settings"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox1.Location = New System.Drawing.Point(14, 203)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(176, 33)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Always On Top"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox10.Enabled = False
        Me.CheckBox10.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox10.Location = New System.Drawing.Point(17, 164)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(201, 33)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "Show RAM usage"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox9.Location = New System.Drawing.Point(17, 125)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(337, 33)
        Me.CheckBox9.TabIndex = 2
        Me.CheckBox9.Text = "Show current screen resolution"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox8.Location = New System.Drawing.Point(17, 86)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(368, 33)
        Me.CheckBox8.TabIndex = 1
        Me.CheckBox8.Text = "Show Network Connectivity status"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox7.Location = New System.Drawing.Point(17, 47)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(228, 33)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "Show date and time"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TabStorage
        '
        Me.TabStorage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabStorage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabStorage.Controls.Add(Me.Button45)
        Me.TabStorage.Controls.Add(Me.driview)
        Me.TabStorage.Controls.Add(Me.Button33)
        Me.TabStorage.Controls.Add(Me.Button32)
        Me.TabStorage.Controls.Add(Me.Label22)
        Me.TabStorage.Controls.Add(Me.Label23)
        Me.TabStorage.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabStorage.ForeColor = System.Drawing.Color.White
        Me.TabStorage.Location = New System.Drawing.Point(4, 33)
        Me.TabStorage.Name = "TabStorage"
        Me.TabStorage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStorage.Size = New System.Drawing.Size(1922, 636)
        Me.TabStorage.TabIndex = 10
        Me.TabStorage.Text = "Disk/Storage"
        '
        'Button45
        '
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Location = New System.Drawing.Point(758, 44)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(203, 61)
        Me.Button45.TabIndex = 13
        Me.Button45.Text = "Scan Disk Info"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'driview
        '
        Me.driview.AllowUserToAddRows = False
        Me.driview.AllowUserToDeleteRows = False
        Me.driview.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.driview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.driview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DiskNo, Me.DataGridViewTextBoxColumn2, Me.FriendlyName, Me.FreeSpace, Me.TotalSpace, Me.Dtype})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.driview.DefaultCellStyle = DataGridViewCellStyle4
        Me.driview.Location = New System.Drawing.Point(6, 126)
        Me.driview.Name = "driview"
        Me.driview.ReadOnly = True
        Me.driview.RowHeadersVisible = False
        Me.driview.Size = New System.Drawing.Size(1350, 493)
        Me.driview.TabIndex = 12
        '
        'DiskNo
        '
        Me.DiskNo.HeaderText = "Disk Number"
        Me.DiskNo.Name = "DiskNo"
        Me.DiskNo.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Drive"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 135
        '
        'FriendlyName
        '
        Me.FriendlyName.HeaderText = "Friendly Name"
        Me.FriendlyName.Name = "FriendlyName"
        Me.FriendlyName.ReadOnly = True
        Me.FriendlyName.Width = 120
        '
        'FreeSpace
        '
        Me.FreeSpace.HeaderText = "Free space"
        Me.FreeSpace.Name = "FreeSpace"
        Me.FreeSpace.ReadOnly = True
        '
        'TotalSpace
        '
        Me.TotalSpace.HeaderText = "Total Space"
        Me.TotalSpace.Name = "TotalSpace"
        Me.TotalSpace.ReadOnly = True
        '
        'Dtype
        '
        Me.Dtype.HeaderText = "Drive Type"
        Me.Dtype.Name = "Dtype"
        Me.Dtype.ReadOnly = True
        '
        'Button33
        '
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(967, 44)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(201, 61)
        Me.Button33.TabIndex = 10
        Me.Button33.Text = "Diskpart (CLI)"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(1174, 44)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(178, 61)
        Me.Button32.TabIndex = 9
        Me.Button32.Text = "Disk Management"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(11, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(312, 34)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Here you can find a list of available drives, and run disk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "utilities such as defragmentation, diskpart, etc."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label23.Location = New System.Drawing.Point(7, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(226, 41)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "disks && storage"
        '
        'TabDisplay
        '
        Me.TabDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDisplay.Controls.Add(Me.Label19)
        Me.TabDisplay.Controls.Add(Me.Label16)
        Me.TabDisplay.Controls.Add(Me.GroupBox2)
        Me.TabDisplay.Controls.Add(Me.GroupBox1)
        Me.TabDisplay.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabDisplay.ForeColor = System.Drawing.Color.White
        Me.TabDisplay.Location = New System.Drawing.Point(4, 33)
        Me.TabDisplay.Name = "TabDisplay"
        Me.TabDisplay.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDisplay.Size = New System.Drawing.Size(1922, 636)
        Me.TabDisplay.TabIndex = 1
        Me.TabDisplay.Text = "Display"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(12, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(510, 38)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Here you can change various display options including the Screen Resolution " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and view your i"& _
    "nstalled Display Adapters"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label16.Location = New System.Drawing.Point(7, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 41)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "display settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.disapt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Location = New System.Drawing.Point(6, 375)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1348, 236)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Display Adapters"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.gpuman
        Me.PictureBox5.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        '
        'disapt
        '
        Me.disapt.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.disapt.ForeColor = System.Drawing.Color.Orange
        Me.disapt.Location = New System.Drawing.Point(41, 16)
        Me.disapt.Multiline = True
        Me.disapt.Name = "disapt"
        Me.disapt.ReadOnly = True
        Me.disapt.Size = New System.Drawing.Size(1301, 208)
        Me.disapt.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.curres)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Location = New System.Drawing.Point(489, 115)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(369, 254)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Primary Display Resolution"
        '
        'curres
        '
        Me.curres.AutoSize = True
        Me.curres.BackColor = System.Drawing.Color.Black
        Me.curres.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.curres.ForeColor = System.Drawing.Color.White
        Me.curres.Location = New System.Drawing.Point(134, 122)
        Me.curres.Name = "curres"
        Me.curres.Size = New System.Drawing.Size(99, 24)
        Me.curres.TabIndex = 1
        Me.curres.Text = "1920x1080"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.dispadpt
        Me.PictureBox1.Location = New System.Drawing.Point(3, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(363, 231)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabConnectivity2
        '
        Me.TabConnectivity2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabConnectivity2.Controls.Add(Me.Button24)
        Me.TabConnectivity2.Controls.Add(Me.Button4)
        Me.TabConnectivity2.Controls.Add(Me.Button3)
        Me.TabConnectivity2.Controls.Add(Me.GroupBox8)
        Me.TabConnectivity2.Controls.Add(Me.Button7)
        Me.TabConnectivity2.Controls.Add(Me.Label9)
        Me.TabConnectivity2.Controls.Add(Me.Button8)
        Me.TabConnectivity2.Controls.Add(Me.Label7)
        Me.TabConnectivity2.Controls.Add(Me.icon_network)
        Me.TabConnectivity2.Controls.Add(Me.Label6)
        Me.TabConnectivity2.Controls.Add(Me.icon_internet)
        Me.TabConnectivity2.Controls.Add(Me.icon_ypc)
        Me.TabConnectivity2.Controls.Add(Me.Button2)
        Me.TabConnectivity2.ForeColor = System.Drawing.Color.White
        Me.TabConnectivity2.Location = New System.Drawing.Point(4, 33)
        Me.TabConnectivity2.Name = "TabConnectivity2"
        Me.TabConnectivity2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabConnectivity2.Size = New System.Drawing.Size(1922, 636)
        Me.TabConnectivity2.TabIndex = 2
        Me.TabConnectivity2.Text = "Connectivity"
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button24.Image = My.Resources.Resources.packmangrinst
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.Location = New System.Drawing.Point(-4, 205)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(299, 44)
        Me.Button24.TabIndex = 16
        Me.Button24.Text = "Reset NetAdapters GUI"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button4.Image = My.Resources.Resources.netman
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(-4, 162)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(299, 44)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "Release/Renew IP"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button3.Image = My.Resources.Resources.netman
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(-4, 121)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(299, 44)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Flush DNS Cache" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox7)
        Me.GroupBox8.Controls.Add(Me.connectionstatus)
        Me.GroupBox8.Controls.Add(Me.PictureBox3)
        Me.GroupBox8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Location = New System.Drawing.Point(615, 17)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(393, 266)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Current Status"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.Image = My.Resources.Resources.netman
        Me.PictureBox7.Location = New System.Drawing.Point(15, 224)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'connectionstatus
        '
        Me.connectionstatus.AutoSize = True
        Me.connectionstatus.BackColor = System.Drawing.Color.Black
        Me.connectionstatus.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.connectionstatus.ForeColor = System.Drawing.Color.White
        Me.connectionstatus.Location = New System.Drawing.Point(139, 118)
        Me.connectionstatus.Name = "connectionstatus"
        Me.connectionstatus.Size = New System.Drawing.Size(131, 30)
        Me.connectionstatus.TabIndex = 1
        Me.connectionstatus.Text = "Not connected"
        Me.connectionstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.connectionstatus.UseCompatibleTextRendering = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.netadapt
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(3, 28)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(387, 235)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button7.Image = My.Resources.Resources.netman
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(-4, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(299, 44)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "View Network Adapters"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(940, 363)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 24)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Internet"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button8.Image = My.Resources.Resources.LocalNetworkConnection
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(-4, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(299, 44)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Check Connectivity"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(780, 363)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Network"
        '
        'icon_network
        '
        Me.icon_network.BackColor = System.Drawing.Color.Crimson
        Me.icon_network.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_network.Image = My.Resources.Resources.rtr64
        Me.icon_network.Location = New System.Drawing.Point(787, 296)
        Me.icon_network.Name = "icon_network"
        Me.icon_network.Size = New System.Drawing.Size(64, 64)
        Me.icon_network.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.icon_network.TabIndex = 7
        Me.icon_network.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(584, 363)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 24)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Your Computer"
        '
        'icon_internet
        '
        Me.icon_internet.BackColor = System.Drawing.Color.Crimson
        Me.icon_internet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_internet.Image = My.Resources.Resources.pet300redone
        Me.icon_internet.Location = New System.Drawing.Point(944, 296)
        Me.icon_internet.Name = "icon_internet"
        Me.icon_internet.Size = New System.Drawing.Size(64, 64)
        Me.icon_internet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.icon_internet.TabIndex = 8
        Me.icon_internet.TabStop = False
        '
        'icon_ypc
        '
        Me.icon_ypc.BackColor = System.Drawing.Color.Crimson
        Me.icon_ypc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_ypc.Image = My.Resources.Resources.netman
        Me.icon_ypc.Location = New System.Drawing.Point(615, 296)
        Me.icon_ypc.Name = "icon_ypc"
        Me.icon_ypc.Size = New System.Drawing.Size(64, 64)
        Me.icon_ypc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.icon_ypc.TabIndex = 6
        Me.icon_ypc.TabStop = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(-4, -31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(299, 652)
        Me.Button2.TabIndex = 13
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabSpecs
        '
        Me.TabSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabSpecs.Controls.Add(Me.TableLayoutPanel12)
        Me.TabSpecs.ForeColor = System.Drawing.Color.White
        Me.TabSpecs.Location = New System.Drawing.Point(4, 33)
        Me.TabSpecs.Name = "TabSpecs"
        Me.TabSpecs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecs.Size = New System.Drawing.Size(1922, 636)
        Me.TabSpecs.TabIndex = 7
        Me.TabSpecs.Text = "Specs"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.PCSpecs, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel13, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.77778!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 72.22222!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel12.TabIndex = 12
        '
        'PCSpecs
        '
        Me.PCSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PCSpecs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCSpecs.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.PCSpecs.ForeColor = System.Drawing.Color.White
        Me.PCSpecs.Location = New System.Drawing.Point(3, 178)
        Me.PCSpecs.Multiline = True
        Me.PCSpecs.Name = "PCSpecs"
        Me.PCSpecs.ReadOnly = True
        Me.PCSpecs.Size = New System.Drawing.Size(1910, 449)
        Me.PCSpecs.TabIndex = 7
        Me.PCSpecs.Text = "Push Get Specs to continue."
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel15, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel14, 1, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(1910, 169)
        Me.TableLayoutPanel13.TabIndex = 0
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 709.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.PictureBox13, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel16, 1, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(835, 163)
        Me.TableLayoutPanel15.TabIndex = 1
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = My.Resources.Resources.x3850x5
        Me.PictureBox13.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(119, 120)
        Me.PictureBox13.TabIndex = 5
        Me.PictureBox13.TabStop = False
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.cachewarning, 0, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.Label32, 0, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.pctype, 0, 1)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(129, 3)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 4
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(698, 146)
        Me.TableLayoutPanel16.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 37)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Windows PC"
        '
        'cachewarning
        '
        Me.cachewarning.AutoSize = True
        Me.cachewarning.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cachewarning.ForeColor = System.Drawing.Color.Goldenrod
        Me.cachewarning.Location = New System.Drawing.Point(3, 110)
        Me.cachewarning.Name = "cachewarning"
        Me.cachewarning.Size = New System.Drawing.Size(287, 19)
        Me.cachewarning.TabIndex = 10
        Me.cachewarning.Text = "/!\ Warning: Failed to cache specifications."
        Me.cachewarning.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label32.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label32.Location = New System.Drawing.Point(3, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(237, 19)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "[?] Are you using WINE? Click here."
        Me.Label32.Visible = False
        '
        'pctype
        '
        Me.pctype.AutoSize = True
        Me.pctype.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.pctype.Location = New System.Drawing.Point(3, 40)
        Me.pctype.Name = "pctype"
        Me.pctype.Size = New System.Drawing.Size(238, 29)
        Me.pctype.TabIndex = 6
        Me.pctype.Text = "Server/Workstation/PC"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Button16, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.PictureBox14, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(1686, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.23927!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.76073!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(221, 163)
        Me.TableLayoutPanel14.TabIndex = 0
        '
        'Button16
        '
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button16.Location = New System.Drawing.Point(3, 80)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(215, 45)
        Me.Button16.TabIndex = 9
        Me.Button16.Text = "Get Specs"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.coregui
        Me.PictureBox14.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 8
        Me.PictureBox14.TabStop = False
        '
        'TabAbout
        '
        Me.TabAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabAbout.Controls.Add(Me.TableLayoutPanel6)
        Me.TabAbout.ForeColor = System.Drawing.Color.White
        Me.TabAbout.Location = New System.Drawing.Point(4, 33)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAbout.Size = New System.Drawing.Size(1922, 636)
        Me.TabAbout.TabIndex = 0
        Me.TabAbout.Text = "About"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel10, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 61.5873!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 38.4127!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel6.TabIndex = 10
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel8, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel9, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(1910, 382)
        Me.TableLayoutPanel7.TabIndex = 11
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox4, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label30, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(958, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(949, 376)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox4.Image = My.Resources.Resources.coregui
        Me.PictureBox4.Location = New System.Drawing.Point(736, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label30.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label30.Location = New System.Drawing.Point(767, 76)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(179, 300)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Product Information / About..."
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.PictureBox6, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel11, 1, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(949, 376)
        Me.TableLayoutPanel9.TabIndex = 1
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.newUser
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(140, 140)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.produinfo, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.branchversion, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(153, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 4
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(793, 370)
        Me.TableLayoutPanel11.TabIndex = 4
        '
        'produinfo
        '
        Me.produinfo.AutoSize = True
        Me.produinfo.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold)
        Me.produinfo.Location = New System.Drawing.Point(3, 0)
        Me.produinfo.Name = "produinfo"
        Me.produinfo.Size = New System.Drawing.Size(239, 41)
        Me.produinfo.TabIndex = 0
        Me.produinfo.Text = "Core-GUI v0.0.0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(3, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(233, 38)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "cloud Renmetec platform © 2018-2020" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All rights reserved"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'branchversion
        '
        Me.branchversion.AutoSize = True
        Me.branchversion.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.branchversion.Location = New System.Drawing.Point(3, 41)
        Me.branchversion.Name = "branchversion"
        Me.branchversion.Size = New System.Drawing.Size(180, 29)
        Me.branchversion.TabIndex = 1
        Me.branchversion.Text = "unknown branch"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.Controls.Add(Me.GroupBox11, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.GroupBox12, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.GroupBox16, 2, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 391)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(1910, 236)
        Me.TableLayoutPanel10.TabIndex = 12
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PictureBox11)
        Me.GroupBox11.Controls.Add(Me.CheckBox2)
        Me.GroupBox11.Controls.Add(Me.Button61)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.Button1)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox11.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(630, 230)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Updates"
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Image = My.Resources.Resources.UpdateIcon
        Me.PictureBox11.Location = New System.Drawing.Point(14, 22)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(14, 80)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(189, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Disable Automatic Update Checker"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.Button61.Location = New System.Drawing.Point(3, 102)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(624, 77)
        Me.Button61.TabIndex = 3
        Me.Button61.Text = "CoreGUI Updates"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.5!)
        Me.Label5.Location = New System.Drawing.Point(49, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 28)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Here you can use the following tools to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "update CoreGUI"
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.Button1.Location = New System.Drawing.Point(3, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(624, 48)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Manual CoreGUI Updater"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(518, 6)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(250, 50)
        Me.Button35.TabIndex = 2
        Me.Button35.Text = "RWEverything"
        Me.Button35.UseVisualStyleBackColor = True
        Me.TabDrivers.Controls.Add(Me.Button35)
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.opacstat)
        Me.GroupBox12.Controls.Add(Me.TrackBar1)
        Me.GroupBox12.Controls.Add(Me.PictureBox10)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox12.Location = New System.Drawing.Point(639, 3)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(630, 230)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "App Transparency"
        '
        'opacstat
        '
        Me.opacstat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.opacstat.AutoSize = True
        Me.opacstat.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.opacstat.Location = New System.Drawing.Point(557, 149)
        Me.opacstat.Name = "opacstat"
        Me.opacstat.Size = New System.Drawing.Size(67, 27)
        Me.opacstat.TabIndex = 9
        Me.opacstat.Text = "95.8%"
        Me.opacstat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.Location = New System.Drawing.Point(483, 179)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Minimum = 250
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(141, 45)
        Me.TrackBar1.TabIndex = 8
        Me.TrackBar1.Value = 1000
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.cguitranspa
        Me.PictureBox10.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 7
        Me.PictureBox10.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(44, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(237, 34)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Adjust the slider to change the opacity of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Core-GUI based application" & _
    "s."
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PictureBox8)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox16.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox16.Location = New System.Drawing.Point(1275, 3)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(632, 230)
        Me.GroupBox16.TabIndex = 5
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Automatic Startup Installation"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.packmangrinst
        Me.PictureBox8.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 8.5!)
        Me.Label11.Location = New System.Drawing.Point(44, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(296, 28)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "You can install CoreGUI just for you or for all users so" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "it will automatically load"& _
    " when you login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button10.Location = New System.Drawing.Point(320, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(300, 50)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "Show OEM Product Key"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabMainMenu)
        Me.TabControl1.Controls.Add(Me.TabMainMenu2)
        Me.TabControl1.Controls.Add(Me.TabMainMenu3)
        Me.TabControl1.Controls.Add(Me.TabMainMenuLV)
        Me.TabControl1.Controls.Add(Me.TabAbout)
        Me.TabControl1.Controls.Add(Me.TabSpecs)
        Me.TabControl1.Controls.Add(Me.TabConnectivity2)
        Me.TabControl1.Controls.Add(Me.TabDisplay)
        Me.TabControl1.Controls.Add(Me.TabStorage)
        Me.TabControl1.Controls.Add(Me.TabPersonalisation)
        Me.TabControl1.Controls.Add(Me.TabActivation)
        Me.TabControl1.Controls.Add(Me.TabUpdates)
        Me.TabControl1.Controls.Add(Me.TabAdditionalDependancies)
        Me.TabControl1.Controls.Add(Me.TabDiagnostics)
        Me.TabControl1.Controls.Add(Me.TabDrivers)
        Me.TabControl1.Controls.Add(Me.tabPower)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 92)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1930, 673)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 6
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1936, 768)
        Me.TableLayoutPanel4.TabIndex = 9
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Button12, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button62, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button63, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Button13, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1930, 83)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel18, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.TabControl5, 0, 1)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel17.TabIndex = 11
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label20, 0, 1)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(440, 100)
        Me.TableLayoutPanel18.TabIndex = 12
        '
        'TabMainMenu
        '
        Me.TabMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabMainMenu.Controls.Add(Me.TableLayoutPanel19)
        Me.TabMainMenu.Location = New System.Drawing.Point(4, 33)
        Me.TabMainMenu.Name = "TabMainMenu"
        Me.TabMainMenu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMainMenu.Size = New System.Drawing.Size(1922, 636)
        Me.TabMainMenu.TabIndex = 18
        Me.TabMainMenu.Text = "Easy Access"
        '
        'TabMainMenu2
        '
        Me.TabMainMenu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabMainMenu2.Controls.Add(Me.TableLayoutPanel22)
        Me.TabMainMenu2.Location = New System.Drawing.Point(4, 33)
        Me.TabMainMenu2.Name = "TabMainMenu2"
        Me.TabMainMenu2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMainMenu2.Size = New System.Drawing.Size(1922, 636)
        Me.TabMainMenu2.TabIndex = 19
        Me.TabMainMenu2.Text = "EasyAccess"
        '
        'Button59
        '
        Me.Button59.BackgroundImage = My.Resources.Resources.down
        Me.Button59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button59.Location = New System.Drawing.Point(3, 426)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(1520, 69)
        Me.Button59.TabIndex = 26
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.BackgroundImage = My.Resources.Resources.extra_dependancies1
        Me.Button51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button51.Location = New System.Drawing.Point(1143, 211)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(374, 203)
        Me.Button51.TabIndex = 25
        Me.Button51.Text = "Additional Dependancies"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.BackgroundImage = My.Resources.Resources.updates
        Me.Button52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button52.Location = New System.Drawing.Point(763, 211)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(374, 203)
        Me.Button52.TabIndex = 24
        Me.Button52.Text = "Updates"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.BackgroundImage = My.Resources.Resources.activation
        Me.Button53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button53.Location = New System.Drawing.Point(383, 211)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(374, 203)
        Me.Button53.TabIndex = 23
        Me.Button53.Text = "Activation"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.BackgroundImage = My.Resources.Resources.customisation1
        Me.Button54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button54.Location = New System.Drawing.Point(3, 211)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(374, 203)
        Me.Button54.TabIndex = 22
        Me.Button54.Text = "Personalisation"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.BackgroundImage = My.Resources.Resources.storage
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button50.Location = New System.Drawing.Point(1143, 3)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(374, 202)
        Me.Button50.TabIndex = 21
        Me.Button50.Text = "Storage"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.BackgroundImage = My.Resources.Resources.display
        Me.Button49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button49.Location = New System.Drawing.Point(763, 3)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(374, 202)
        Me.Button49.TabIndex = 20
        Me.Button49.Text = "Display"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.connectivity
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button15.Location = New System.Drawing.Point(383, 3)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(374, 202)
        Me.Button15.TabIndex = 19
        Me.Button15.Text = "Connectivity"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.about
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button14.Location = New System.Drawing.Point(3, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(374, 202)
        Me.Button14.TabIndex = 18
        Me.Button14.Text = "About"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 3
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.TableLayoutPanel20, 1, 1)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel19.TabIndex = 27
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.TableLayoutPanel21, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Button59, 0, 1)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(194, 66)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(1526, 498)
        Me.TableLayoutPanel20.TabIndex = 28
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 4
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.Button14, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button51, 3, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Button15, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button52, 2, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Button49, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button53, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Button50, 3, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Button54, 0, 1)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 2
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(1520, 417)
        Me.TableLayoutPanel21.TabIndex = 28
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel23, 1, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Button58, 1, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 3
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(1916, 630)
        Me.TableLayoutPanel22.TabIndex = 28
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 1
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel24, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Button6, 0, 1)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(194, 66)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(1526, 498)
        Me.TableLayoutPanel23.TabIndex = 28
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 4
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Button55, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Button56, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Button57, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Button21, 3, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 2
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(1520, 417)
        Me.TableLayoutPanel24.TabIndex = 28
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.down
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button6.Location = New System.Drawing.Point(3, 426)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(1520, 69)
        Me.Button6.TabIndex = 26
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button55.Image = My.Resources.Resources.diagnostics
        Me.Button55.Location = New System.Drawing.Point(3, 3)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(374, 202)
        Me.Button55.TabIndex = 13
        Me.Button55.Text = "Diagnostics"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button56.Image = My.Resources.Resources.drivers
        Me.Button56.Location = New System.Drawing.Point(383, 3)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(374, 202)
        Me.Button56.TabIndex = 14
        Me.Button56.Text = "Drivers"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button57.Image = My.Resources.Resources.specs
        Me.Button57.Location = New System.Drawing.Point(763, 3)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(374, 202)
        Me.Button57.TabIndex = 15
        Me.Button57.Text = "PC Specs"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.BackgroundImage = My.Resources.Resources.PrivTB
        Me.Button62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button62.Name = "Button62"
        Me.Button62.Text = "Help"
        '
        'Button60
        '
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Location = New System.Drawing.Point(549, 44)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(203, 61)
        Me.Button60.Text = "Server Manager"
        Me.TabStorage.Controls.Add(Me.Button60)
        '
        'Button58
        '
        Me.Button58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Name = "Button58"
        '
        'TabMainMenu3
        '
        Me.TabMainMenu3.BackColor = System.Drawing.Color.FromArgb(25, 25, 25)
        Me.TabMainMenu3.ForeColor = System.Drawing.Color.White
        Me.TabMainMenu3.Name = "TabMainMenu3"
        Me.TabMainMenu3.Text = "Main Menu 3"
        '
        'Button74
        '
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Location = New System.Drawing.Point(197, 69)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(374, 202)
        Me.Button74.Text = "Known Issues"
        Me.TabMainMenu3.Controls.Add(Me.Button74)
        '
        'Button78
        '
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Location = New System.Drawing.Point(577, 69)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(374, 202)
        Me.Button78.Text = "TPM Information"
        Me.TabMainMenu3.Controls.Add(Me.Button78)
        '
        'Button79
        '
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Location = New System.Drawing.Point(957, 69)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(374, 202)
        Me.Button79.Text = "Roles && Features"
        Me.TabMainMenu3.Controls.Add(Me.Button79)
        '
        'Button80
        '
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.Location = New System.Drawing.Point(1337, 69)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(374, 202)
        Me.Button80.Text = "User Accounts"
        Me.TabMainMenu3.Controls.Add(Me.Button80)
        '
        'Button81
        '
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Location = New System.Drawing.Point(197, 277)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(374, 202)
        Me.Button81.Text = "Security Centre"
        Me.TabMainMenu3.Controls.Add(Me.Button81)
        '
        'Button82
        '
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Location = New System.Drawing.Point(577, 277)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(374, 202)
        Me.Button82.Text = "List View"
        Me.TabMainMenu3.Controls.Add(Me.Button82)
        '
        'Button73
        '
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Location = New System.Drawing.Point(197, 492)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(754, 69)
        Me.Button73.Text = "Back"
        Me.TabMainMenu3.Controls.Add(Me.Button73)
        '
        'Button72
        '
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Location = New System.Drawing.Point(957, 492)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(754, 69)
        Me.Button72.Text = "Main Menu"
        Me.TabMainMenu3.Controls.Add(Me.Button72)
        '
        'TabMainMenuLV
        '
        Me.TabMainMenuLV.BackColor = System.Drawing.Color.FromArgb(25, 25, 25)
        Me.TabMainMenuLV.ForeColor = System.Drawing.Color.White
        Me.TabMainMenuLV.Name = "TabMainMenuLV"
        Me.TabMainMenuLV.Text = "Main Menu List View"
        '
        'Button83
        '
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.Location = New System.Drawing.Point(197, 492)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(1526, 69)
        Me.Button83.Text = "Main Menu"
        Me.TabMainMenuLV.Controls.Add(Me.Button83)
        '
        'TabDrivers
        '
        Me.TabDrivers.BackColor = System.Drawing.Color.FromArgb(25, 25, 25)
        Me.TabDrivers.ForeColor = System.Drawing.Color.White
        Me.TabDrivers.Name = "TabDrivers"
        Me.TabDrivers.Text = "Drivers"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(6, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(250, 50)
        Me.Button5.Text = "Poll drivers"
        Me.TabDrivers.Controls.Add(Me.Button5)
        '
        'Button39
        '
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Location = New System.Drawing.Point(262, 6)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(250, 50)
        Me.Button39.Text = "Device Manager"
        Me.TabDrivers.Controls.Add(Me.Button39)
        '
        'Button64
        '
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Location = New System.Drawing.Point(774, 6)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(250, 50)
        Me.Button64.Text = "Driver Verifier"
        Me.TabDrivers.Controls.Add(Me.Button64)
        '
        'dqout
        '
        Me.dqout.BackColor = System.Drawing.Color.FromArgb(25, 25, 25)
        Me.dqout.ForeColor = System.Drawing.Color.White
        Me.dqout.Location = New System.Drawing.Point(6, 62)
        Me.dqout.Multiline = True
        Me.dqout.Name = "dqout"
        Me.dqout.ReadOnly = True
        Me.dqout.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.dqout.Size = New System.Drawing.Size(1906, 564)
        Me.TabDrivers.Controls.Add(Me.dqout)
        '
        'tabPower
        '
        Me.tabPower.BackColor = System.Drawing.Color.FromArgb(25, 25, 25)
        Me.tabPower.ForeColor = System.Drawing.Color.White
        Me.tabPower.Name = "tabPower"
        Me.tabPower.Text = "Power"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "Hibernation On"
        Me.tabPower.Controls.Add(Me.RadioButton1)
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 52)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Hibernation Off"
        Me.tabPower.Controls.Add(Me.RadioButton2)
        '
        'Button69
        '
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Location = New System.Drawing.Point(12, 92)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(250, 50)
        Me.Button69.Text = "Apply"
        Me.tabPower.Controls.Add(Me.Button69)
        '
        'Button70
        '
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Location = New System.Drawing.Point(870, 115)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(300, 50)
        Me.Button70.Text = "Manage Multiple Displays"
        Me.TabDisplay.Controls.Add(Me.Button70)
        '
        'Button71
        '
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Location = New System.Drawing.Point(870, 171)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(300, 50)
        Me.Button71.Text = "Monitor Colour Settings"
        Me.TabDisplay.Controls.Add(Me.Button71)
        '
        'Button65
        '
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Location = New System.Drawing.Point(6, 6)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(300, 50)
        Me.Button65.Text = "Device Pairing Wizard"
        Me.TabPage22.Controls.Add(Me.Button65)
        '
        'Button66
        '
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Location = New System.Drawing.Point(6, 62)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(300, 50)
        Me.Button66.Text = "nvidia-smi"
        Me.TabPage22.Controls.Add(Me.Button66)
        '
        'Button67
        '
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Location = New System.Drawing.Point(6, 118)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(300, 50)
        Me.Button67.Text = "GeForce Experience"
        Me.TabPage22.Controls.Add(Me.Button67)
        '
        'Button68
        '
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Location = New System.Drawing.Point(6, 174)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(300, 50)
        Me.Button68.Text = "NVIDIA Control Panel"
        Me.TabPage22.Controls.Add(Me.Button68)
        '
        'Button86
        '
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.Visible = False
        Me.Button86.Location = New System.Drawing.Point(82, 200)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(250, 50)
        Me.Button86.Text = "Check Again"
        Me.TabPage28.Controls.Add(Me.Button86)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(82, 150)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "Firewall information for updates"
        Me.TabPage28.Controls.Add(Me.LinkLabel1)
        '
        'Button87
        '
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.Location = New System.Drawing.Point(8, 90)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(350, 60)
        Me.Button87.Text = "Startup Applications Manager"
        Me.TabPage12.Controls.Add(Me.Button87)
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Default", "Windows Classic", "Debug Mode", "Windows Server 2012", "Windows Server 2016", "Custom"})
        Me.ComboBox1.Location = New System.Drawing.Point(700, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(600, 32)
        Me.TabPersonalisation.Controls.Add(Me.ComboBox1)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Location = New System.Drawing.Point(700, 90)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(600, 30)
        Me.TabPersonalisation.Controls.Add(Me.ToolStrip1)
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Location = New System.Drawing.Point(700, 126)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(600, 30)
        Me.TabPersonalisation.Controls.Add(Me.ToolStrip2)
        '
        'ToolStrip3
        '
        Me.ToolStrip3.AutoSize = False
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Location = New System.Drawing.Point(700, 162)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(600, 30)
        Me.TabPersonalisation.Controls.Add(Me.ToolStrip3)
        '
        'ToolStrip4
        '
        Me.ToolStrip4.AutoSize = False
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.Location = New System.Drawing.Point(700, 198)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(600, 30)
        Me.TabPersonalisation.Controls.Add(Me.ToolStrip4)
        '
        'CoreSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1936, 768)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Name = "CoreSettings"
        Me.Opacity = 0.1R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CoreSettings"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabDiagnostics.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.AdvancedAppDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAdditionalDependancies.ResumeLayout(False)
        Me.TabAdditionalDependancies.PerformLayout()
        Me.TabUpdates.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage29.ResumeLayout(False)
        Me.TabActivation.ResumeLayout(False)
        Me.TabActivation.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPersonalisation.ResumeLayout(False)
        Me.TabPersonalisation.PerformLayout()
        Me.TabStorage.ResumeLayout(False)
        Me.TabStorage.PerformLayout()
        CType(Me.driview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDisplay.ResumeLayout(False)
        Me.TabDisplay.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabConnectivity2.ResumeLayout(False)
        Me.TabConnectivity2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSpecs.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAbout.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TabMainMenu.ResumeLayout(False)
        Me.TabMainMenu2.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
