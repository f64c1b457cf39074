Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the Apps menu while the splash is still up, then runs the start-up. In safe mode
    ''' safeboot does its own set-up after showing the bar.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ICEngine.isSafeMode Then Return
        ConstructMenu()
        Startup()
    End Sub

    ''' <summary>Opens the crash report with the tag and log that the failing screen set on Form1.</summary>
    Public Sub UnsignedCrash()
        Dim b As New AppCrash
        b.Tag = UnsignedAppCrashTag
        b.TextBox1.AppendText(Environment.NewLine & unsignedAppCrashLog)
        b.Show()
    End Sub

    ''' <summary>
    ''' With showAppsOnTaskbar on, docks one button on ToolStrip2 for each user process (a process
    ''' of this session other than CoreGUI) that is not docked yet; its click opens AppMenu.
    ''' </summary>
    Public Sub ForceUpdateProcs()
        If showAppsOnTaskbar = False Then Return
        If curdocks Is Nothing Then curdocks = New List(Of String)
        Dim self = Process.GetCurrentProcess()
        For Each p In Process.GetProcesses()
            If p.SessionId <> self.SessionId OrElse p.Id = self.Id OrElse curdocks.Contains(p.ProcessName) Then Continue For
            curdocks.Add(p.ProcessName)
            Dim procButton As New ToolStripButton With {.Text = p.ProcessName, .Tag = p.ProcessName, .ForeColor = Color.White}
            AddHandler procButton.Click, Sub()
                                             ToolStripMenuItem12.Text = procButton.Text
                                             AppMenu.Tag = procButton.Tag
                                             AppMenu.Show(Cursor.Position)
                                         End Sub
            ToolStrip2.Items.Add(procButton)
        Next
    End Sub

    ''' <summary>Loads a module DLL through Modularity.</summary>
    Public Sub lowDLL(ByVal path As String, ByVal name As String, ByVal show As Boolean)
        Log("[Modularity] Loading " & name & " from " & path)
        Modularity.loadwDLL(path, name)
    End Sub

    ''' <summary>Runs five checks for a Wine environment and returns how many passed.</summary>
    Public Function DetermineIfWineResults() As Integer
        Dim passed As Integer = 0
        Dim checks As New List(Of Func(Of Boolean)) From {
            Function() Registry.CurrentUser.OpenSubKey("Software\Wine") IsNot Nothing,
            Function() Registry.LocalMachine.OpenSubKey("Software\Wine") IsNot Nothing,
            Function() Environment.GetEnvironmentVariable("WINEPREFIX") IsNot Nothing OrElse Environment.GetEnvironmentVariable("WINELOADER") IsNot Nothing,
            Function() DoesProcessExist("wineserver") OrElse DoesProcessExist("winedevice"),
            Function() CheckForFile("C:\windows\system32\winecfg.exe")}
        For Each check In checks
            Try
                If check() Then passed += 1
            Catch
            End Try
        Next
        Return passed
    End Function
End Class
