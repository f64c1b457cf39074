Imports System.ComponentModel
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Management


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is declared WithEvents, so every Sub whose Handles clause names a field is
    ''' attached to whatever control is assigned to that field, and is detached from the old control
    ''' when the field is reassigned. Like all Windows Forms controls, these must be read and
    ''' changed only on the thread that created them, or through Invoke from other threads.
    ''' </summary>
    Friend WithEvents Button30 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting Visible on a TabPage does not hide its tab header. A page is hidden only by removing
    ''' it from its TabControl's TabPages collection and shown again by adding it back, which also
    ''' changes the index of every page after it.
    ''' </summary>
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents cachewarning As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckedChanged fires when Checked is set from code as well as when the user clicks, so its
    ''' handlers also run during any programmatic setup of this box.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents opacstat As System.Windows.Forms.Label
    ''' <summary>
    ''' The six column fields that follow belong to this grid. Renaming or removing one also changes
    ''' every place that reads cells by that column.
    ''' </summary>
    Friend WithEvents driview As System.Windows.Forms.DataGridView
    Friend WithEvents Button45 As System.Windows.Forms.Button
    ''' <summary>
    ''' By default a DataGridView lets users add rows and shows one extra new row at the end whose
    ''' cells hold Nothing. A loop that reads cells through these columns must skip that row with
    ''' IsNewRow or handle Nothing; otherwise converting the empty value fails.
    ''' </summary>
    Friend WithEvents DiskNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FriendlyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FreeSpace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalSpace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dtype As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A TableLayoutPanel places each child by its row and column cell, not by Location. Moving a
    ''' control means changing its cell through SetRow and SetColumn, and a cell holds at most one
    ''' control.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' An ImageList is a component, not a control. Other controls that draw from it refer to its
    ''' images by index or key, so inserting or removing an image shifts what every index-based
    ''' reference shows.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value outside Minimum to Maximum throws ArgumentOutOfRangeException. Scroll is
    ''' raised only when the user moves the thumb, while ValueChanged is raised for every change,
    ''' including changes made in code.
    ''' </summary>
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Assigning Value outside Minimum to Maximum throws ArgumentOutOfRangeException, but Increment
    ''' and PerformStep clamp to the bounds instead. For example, with Maximum 100, Value 95 and
    ''' Step 10, PerformStep leaves Value at 100.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TabDrivers As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' On a TabControl, the Selecting event can cancel a page switch before it takes effect, while
    ''' SelectedIndexChanged is raised only after the new page is shown. Code that must block
    ''' leaving a page belongs in Selecting.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TabMainMenu As System.Windows.Forms.TabPage
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TabMainMenu2 As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents TabControl8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' MaxLength limits only text that the user types. Text assigned through Text or AppendText is
    ''' not cut, so output written here from code can grow past that limit.
    ''' </summary>
    Friend WithEvents dqout As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl9 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Column1 is this grid's only declared column.
    ''' </summary>
    Friend WithEvents AdvancedAppDGV As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Cells in a DataGridViewTextBoxColumn hold values of type Object. A value read from a cell
    ''' may be Nothing or a type other than String, so it needs a check before it is converted.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' ToolStrip items such as these buttons belong to a ToolStrip's Items collection and not to
    ''' any Controls collection. A search through the form's Controls tree never reaches them, and
    ''' their Click events are raised by the item, not by the strip.
    ''' </summary>
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' While nothing is chosen, SelectedIndex is -1 and SelectedItem is Nothing, so handlers must
    ''' check for that before they use the selection. SelectedIndexChanged also fires when
    ''' SelectedIndex is set in code.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents TabMCS As System.Windows.Forms.TabPage
    ''' <summary>
    ''' DataGridViewTextBoxColumn3 is this grid's only declared column.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicking a LinkLabel only raises LinkClicked; the control opens nothing by itself.
    ''' LinkVisited stays False unless code sets it.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Button90 As System.Windows.Forms.Button
    ''' <summary>
    ''' With AutoCheck on, checking a RadioButton clears the others in the same parent container
    ''' only. Grouping therefore follows which container each button sits in, not the order of these
    ''' declarations or the numbers in their names.
    ''' </summary>
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button89 As System.Windows.Forms.Button
    ''' <summary>
    ''' When the user moves the check from one RadioButton to another in the same container,
    ''' CheckedChanged is raised on both. For example, moving from RadioButton3 to RadioButton4 runs
    ''' a handler for RadioButton3 with Checked False and one for RadioButton4 with Checked True, so
    ''' handlers should test Checked before acting.
    ''' </summary>
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The numbers in these button names do not follow their declaration order. Focus order comes
    ''' from TabIndex, and on-screen position comes from each control's container and Location, so
    ''' reordering or renaming these fields moves nothing on the form.
    ''' </summary>
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button

    ''' <summary>
    ''' This field has no As clause, so it is typed Object and member calls on it bind late at run
    ''' time.
    ''' </summary>
    Public multithreadedDockLink

End Class
