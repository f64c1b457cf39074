' Lists the installed Windows roles and features by running PowerShell's get-windowsfeature,
' redirecting its output to c:\cgui\instfeat.inf and showing that file's text in TextBox1. On load
' the form adds a button to Form1's ToolStrip2, shows the modal loader, and gathers features only
' when loader.OSName contains "server" or devBypassState is True. The waiter form is shown first
' and closed when gathering ends, fails or is refused, and closing the form removes the toolbar
' button again.
Imports System.IO

Public Class RolesAndFeatures
    ''' <summary>
    ''' One button per form instance: InitDockTab sets it up and adds it to the toolbar, and the
    ''' FormClosing handler removes it.
    ''' </summary>
    Dim alas As New ToolStripButton
    ''' <summary>
    ''' Each click flips the window state, so a minimized form becomes normal and a form in any
    ''' other state becomes minimized.
    ''' </summary>
    Public Sub alas_click()

        Me.BringToFront()
        Show()
        If Me.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
            Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Else
            Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        End If
    End Sub

    Private Sub ServerManager_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any exception is swallowed so a failed removal cannot stop the form from closing.
            Form1.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try
    End Sub

    Sub InitDockTab()
        Try
            With alas
                ' The doubled ampersand shows a literal "&", because a single one would mark a
                ' mnemonic key.
                .Text = "Roles && Features"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "Roles"
                .Image = My.Resources.dedupeman
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch ex As Exception

        End Try
    End Sub
    Sub gfeatures()
        waiter.Label3.Visible = True
        waiter.Label3.Text = "Cleaning up..."
        Try
            ' The old output is deleted first, so the existence check after PowerShell exits only
            ' sees a file from this run.
            If CheckForFile("c:\cgui\instfeat.inf") = True Then
                My.Computer.FileSystem.DeleteFile("c:\cgui\instfeat.inf")
            Else

            End If
            log("Get winfeatures...")
            Dim powershell As New Process()
            powershell.StartInfo.FileName = "powershell"
            ' The redirect runs inside PowerShell, so the file appears only if PowerShell ran and
            ' could write to c:\cgui.
            powershell.StartInfo.Arguments = "get-windowsfeature > c:\cgui\instfeat.inf"
            powershell.StartInfo.CreateNoWindow = True
            powershell.StartInfo.UseShellExecute = False
            powershell.Start()
            waiter.Label3.Visible = True
            waiter.Label3.Text = "Waiting for PowerShell to finish up..."
            log("Get winfeatures...started")
            ' Blocks the UI thread until PowerShell exits, so the file is complete before it is
            ' read.
            powershell.WaitForExit()
            powershell.Dispose()
            log("Get winfeatures...exited.")
            waiter.Label3.Visible = False
            waiter.Close()
            If CheckForFile("c:\cgui\instfeat.inf") = True Then
                TextBox1.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\instfeat.inf")
            Else
                log("Missing file...")
                showNotifcation(My.Resources.noentry, "Roles && Features", "Unable to gather installed features.", True, 30)
                errorHandler("Roles and Features", "Server Manager was unable to identify the current installed features and roles." & Environment.NewLine & " This usually occurs when the Roles and Features applet is loaded on non-Windows Server versions. Please ensure at least 1MB disk space is free." & Environment.NewLine & Environment.NewLine & "[X] The file could not be found.")
                Me.Close()
            End If
        Catch ex As Exception
            waiter.Close()
            errorHandler("loader", ex.Message)
        End Try
    End Sub
    Private Sub RolesAndFeatures_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        waiter.Show()
        InitDockTab()
        Button13.BringToFront()
        Button12.BringToFront()
        TabControl1.SelectedTab() = TabPage1
        ' ShowDialog blocks until the loader closes, so OSName is read only after the loader has
        ' finished.
        loader.ShowDialog()
        If loader.OSName.ToString.ToLower.Contains("server") Then
            gfeatures()

        Else
            If devBypassState = True Then
                gfeatures()
            Else
                errorHandler("Server Manager", "Managing roles and features is only supported on server editions of Windows.")
                waiter.Close()
                Me.Close()
            End If

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        TabControl1.SelectedTab() = TabPage2
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        TabControl1.SelectedTab() = TabPage1
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TabControl1.SelectedTab() = TabPage1
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' TabPage3 can be reached only while devBypassState is True.
        If devBypassState = True Then
            TabControl1.SelectedTab = TabPage3
        End If
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub
End Class
