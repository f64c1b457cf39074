' Holds Form1's shared state and the references to its controls, as one part of a partial Windows
' Forms class. Private fields, public fields that other code reaching a Form1 instance can read
' and set, and a user32 import sit beside Friend WithEvents references to menus, toolbars, labels
' and timers. Every field starts at its type's default (Nothing, False or 0) until something
' assigns it, so readers must not assume a value has been set.
Imports System.IO.Ports
Imports System.Management
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim fields are Private, so this string group and the later Dim fields can be
    ''' reached only from inside Form1.
    ''' </summary>
    Dim HelloFriend As String
    Dim HelloFrend2 As String
    Dim HelloFriend3 As String
    Dim HelloFriend4 As String
    Dim HelloFriend5 As String
    Dim loglocation As String
    ''' <summary>
    ''' Public Boolean flags such as this one read as False until set, so any check on them takes
    ''' the false branch on a fresh form.
    ''' </summary>
    Public isdevmode As Boolean
    ''' <summary>
    ''' These public fields have no As clause, so they are typed Object: a Boolean, String or number
    ''' stored here is boxed, and operations on them bind at run time rather than being checked when
    ''' compiled.
    ''' </summary>
    Public productionmode
    Public guestaccount
    Public appname
    Public appver
    Public apptyp
    Public appcodename
    Public disableIE As Boolean
    ''' <summary>
    ''' A Double field defaults to 0.0 until assigned.
    ''' </summary>
    Public appopacit As Double
    Public curres As String
    Public curscreenres As String
    Public basedir As String
    Public ModularityAppsDir As String
    Public UnsignedAppCrashTag As String
    Public unsignedAppCrashLog As String
    Public isVM As Boolean
    ''' <summary>
    ''' An Integer field that starts at 0.
    ''' </summary>
    Public tStop As Integer
    ''' <summary>
    ''' The list is declared but not created here; it stays Nothing until a New List(Of String) is
    ''' assigned, and calling Add or Count before that throws a NullReferenceException.
    ''' </summary>
    Public curdocks As List(Of String)
    Public showAppsOnTaskbar As Boolean
    Public privatebuild As Boolean
    Public LOGGINGMODE As Boolean
    Public useDockPolicy As Boolean
    Public DefaultPolicyLocation As String
    Public resourcepacklocation As String
    ''' <summary>
    ''' Like the other untyped public fields, this is an Object, so assigning a Boolean here boxes
    ''' it.
    ''' </summary>
    Public UseUpperBar
    ''' <summary>
    ''' Declares the Win32 ShowWindow function from user32, taking a window handle and a show
    ''' command and returning nonzero if the window was visible before the call.
    ''' </summary>
    Public Declare Function ShowWindow Lib "user32" (ByVal hWnd As Integer, ByVal nCmdShow As Integer) As Integer
    ''' <summary>
    ''' Declared with Dim and without WithEvents, so a Handles clause cannot target this button; its
    ''' events would have to be attached with AddHandler.
    ''' </summary>
    Dim CGUIUPDDOCKICON As ToolStripButton
    Public IsSOWARNenabled As Boolean
    ''' <summary>
    ''' A private PowerStatus field from Windows Forms, which describes battery and AC line state;
    ''' it is Nothing until assigned.
    ''' </summary>
    Dim batsync As PowerStatus
    ''' <summary>
    ''' The charging flag and the Integer status below start as False and 0.
    ''' </summary>
    Dim batIsCharging As Boolean
    Dim batstat As Integer
    ''' <summary>
    ''' Another plain private ToolStripButton without WithEvents, so its events are wired with
    ''' AddHandler rather than Handles.
    ''' </summary>
    Dim mtthreadcs As ToolStripButton
    Dim usew8men As Boolean
    ''' <summary>
    ''' Untyped public field, so it holds Object like the others declared without As.
    ''' </summary>
    Public curav
    Public startTestingApp As Boolean
    Dim detectedAV As String
    Dim avPATH As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields are visible across the assembly, and assigning a new control to one
    ''' moves every Handles-based handler onto that control, while the old one stops raising into
    ''' this form.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ModularityMenu_TaskManager As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CoreGUIDockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DockSettingsToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Each Timer field listed here raises its events only after it is enabled and started.
    ''' </summary>
    Friend WithEvents AutoUpdateCheck As Timer
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents AppMenu As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents SystemLogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    ''' <summary>
    ''' Like the other WithEvents timers, this field is Nothing until a Timer is assigned, so any
    ''' Handles handler on it does nothing before then.
    ''' </summary>
    Friend WithEvents switch2Priv As Timer
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents CGUISYSPROTSVC As Timer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStrip3 As ToolStrip
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents crtm As ToolStripLabel
    Friend WithEvents curscrnres As ToolStripLabel
    Friend WithEvents curnet As ToolStripLabel
    Friend WithEvents ToolStripButton1 As ToolStripButton
    ''' <summary>
    ''' This button and the label after it are separate fields, so showing or hiding one leaves the
    ''' other unchanged.
    ''' </summary>
    Friend WithEvents UpdateAvailable As ToolStripButton
    Friend WithEvents updatenotif As ToolStripLabel
    Friend WithEvents ModularityTestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents ToolStrip4 As ToolStrip
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents avmondock As ToolStripButton
    Friend WithEvents batmon As ToolStripButton
    ''' <summary>
    ''' A WithEvents timer declared next to the battery status button above it.
    ''' </summary>
    Friend WithEvents batman As Timer
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripButton on a toolbar can be shown or hidden through its Visible property without
    ''' removing it from the strip.
    ''' </summary>
    Friend WithEvents debugwarningnotif As ToolStripButton
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripMenuItem
    Friend WithEvents CoreGUITaskManagerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WindowsTaskManagerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    ''' <summary>
    ''' A second context menu next to ContextMenuStrip1 and AppMenu; each strip owns its own item
    ''' collection.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents StartWRSAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WRSAPollToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cguiupdappmenu As ToolStripMenuItem
    Friend WithEvents SecurityToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AVToolkitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AVDetectorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AVMonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As ToolStripMenuItem
    Friend WithEvents hpiloconsMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripMenuItem28 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripLSILSA As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As ToolStripMenuItem
    Friend WithEvents CoreGUIFileExplorerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WindowsFileExplorerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As ToolStripMenuItem
    Friend WithEvents MenuDiskManagement As ToolStripMenuItem
    Friend WithEvents MenuGames As ToolStripMenuItem
    Friend WithEvents MenuBenchmarking As ToolStripMenuItem
    Friend WithEvents MenuInternet As ToolStripMenuItem
    Friend WithEvents MenuNetwork As ToolStripMenuItem
    Friend WithEvents MenuArt As ToolStripMenuItem
    Friend WithEvents MenuDiagnostics As ToolStripMenuItem
    Friend WithEvents MenuHWControl As ToolStripMenuItem
    Friend WithEvents CoreGUIUserToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuAudio As ToolStripMenuItem
    Friend WithEvents MenuBusiness As ToolStripMenuItem
    Friend WithEvents MenuDevelopment As ToolStripMenuItem
    Friend WithEvents MenuFileAndCompression As ToolStripMenuItem
    Friend WithEvents MenuTextEditor As ToolStripMenuItem
    Friend WithEvents MenuSecurity As ToolStripMenuItem
    Friend WithEvents MenuUPS As ToolStripMenuItem
    Friend WithEvents MenuP2P As ToolStripMenuItem
    Friend WithEvents MenuSystem As ToolStripMenuItem
    Friend WithEvents MenuVideo As ToolStripMenuItem
    Friend WithEvents MenuCoreGUI As ToolStripMenuItem
    Friend WithEvents MenuOffice As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As ToolStripMenuItem
    Friend WithEvents Fmgrv3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As ToolStripMenuItem
    ''' <summary>
    ''' A WithEvents toolbar button, so a handler can attach to it with a Handles clause.
    ''' </summary>
    Friend WithEvents vmwaretoolstray As ToolStripButton
    ''' <summary>
    ''' The last menu item reference; like every WithEvents field here it is Nothing until a control
    ''' is assigned.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem58 As ToolStripMenuItem
End Class
