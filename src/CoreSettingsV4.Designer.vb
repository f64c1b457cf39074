<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoreSettingsV4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MinimiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabAbout = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.produinfo = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.opacstat = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.branchversion = New System.Windows.Forms.Label()
        Me.TabSpecs = New System.Windows.Forms.TabPage()
        Me.TabConnectivity = New System.Windows.Forms.TabPage()
        Me.TabDisplay = New System.Windows.Forms.TabPage()
        Me.TabDrivers = New System.Windows.Forms.TabPage()
        Me.TabStorage = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PCSpecs = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cachewarning = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.pctype = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.connectionstatus = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.icon_network = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.icon_internet = New System.Windows.Forms.PictureBox()
        Me.icon_ypc = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.disapt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.curres = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabAbout.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSpecs.SuspendLayout()
        Me.TabConnectivity.SuspendLayout()
        Me.TabDisplay.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(994, -10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(11, 746)
        Me.PictureBox4.TabIndex = 634
        Me.PictureBox4.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        Me.Timer1.Tag = "0"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.vrtb
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(940, -2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 35)
        Me.Button1.TabIndex = 638
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MinimiseToolStripMenuItem
        '
        Me.MinimiseToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.MinimiseToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MinimiseToolStripMenuItem.Name = "MinimiseToolStripMenuItem"
        Me.MinimiseToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.MinimiseToolStripMenuItem.Text = "Minimise"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimiseToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(124, 48)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.vtb
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Image = My.Resources.Resources.dedupeman
        Me.PictureBox1.Location = New System.Drawing.Point(4, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 35)
        Me.PictureBox1.TabIndex = 639
        Me.PictureBox1.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.Location = New System.Drawing.Point(-1, 714)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1171, 27)
        Me.PictureBox5.TabIndex = 635
        Me.PictureBox5.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.vtb
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(-1, -2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1262, 35)
        Me.PictureBox2.TabIndex = 632
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(-93, 10)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 726)
        Me.PictureBox3.TabIndex = 633
        Me.PictureBox3.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Image = My.Resources.Resources.vtb600
        Me.Label1.Location = New System.Drawing.Point(46, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 17)
        Me.Label1.TabIndex = 636
        Me.Label1.Text = "CoreGUI Settings"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.vtb
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(881, -2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 35)
        Me.Button2.TabIndex = 640
        Me.Button2.Text = "_"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabAbout)
        Me.TabControl1.Controls.Add(Me.TabSpecs)
        Me.TabControl1.Controls.Add(Me.TabConnectivity)
        Me.TabControl1.Controls.Add(Me.TabDisplay)
        Me.TabControl1.Controls.Add(Me.TabDrivers)
        Me.TabControl1.Controls.Add(Me.TabStorage)
        Me.TabControl1.Location = New System.Drawing.Point(194, 39)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(806, 679)
        Me.TabControl1.TabIndex = 641
        '
        'TabAbout
        '
        Me.TabAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabAbout.Controls.Add(Me.GroupBox11)
        Me.TabAbout.Controls.Add(Me.produinfo)
        Me.TabAbout.Controls.Add(Me.Label30)
        Me.TabAbout.Controls.Add(Me.GroupBox12)
        Me.TabAbout.Controls.Add(Me.PictureBox6)
        Me.TabAbout.Controls.Add(Me.Label8)
        Me.TabAbout.Controls.Add(Me.PictureBox7)
        Me.TabAbout.Controls.Add(Me.branchversion)
        Me.TabAbout.Location = New System.Drawing.Point(4, 24)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAbout.Size = New System.Drawing.Size(798, 651)
        Me.TabAbout.TabIndex = 0
        Me.TabAbout.Text = "About"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button61)
        Me.GroupBox11.Controls.Add(Me.PictureBox11)
        Me.GroupBox11.Controls.Add(Me.CheckBox2)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox11.Location = New System.Drawing.Point(13, 499)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(425, 149)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Updates"
        '
        'Button61
        '
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Location = New System.Drawing.Point(268, 93)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(151, 47)
        Me.Button61.TabIndex = 10
        Me.Button61.Text = "CoreGUI Updates"
        Me.Button61.UseVisualStyleBackColor = True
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
        Me.CheckBox2.Location = New System.Drawing.Point(14, 108)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(189, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Disable Automatic Update Checker"
        Me.CheckBox2.UseVisualStyleBackColor = True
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
        'produinfo
        '
        Me.produinfo.AutoSize = True
        Me.produinfo.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.produinfo.Location = New System.Drawing.Point(139, 13)
        Me.produinfo.Name = "produinfo"
        Me.produinfo.Size = New System.Drawing.Size(193, 33)
        Me.produinfo.TabIndex = 10
        Me.produinfo.Text = "Core-GUI v0.0.0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label30.Location = New System.Drawing.Point(582, 79)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(179, 17)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "Product Information / About..."
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.opacstat)
        Me.GroupBox12.Controls.Add(Me.TrackBar1)
        Me.GroupBox12.Controls.Add(Me.PictureBox10)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox12.Location = New System.Drawing.Point(444, 502)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(351, 146)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "App Transparency"
        '
        'opacstat
        '
        Me.opacstat.AutoSize = True
        Me.opacstat.Font = New System.Drawing.Font("Calibri", 16.0!)
        Me.opacstat.Location = New System.Drawing.Point(280, 11)
        Me.opacstat.Name = "opacstat"
        Me.opacstat.Size = New System.Drawing.Size(67, 27)
        Me.opacstat.TabIndex = 9
        Me.opacstat.Text = "95.8%"
        Me.opacstat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(206, 48)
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
        Me.Label10.Text = "Adjust the slider to change the opacity of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Core-GUI based applicati" &
    "ons."
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.coregui
        Me.PictureBox6.Location = New System.Drawing.Point(580, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(140, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(273, 38)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "aldafen.cloud && maintainers © 2018-2021" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All rights reserve" & _
    "d"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = My.Resources.Resources.r730
        Me.PictureBox7.Location = New System.Drawing.Point(13, 13)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox7.TabIndex = 13
        Me.PictureBox7.TabStop = False
        '
        'branchversion
        '
        Me.branchversion.AutoSize = True
        Me.branchversion.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.branchversion.Location = New System.Drawing.Point(141, 50)
        Me.branchversion.Name = "branchversion"
        Me.branchversion.Size = New System.Drawing.Size(180, 29)
        Me.branchversion.TabIndex = 11
        Me.branchversion.Text = "unknown branch"
        '
        'TabSpecs
        '
        Me.TabSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabSpecs.Controls.Add(Me.Label32)
        Me.TabSpecs.Controls.Add(Me.cachewarning)
        Me.TabSpecs.Controls.Add(Me.Button16)
        Me.TabSpecs.Controls.Add(Me.pctype)
        Me.TabSpecs.Controls.Add(Me.Label14)
        Me.TabSpecs.Controls.Add(Me.PictureBox13)
        Me.TabSpecs.Controls.Add(Me.PCSpecs)
        Me.TabSpecs.Location = New System.Drawing.Point(4, 24)
        Me.TabSpecs.Name = "TabSpecs"
        Me.TabSpecs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecs.Size = New System.Drawing.Size(798, 651)
        Me.TabSpecs.TabIndex = 1
        Me.TabSpecs.Text = "PC Specs"
        '
        'TabConnectivity
        '
        Me.TabConnectivity.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabConnectivity.Controls.Add(Me.Button34)
        Me.TabConnectivity.Controls.Add(Me.Button24)
        Me.TabConnectivity.Controls.Add(Me.Button18)
        Me.TabConnectivity.Controls.Add(Me.Button4)
        Me.TabConnectivity.Controls.Add(Me.Button5)
        Me.TabConnectivity.Controls.Add(Me.GroupBox8)
        Me.TabConnectivity.Controls.Add(Me.Button7)
        Me.TabConnectivity.Controls.Add(Me.Label9)
        Me.TabConnectivity.Controls.Add(Me.Button8)
        Me.TabConnectivity.Controls.Add(Me.Label7)
        Me.TabConnectivity.Controls.Add(Me.icon_network)
        Me.TabConnectivity.Controls.Add(Me.Label6)
        Me.TabConnectivity.Controls.Add(Me.icon_internet)
        Me.TabConnectivity.Controls.Add(Me.icon_ypc)
        Me.TabConnectivity.Controls.Add(Me.Button6)
        Me.TabConnectivity.Location = New System.Drawing.Point(4, 24)
        Me.TabConnectivity.Name = "TabConnectivity"
        Me.TabConnectivity.Size = New System.Drawing.Size(798, 651)
        Me.TabConnectivity.TabIndex = 2
        Me.TabConnectivity.Text = "Connectivity"
        '
        'TabDisplay
        '
        Me.TabDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDisplay.Controls.Add(Me.Button71)
        Me.TabDisplay.Controls.Add(Me.Button70)
        Me.TabDisplay.Controls.Add(Me.Button9)
        Me.TabDisplay.Controls.Add(Me.Label19)
        Me.TabDisplay.Controls.Add(Me.Label16)
        Me.TabDisplay.Controls.Add(Me.GroupBox2)
        Me.TabDisplay.Controls.Add(Me.GroupBox1)
        Me.TabDisplay.Location = New System.Drawing.Point(4, 24)
        Me.TabDisplay.Name = "TabDisplay"
        Me.TabDisplay.Size = New System.Drawing.Size(798, 651)
        Me.TabDisplay.TabIndex = 3
        Me.TabDisplay.Text = "Display"
        '
        'TabDrivers
        '
        Me.TabDrivers.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDrivers.Location = New System.Drawing.Point(4, 24)
        Me.TabDrivers.Name = "TabDrivers"
        Me.TabDrivers.Size = New System.Drawing.Size(798, 651)
        Me.TabDrivers.TabIndex = 4
        Me.TabDrivers.Text = "Drivers"
        '
        'TabStorage
        '
        Me.TabStorage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabStorage.Location = New System.Drawing.Point(4, 24)
        Me.TabStorage.Name = "TabStorage"
        Me.TabStorage.Size = New System.Drawing.Size(798, 651)
        Me.TabStorage.TabIndex = 5
        Me.TabStorage.Text = "Storage"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(4, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(201, 45)
        Me.Button3.TabIndex = 642
        Me.Button3.Text = "About"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PCSpecs
        '
        Me.PCSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PCSpecs.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.PCSpecs.ForeColor = System.Drawing.Color.White
        Me.PCSpecs.Location = New System.Drawing.Point(6, 132)
        Me.PCSpecs.Multiline = True
        Me.PCSpecs.Name = "PCSpecs"
        Me.PCSpecs.ReadOnly = True
        Me.PCSpecs.Size = New System.Drawing.Size(784, 513)
        Me.PCSpecs.TabIndex = 8
        Me.PCSpecs.Text = "Push Get Specs to continue."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label32.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label32.Location = New System.Drawing.Point(131, 81)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(237, 19)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "[?] Are you using WINE? Click here."
        Me.Label32.Visible = False
        '
        'cachewarning
        '
        Me.cachewarning.AutoSize = True
        Me.cachewarning.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cachewarning.ForeColor = System.Drawing.Color.Goldenrod
        Me.cachewarning.Location = New System.Drawing.Point(131, 104)
        Me.cachewarning.Name = "cachewarning"
        Me.cachewarning.Size = New System.Drawing.Size(287, 19)
        Me.cachewarning.TabIndex = 16
        Me.cachewarning.Text = "/!\ Warning: Failed to cache specifications."
        Me.cachewarning.Visible = False
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button16.Location = New System.Drawing.Point(580, 81)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(210, 45)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Get Specs"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'pctype
        '
        Me.pctype.AutoSize = True
        Me.pctype.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.pctype.Location = New System.Drawing.Point(130, 43)
        Me.pctype.Name = "pctype"
        Me.pctype.Size = New System.Drawing.Size(238, 29)
        Me.pctype.TabIndex = 14
        Me.pctype.Text = "Server/Workstation/PC"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(128, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 37)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Windows PC"
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = My.Resources.Resources.x3850x5
        Me.PictureBox13.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox13.TabIndex = 13
        Me.PictureBox13.TabStop = False
        '
        'Button34
        '
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button34.Image = My.Resources.Resources.netman
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.Location = New System.Drawing.Point(0, 343)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(205, 44)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "Routes"
        Me.Button34.UseVisualStyleBackColor = True
        Me.Button34.Visible = False
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button24.Image = My.Resources.Resources.netman
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.Location = New System.Drawing.Point(0, 300)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(205, 44)
        Me.Button24.TabIndex = 32
        Me.Button24.Text = "Traceroute"
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.Visible = False
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button18.Image = My.Resources.Resources.netman
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(0, 258)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(205, 44)
        Me.Button18.TabIndex = 31
        Me.Button18.Text = "Ping"
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.Visible = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button4.Image = My.Resources.Resources.netman
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(0, 196)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(205, 44)
        Me.Button4.TabIndex = 30
        Me.Button4.Text = "Release/Renew IP"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button5.Image = My.Resources.Resources.netman
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(0, 155)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(205, 44)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "Flush DNS Cache" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.connectionstatus)
        Me.GroupBox8.Controls.Add(Me.PictureBox8)
        Me.GroupBox8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Location = New System.Drawing.Point(211, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(579, 341)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Current Status"
        '
        'connectionstatus
        '
        Me.connectionstatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.connectionstatus.AutoSize = True
        Me.connectionstatus.BackColor = System.Drawing.Color.Black
        Me.connectionstatus.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.connectionstatus.ForeColor = System.Drawing.Color.White
        Me.connectionstatus.Location = New System.Drawing.Point(241, 157)
        Me.connectionstatus.Name = "connectionstatus"
        Me.connectionstatus.Size = New System.Drawing.Size(131, 30)
        Me.connectionstatus.TabIndex = 1
        Me.connectionstatus.Text = "Not connected"
        Me.connectionstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.connectionstatus.UseCompatibleTextRendering = True
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Black
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Location = New System.Drawing.Point(3, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(573, 318)
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.Image = My.Resources.Resources.netman
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(0, 113)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(205, 44)
        Me.Button7.TabIndex = 20
        Me.Button7.Text = "Network Adapters"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(61, 614)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 17)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Internet"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button8.Image = My.Resources.Resources.LocalNetworkConnection
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(0, 51)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(205, 44)
        Me.Button8.TabIndex = 27
        Me.Button8.Text = "Check Connectivity"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(57, 549)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Network"
        '
        'icon_network
        '
        Me.icon_network.BackColor = System.Drawing.Color.Crimson
        Me.icon_network.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_network.Image = My.Resources.Resources.rtr64
        Me.icon_network.Location = New System.Drawing.Point(3, 533)
        Me.icon_network.Name = "icon_network"
        Me.icon_network.Size = New System.Drawing.Size(48, 48)
        Me.icon_network.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.icon_network.TabIndex = 22
        Me.icon_network.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(57, 489)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 17)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Your Computer"
        '
        'icon_internet
        '
        Me.icon_internet.BackColor = System.Drawing.Color.Crimson
        Me.icon_internet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_internet.Image = My.Resources.Resources.pet300redone
        Me.icon_internet.Location = New System.Drawing.Point(3, 597)
        Me.icon_internet.Name = "icon_internet"
        Me.icon_internet.Size = New System.Drawing.Size(48, 48)
        Me.icon_internet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.icon_internet.TabIndex = 23
        Me.icon_internet.TabStop = False
        '
        'icon_ypc
        '
        Me.icon_ypc.BackColor = System.Drawing.Color.Crimson
        Me.icon_ypc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_ypc.Image = My.Resources.Resources.netman
        Me.icon_ypc.Location = New System.Drawing.Point(3, 470)
        Me.icon_ypc.Name = "icon_ypc"
        Me.icon_ypc.Size = New System.Drawing.Size(48, 48)
        Me.icon_ypc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.icon_ypc.TabIndex = 21
        Me.icon_ypc.TabStop = False
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(0, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(205, 652)
        Me.Button6.TabIndex = 28
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Location = New System.Drawing.Point(575, 153)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(161, 50)
        Me.Button71.TabIndex = 18
        Me.Button71.Text = "Monitor Colour Settings"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Location = New System.Drawing.Point(575, 209)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(161, 50)
        Me.Button70.TabIndex = 17
        Me.Button70.Text = "Manage Multiple Displays"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(575, 265)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(161, 50)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "Change Screen Resolution"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(18, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(510, 38)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Here you can change various display options including the Screen Resolution " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and vi" &
    "ew your installed Display Adapters"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label16.Location = New System.Drawing.Point(13, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 41)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "display settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.disapt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Location = New System.Drawing.Point(3, 496)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(722, 149)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Display Adapters"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox9.Image = My.Resources.Resources.gpuman
        Me.PictureBox9.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 1
        Me.PictureBox9.TabStop = False
        '
        'disapt
        '
        Me.disapt.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.disapt.ForeColor = System.Drawing.Color.Orange
        Me.disapt.Location = New System.Drawing.Point(41, 16)
        Me.disapt.Multiline = True
        Me.disapt.Name = "disapt"
        Me.disapt.ReadOnly = True
        Me.disapt.Size = New System.Drawing.Size(675, 130)
        Me.disapt.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.curres)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Location = New System.Drawing.Point(237, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(291, 191)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Primary Display Resolution"
        '
        'curres
        '
        Me.curres.AutoSize = True
        Me.curres.BackColor = System.Drawing.Color.Black
        Me.curres.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.curres.ForeColor = System.Drawing.Color.White
        Me.curres.Location = New System.Drawing.Point(93, 89)
        Me.curres.Name = "curres"
        Me.curres.Size = New System.Drawing.Size(99, 24)
        Me.curres.TabIndex = 1
        Me.curres.Text = "1920x1080"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Black
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Image = My.Resources.Resources.dispadpt
        Me.PictureBox12.Location = New System.Drawing.Point(3, 20)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(285, 168)
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'CoreSettingsV4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 720)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button3)
        Me.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(1000, 720)
        Me.MinimumSize = New System.Drawing.Size(835, 690)
        Me.Name = "CoreSettingsV4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings (CoreSettings)"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabAbout.ResumeLayout(False)
        Me.TabAbout.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSpecs.ResumeLayout(False)
        Me.TabSpecs.PerformLayout()
        Me.TabConnectivity.ResumeLayout(False)
        Me.TabConnectivity.PerformLayout()
        Me.TabDisplay.ResumeLayout(False)
        Me.TabDisplay.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button1 As Button
    Friend WithEvents MinimiseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CloseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabAbout As TabPage
    Friend WithEvents TabSpecs As TabPage
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Button61 As Button
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents produinfo As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents opacstat As Label
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label8 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents branchversion As Label
    Friend WithEvents TabConnectivity As TabPage
    Friend WithEvents TabDisplay As TabPage
    Friend WithEvents TabDrivers As TabPage
    Friend WithEvents TabStorage As TabPage
    Friend WithEvents PCSpecs As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents cachewarning As Label
    Friend WithEvents Button16 As Button
    Friend WithEvents pctype As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Button34 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents connectionstatus As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents icon_network As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents icon_internet As PictureBox
    Friend WithEvents icon_ypc As PictureBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button70 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents disapt As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents curres As Label
    Friend WithEvents PictureBox12 As PictureBox
End Class
