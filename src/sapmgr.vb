''' <summary>
''' Lists the files in C:\cgui\autostart with their autostart state and lets the user change that
''' state, keyed by the MD5 hash of each file under the "autostart" config section. On load it fills
''' the grid and then adds a dock button to Form1's ToolStrip2, which closing removes again.
''' Double-clicking a configured row opens sapmgrctrl preset from the stored value, writes 2 for
''' allow or 1 for deny, and then rescans so the grid shows the new state.
''' </summary>
Public Class sapmgr
    ''' <summary>
    ''' One shared instance is used by InitDockTab, alas_click and FormClosing, so the Remove on
    ''' closing finds the same button that Add inserted.
    ''' </summary>
    Dim alas As New ToolStripButton
    Public Sub alas_click()
        Me.BringToFront()
        Me.Show()
        ' After the form is brought forward, each click toggles its state: a minimized window is
        ' restored, and any other state is minimized.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub


    Public Sub InitDockTab()
        Try
            With Me.alas
                .Text = "Startup Apps"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "Startup Apps"
                .Image = My.Resources.APPlauncherglows
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler Me.alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(Me.alas)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub sapmgr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        scanStartupApps()
        InitDockTab()
    End Sub
    Public Sub scanStartupApps()
        ' Clearing first stops repeated rescans from Button2 and the double-click handler from
        ' duplicating rows.
        cgapps.Rows.Clear()
        OngoingThing.Log("Reading startup application configs...")
        Dim md5Hash As String = Nothing
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            "C:\cgui\autostart")
            ' The setting name is the MD5 hash of the file's contents, so the double-click handler
            ' reaches the same setting for the same file.
            md5Hash = eMD5this(foundFile)
            ' A False read means no setting exists yet for this hash.
            If readConfig("autostart", md5Hash) = False Then
                ' Inserting at index 0 puts each file above the one before it, so the grid lists
                ' files in reverse of enumeration order.
                cgapps.Rows.Insert(0, {System.IO.Path.GetFileName(foundFile), "New Startup App, Not Configured"})
            Else
                Dim res As String = readConfig("autostart", md5Hash).ToString
                ' The text value is compared as a number: "1" shows Do NOT autostart, "2" shows
                ' Autostart Enabled, and any other value, such as "3", shows Configuration Fault.
                Select Case res
                    Case 1
                        cgapps.Rows.Insert(0, {System.IO.Path.GetFileName(foundFile), "Do NOT autostart"})
                    Case 2
                        cgapps.Rows.Insert(0, {System.IO.Path.GetFileName(foundFile), "Autostart Enabled"})
                    Case Else
                        cgapps.Rows.Insert(0, {System.IO.Path.GetFileName(foundFile), "Configuration Fault"})
                End Select
            End If

        Next
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        scanStartupApps()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub cgapps_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles cgapps.CellContentDoubleClick
        ' Cell 0 holds only the file name, so the full path is rebuilt here; a file deleted since
        ' the last scan skips the dialog and only triggers the rescan.
        If CheckForFile("c:\cgui\autostart\" & Me.cgapps.Rows(e.RowIndex).Cells(0).Value) = True Then
            Dim choiceDialog As sapmgrctrl = New CoreGUI.sapmgrctrl

            Dim md5Hash As String = Nothing

            md5Hash = eMD5this("c:\cgui\autostart\" & Me.cgapps.Rows(e.RowIndex).Cells(0).Value)
            ' Only files that already have a setting reach the dialog; the others go straight to
            ' disposal and the rescan.
            If readConfig("autostart", md5Hash) = False Then
            Else
                Dim res As String = readConfig("autostart", md5Hash).ToString
                Select Case res
                    Case 1
                        choiceDialog.RadioButton2.Checked = True
                    Case 2
                        choiceDialog.RadioButton2.Checked = True
                        choiceDialog.RadioButton1.Checked = True
                    Case Else
                        choiceDialog.RadioButton2.Checked = True
                End Select
                ' The dialog is modal, so endresult is read only after the user closes it.
                choiceDialog.ShowDialog()
                ' Allow stores 2 and deny stores 1 as DWords, the values scanStartupApps decodes;
                ' cancel writes nothing.
                Select Case choiceDialog.endresult
                    Case "allow"
                        writeConfig("autostart", md5Hash, 2, Microsoft.Win32.RegistryValueKind.DWord)
                    Case "deny"
                        writeConfig("autostart", md5Hash, 1, Microsoft.Win32.RegistryValueKind.DWord)
                    Case Else
                End Select
            End If
            choiceDialog.Dispose()
        End If

        scanStartupApps()

    End Sub

    Private Sub sapmgr_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Form1.ToolStrip2.Items.Remove(Me.alas)
        Catch ex As Exception

        End Try
    End Sub

End Class
