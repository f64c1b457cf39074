' Runs a file-browser window that lists the drives, folders and files of one current folder, and
' launches, renames, deletes, copies and creates entries there. Navigation handlers either set
' currentlocation directly or put a path in TextBox1 and click Button3. Every route ends in
' superreload2, which rebuilds the drive, folder and file grids from currentlocation and adds
' TextBox1's text to the DataGridView4 path list. Context-menu actions build full paths by joining
' currentlocation with the selected cell's text, so currentlocation is kept ending in a backslash.
' Errors are reported to Form1 by setting UnsignedAppCrashTag and unsignedAppCrashLog and then
' calling UnsignedCrash. Each window adds its own button to Form1.ToolStrip2 on load and removes
' it on close.
Imports Microsoft.VisualBasic.FileIO
Imports System.ComponentModel

Public Class fmgrv2
    ''' <summary>
    ''' Counted again on each reload, once per drive found, and written to debug output.
    ''' </summary>
    Public avdisks As String = 0

    ''' <summary>
    ''' Holds only one step back. Every navigation copies currentlocation here first, and Button1
    ''' returns to it. Because that return is itself a navigation, pressing Button1 twice swaps back
    ''' and forth: after moving from c:\ to c:\a\, one press goes to c:\ (last becomes c:\a\) and a
    ''' second press goes to c:\a\ again.
    ''' </summary>
    Public lastlocation As String = "c:\"
    ''' <summary>
    ''' Folder being listed. Paths are formed as currentlocation &amp; name, so it must end in "\".
    ''' superreload2 appends the backslash when it is missing, but only after listing.
    ''' </summary>
    Public currentlocation As String = "c:\"
    ''' <summary>
    ''' Taskbar-style button for this window. It is added to Form1.ToolStrip2 in InitDockTab and
    ''' removed in FormClosing, so each open window has its own button.
    ''' </summary>
    Dim alas As New ToolStripButton

    Dim fhist As New List(Of String)
    Dim fhistloc As Integer = 0
    ''' <summary>
    ''' When a caller sets this to True before the form loads, Load stops before resetting TextBox1
    ''' to "c:\" and before its own superreload2 call. The caller is then responsible for filling
    ''' the grids.
    ''' </summary>
    Public bypassStartLocationSet As Boolean = False
    'DockTabMgr
    Public Sub alas_click()
        Me.BringToFront()
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If

    End Sub

    ''' <summary>
    ''' Removes this window's own button so no stale entry is left in Form1's strip. A failure here
    ''' is ignored so that closing is never blocked.
    ''' </summary>
    Private Sub fmgrv2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Form1.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds the strip button and wires its click. Each call adds one more handler and one more
    ''' item, so it is meant to run once per window, which Load does.
    ''' </summary>
    Sub InitDockTab()
        Try
            With alas
                .Text = "File Explorer"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "File Explorer"
                .Image = My.Resources.windowsOSdrive
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Load order matters: the strip button and quick-location rows are set up first, then the
    ''' optional debug boxes, the TextBox3 filter text and the opacity. The first listing runs last,
    ''' unless bypassStartLocationSet cuts it short.
    ''' </summary>
    Private Sub fmgrv2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim a As Boolean = True
        InitDockTab()
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Dim locations As String() = {"Desktop", "Downloads", "CoreGUI", "Programs"}
        For i As Integer = 0 To locations.Length - 1
            Try
                ' Inserting at index 0 makes the new row row 0, so the height is set on the row
                ' just added. The sort below then puts the four names in alphabetical order:
                ' CoreGUI, Desktop, Downloads, Programs.
                DataGridView3.Rows.Insert(0, locations(i))
                DataGridView3.Rows(0).Height = 35
            Catch ex As Exception
                ' Each failed row is reported separately, and the loop goes on with the next name.
                Form1.unsignedAppCrashLog = ex.Message
                Form1.UnsignedAppCrashTag = "fmgrv2"
                Form1.UnsignedCrash()
            End Try
        Next
        DataGridView3.Sort(DataGridView3.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' The three text boxes are shown only while the DevAppHost form is visible. Otherwise they
        ' keep their designer visibility.
        If DevAppHost.Visible = True Then
            Me.playground.AppendText(System.Environment.NewLine & "Hello DevAppHost.")
            Me.TextBox1.Visible = True
            Me.TextBox2.Visible = True
            Me.TextBox3.Visible = True
        End If

        Me.playground.AppendText(System.Environment.NewLine & "IsCatHere?")
        Dim iscatOK As Boolean = False
        ' Loads the text that DataGridView2's double-click later compares file names against. If
        ' the file is missing or unreadable, TextBox3 keeps whatever text it already had.
        If My.Computer.FileSystem.FileExists("C:\cgui\inf\cat.inf") Then
            TextBox3.Multiline = True
            Try
                TextBox3.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\cat.inf")
                iscatOK = True
                Me.playground.AppendText(System.Environment.NewLine & "Yes")
            Catch ex As Exception
                iscatOK = False
                Me.playground.AppendText(System.Environment.NewLine & "Yes, but corrupt.")
            End Try
        Else
            iscatOK = False
            Me.playground.AppendText(System.Environment.NewLine & "No, F1 queue rebuild...")
        End If
        Me.playground.AppendText(System.Environment.NewLine & "Fix Appocit....")
        ' Opacity is copied from Form1 once, at load. Later changes to Form1.appopacit do not
        ' reach an open window.
        Me.Opacity = Form1.appopacit
        If bypassStartLocationSet = True Then
            Exit Sub
        End If
        Me.playground.AppendText(System.Environment.NewLine & "SuperReload2...")
        ' The start folder comes from the currentlocation field, which is initialised to "c:\".
        ' Only the address box is set here, and superreload2 overwrites it with currentlocation at
        ' its end.
        Me.TextBox1.Text = "c:\"
        Me.superreload2()
    End Sub
    ''' <summary>
    ''' Full refresh. It records the address box in DataGridView4, clears all three listing grids,
    ''' rescans drive letters A to Z and adds the network-drive entry. It then lists the top-level
    ''' folders and files of currentlocation, sorts every grid, normalises the trailing backslash
    ''' and writes the result back to TextBox1. Every reload adds one DataGridView4 row, including
    ''' rescans and reloads of the same folder, and rows are inserted at the top, so the newest path
    ''' comes first.
    ''' </summary>
    Sub superreload2()
        Me.DataGridView4.Rows.Insert(0, TextBox1.Text)
        fhistloc += 1
        Me.playground.AppendText(System.Environment.NewLine & "Clearing grids...")
        Me.DataGridView1.Rows.Clear()
        Me.DataGridView2.Rows.Clear()
        Me.driview.Rows.Clear()
        Debug.WriteLine("sr2: dvw")
        Me.playground.AppendText(System.Environment.NewLine & "scpu,wd,wd2")
        Dim driveLetters As String = "a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z"
        ' Splitting on commas gives the 26 single letters that are tried as drive roots.
        Dim letters() As String = driveLetters.Split(",")
        Me.playground.AppendText(System.Environment.NewLine & "Identifying drives...")
        avdisks = 0
        For Each letter In letters
            Try
                Debug.Write("Checking & " & letter)
                ' Only letters whose root folder exists are listed, for example "d:" for d:\. An
                ' exception for one letter is reported and does not stop the scan.
                If My.Computer.FileSystem.DirectoryExists(letter + ":\") Then
                    Me.driview.Rows.Insert(0, letter & ":")
                    Me.driview.Rows(0).Height = 35
                    Debug.WriteLine("Detected partition with letter @ " + letter)
                    avdisks += 1
                Else

                End If
            Catch ex As Exception
                Form1.unsignedAppCrashLog = ex.Message
                Form1.UnsignedAppCrashTag = "fmgrv2"
                Form1.UnsignedCrash()
            End Try

        Next
        Me.playground.AppendText(System.Environment.NewLine & "Build AND+")
        ' This text is the marker that driview_CellContentDoubleClick compares against. Both
        ' strings must stay identical.
        Me.driview.Rows.Insert(0, "+ Add Network Drive")
        Debug.WriteLine(avdisks & " disks detected.")
        Try
            Debug.WriteLine("[fmrg] [SuperReload] Searching...")
            ' A failure to enumerate folders is swallowed silently. A failure to enumerate files is
            ' reported.
            For Each foundDir As String In My.Computer.FileSystem.GetDirectories(currentlocation, FileIO.SearchOption.SearchTopLevelOnly)
                Try
                    Dim entryName As String = foundDir
                    ' The name is made by deleting the folder prefix and then every backslash. For
                    ' example, with currentlocation "c:\cgui\" and foundDir "c:\cgui\apps", the
                    ' first Replace gives "apps" and the second changes nothing. A listing of
                    ' "c:\cgui" (no trailing backslash) gives "\apps" and then "apps".
                    entryName = entryName.Replace(currentlocation, Nothing)
                    entryName = entryName.Replace("\", Nothing)
                    Me.DataGridView1.Rows.Insert(0, entryName)
                    Me.DataGridView1.Rows(0).Height = 35
                    Debug.WriteLine("[fmrg] [SuperReload] " + entryName)

                Catch ex32 As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
        Try
            ' Files are named the same way as folders. A failure to enumerate is mapped to a fixed
            ' errorSTRs message for timeouts and access denial, and to the raw exception message
            ' otherwise. The specific Catch clauses must stay ahead of the general one, because
            ' the first matching clause wins.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(currentlocation, FileIO.SearchOption.SearchTopLevelOnly)
                Try
                    Dim entryName As String = foundFile
                    entryName = entryName.Replace(currentlocation, Nothing)
                    entryName = entryName.Replace("\", Nothing)
                    Me.DataGridView2.Rows.Insert(0, entryName)
                    Me.DataGridView2.Rows(0).Height = 35

                Catch ex As Exception

                End Try
            Next
        Catch timeouts As System.TimeoutException
            Form1.UnsignedAppCrashTag = "ssreload"
            Form1.unsignedAppCrashLog = errorSTRs.timeout
            Form1.UnsignedCrash()
        Catch ex As System.UnauthorizedAccessException
            Form1.UnsignedAppCrashTag = "ssreload"
            Form1.unsignedAppCrashLog = errorSTRs.noaccess
            Form1.UnsignedCrash()
        Catch ex As Exception
            Form1.UnsignedAppCrashTag = "ssreload"
            Form1.unsignedAppCrashLog = ex.Message
            Form1.UnsignedCrash()
        End Try
        Me.playground.AppendText(System.Environment.NewLine & "Sort DGV's...")
        ' Rows were all inserted at the top, so sorting on column 0 is what gives ascending order
        ' in the drive, folder and file grids.
        Me.driview.Sort(driview.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Me.DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Debug.WriteLine("ll: " + lastlocation + " cl: " + currentlocation)
        ' Runs after listing, so a path typed without a backslash, such as "c:\cgui", is listed
        ' correctly and then becomes "c:\cgui\" for later concatenation. currentlocation must not
        ' be empty here, because Last needs at least one character.
        If CStr(currentlocation.Last) = "\" Then

        Else
            currentlocation = currentlocation + "\"
        End If
        Me.TextBox1.Text = currentlocation
    End Sub
    ''' <summary>
    ''' Double-clicking the marker row opens a mndg1 window and leaves the listing unchanged. Any
    ''' other row holds "x:", so the new location becomes the drive root, for example "e:" becomes
    ''' "e:\".
    ''' </summary>
    Private Sub driview_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles driview.CellContentDoubleClick
        If driview.CurrentCell.Value = "+ Add Network Drive" Then
            Dim f As New mndg1
            f.Show()
            Exit Sub
        End If


        lastlocation = currentlocation
        currentlocation = driview.CurrentCell.Value & "\"
        Me.TextBox1.Text = currentlocation
        If CStr(TextBox1.Text.Last) = "\" Then

        Else
            TextBox1.Text = TextBox1.Text + "\"
        End If
        superreload2()

    End Sub

    ''' <summary>
    ''' Descends into the double-clicked folder by appending its name and a backslash. For example,
    ''' "c:\cgui\" plus "apps" gives "c:\cgui\apps\". This depends on currentlocation already ending
    ''' in "\".
    ''' </summary>
    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        lastlocation = currentlocation
        currentlocation = currentlocation & DataGridView1.CurrentCell.Value & "\"
        Me.TextBox1.Text = currentlocation
        If CStr(TextBox1.Text.Last) = "\" Then

        Else
            TextBox1.Text = TextBox1.Text + "\"
        End If
        superreload2()
    End Sub

    ''' <summary>
    ''' Goes back by putting lastlocation in the address box and reusing Button3's checks and
    ''' navigation.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.TextBox1.Text = lastlocation
        Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' Handles the address box. An existing folder becomes the current location and is listed. An
    ''' existing file is started through the shell with its associated program. Anything else is
    ''' reported with the dirNotExist message. A failed start is reported with the fileNotExist
    ''' message, even though the file existed.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If My.Computer.FileSystem.DirectoryExists(Me.TextBox1.Text) Then
            lastlocation = currentlocation
            currentlocation = Me.TextBox1.Text
            Me.TextBox1.Text = currentlocation
            If CStr(TextBox1.Text.Last) = "\" Then

            Else
                TextBox1.Text = TextBox1.Text + "\"
            End If
            superreload2()
        Else
            If My.Computer.FileSystem.FileExists(Me.TextBox1.Text) Then
                Try
                    Diagnostics.Process.Start(TextBox1.Text)
                Catch ex As Exception
                    Form1.UnsignedAppCrashTag = "f1/mssreload"
                    Form1.unsignedAppCrashLog = errorSTRs.fileNotExist
                    Form1.UnsignedCrash()
                End Try
            Else
                Form1.UnsignedAppCrashTag = "f1/mssreload"
                Form1.unsignedAppCrashLog = errorSTRs.dirNotExist
                Form1.UnsignedCrash()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-reads the filter text on every double-click, so edits to the file take effect without
    ''' reopening the window. A file that no longer exists at currentlocation &amp; name is ignored
    ''' silently.
    ''' </summary>
    Private Sub DataGridView2_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentDoubleClick
        Dim iscatOK As Boolean = False
        If My.Computer.FileSystem.FileExists("C:\cgui\inf\cat.inf") Then
            TextBox3.Multiline = True
            Try
                TextBox3.Text = My.Computer.FileSystem.ReadAllText("c:\cgui\inf\cat.inf")
                iscatOK = True
            Catch ex As Exception
                iscatOK = False
            End Try
        Else
            iscatOK = False
        End If
        If My.Computer.FileSystem.FileExists(currentlocation & DataGridView2.CurrentCell.Value) Then
            ' The match is case-insensitive because the name is lowercased first. The TextBox3
            ' test in the Else branch below lowercases only the name and not TextBox3.
            If DataGridView2.CurrentCell.Value.ToString.ToLower.Contains("setup") Then 'If application contains setup
                ' Three paths follow. A name containing "setup" asks for confirmation as an
                ' install. A name containing TextBox3's text asks for confirmation as needing
                ' admin rights. Any other file starts straight away. In the two confirmation
                ' paths, STRES is shown before the modal dialog and closed afterwards, and the
                ' program starts only if STRES.RS is True once the dialog has closed.
                STRES.Show()
                Dim d As New confrestzdrp
                d.AppNM = DataGridView2.CurrentCell.Value.ToString
                d.apptp = "Install/Modify Application data"
                d.ShowDialog()
                If STRES.RS = False Then

                ElseIf STRES.RS = True Then
                    Try
                        ' Starting through the shell opens documents with their associated program
                        ' as well as running executables.
                        Diagnostics.Process.Start(currentlocation & DataGridView2.CurrentCell.Value)
                        ' For names containing ".exe" (a case-sensitive test), a dock window is
                        ' opened to track the process. It is named by removing every ".exe", so
                        ' "tool.exe" gives "tool".
                        If DataGridView2.CurrentCell.Value.ToString.Contains(".exe") Then
                            Dim p As String = DataGridView2.CurrentCell.Value.ToString
                            p = p.Replace(".exe", Nothing)
                            Dim f As New F1AutomatedDockApp
                            f.Tag = p
                            f.processname = p
                            f.Show()
                        End If

                    Catch ex As Exception
                        ' When the shell cannot start the file, the user is offered OpenWithCGUI
                        ' with the full path and the file type.
                        Dim openWith As New OpenWithCGUI
                        openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString
                        ' The extension without its dot is the type. For example, "notes.txt" gives "txt".
                        openWith.ApplicationType = System.IO.Path.GetExtension(DataGridView2.CurrentCell.Value.ToString).Replace(".", Nothing)

                        openWith.ShowDialog()
                    End Try
                Else

                End If
                STRES.Close()
            Else
                If DataGridView2.CurrentCell.Value.ToString.ToLower.Contains(TextBox3.Text) Then
                    STRES.Show()
                    Dim d As New confrestzdrp
                    d.AppNM = DataGridView2.CurrentCell.Value.ToString
                    d.apptp = "Requires administrative privillages"
                    d.ShowDialog()
                    If STRES.RS = False Then

                    ElseIf STRES.RS = True Then
                        Try
                            Diagnostics.Process.Start(currentlocation & DataGridView2.CurrentCell.Value)
                            If DataGridView2.CurrentCell.Value.ToString.Contains(".exe") Then
                                Dim p As String = DataGridView2.CurrentCell.Value.ToString
                                p = p.Replace(".exe", Nothing)
                                Dim f As New F1AutomatedDockApp
                                f.Tag = p
                                f.processname = p
                                f.Show()
                            End If
                        Catch ex As Exception
                            Dim openWith As New OpenWithCGUI
                            openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString
                            ' The type here is the last three characters of the name, so
                            ' "notes.txt" gives "txt".
                            openWith.ApplicationType = DataGridView2.CurrentCell.Value.ToString.Substring(DataGridView2.CurrentCell.Value.ToString.Length - 3)

                            openWith.ShowDialog()
                        End Try
                    Else

                    End If
                    STRES.Close()
                Else
                    Try
                        Diagnostics.Process.Start(currentlocation & DataGridView2.CurrentCell.Value)
                        If DataGridView2.CurrentCell.Value.ToString.Contains(".exe") Then
                            Dim p As String = DataGridView2.CurrentCell.Value.ToString
                            p = p.Replace(".exe", Nothing)
                            Dim f As New F1AutomatedDockApp
                            f.Tag = p
                            f.processname = p
                            f.Show()
                        End If
                    Catch ex As Exception
                        Dim openWith As New OpenWithCGUI
                        openWith.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString
                        openWith.ApplicationType = DataGridView2.CurrentCell.Value.ToString.Substring(DataGridView2.CurrentCell.Value.ToString.Length - 3)

                        openWith.ShowDialog()
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Search lists only the folders and files of currentlocation whose names contain searchbox's
    ''' text, using a case-sensitive test, so "Doc" matches "Documents" but not "docs". Drives and
    ''' the path list are untouched, and the filtered rows are neither resized nor sorted.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DataGridView2.Rows.Clear()
        DataGridView1.Rows.Clear()
        Try
            Debug.WriteLine("[fmrg] [SuperReload] Searching...")
            For Each foundDir As String In My.Computer.FileSystem.GetDirectories(currentlocation, FileIO.SearchOption.SearchTopLevelOnly)
                Try
                    Dim entryName As String = foundDir
                    entryName = entryName.Replace(currentlocation, Nothing)
                    entryName = entryName.Replace("\", Nothing)
                    ' If the box still shows its " Search" placeholder, only names containing that
                    ' text match.
                    If entryName.Contains(searchbox.Text) Then
                        Me.DataGridView1.Rows.Insert(0, entryName)
                    Else

                    End If

                    Debug.WriteLine("[fmrg] [SuperReload] " + entryName)

                Catch ex32 As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
        Try
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(currentlocation, FileIO.SearchOption.SearchTopLevelOnly)
                Try
                    Dim entryName As String = foundFile
                    entryName = entryName.Replace(currentlocation, Nothing)
                    entryName = entryName.Replace("\", Nothing)
                    If entryName.Contains(searchbox.Text) Then
                        Me.DataGridView2.Rows.Insert(0, entryName)
                    Else

                    End If


                Catch ex As Exception

                End Try
            Next
        Catch timeouts As System.TimeoutException
            Form1.UnsignedAppCrashTag = "f1/mssreload"
            Form1.unsignedAppCrashLog = errorSTRs.timeout
            Form1.UnsignedCrash()
        Catch ex As System.UnauthorizedAccessException
            Form1.UnsignedAppCrashTag = "f1/mssreload"
            Form1.unsignedAppCrashLog = errorSTRs.noaccess
            Form1.UnsignedCrash()
        Catch ex As Exception
            Form1.UnsignedAppCrashTag = "f1/mssreload"
            Form1.unsignedAppCrashLog = "An unexpected error occurred which could not be handled: " & ex.Message
            Form1.UnsignedCrash()
        End Try
    End Sub

    ''' <summary>
    ''' Drive watcher. The timer is stopped during the scan and restarted at the end, so the next
    ''' interval counts from the end of this scan. Existing driview texts are collected one per line
    ''' in TextBox2, and any drive letter whose root exists but whose "x:" text is not already
    ''' present is added. Rows are only ever added here, never removed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.TextBox2.Clear()
        Dim driveLetters As String = "a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z"
        Dim letters() As String = driveLetters.Split(",")

        For Each row As DataGridViewRow In Me.driview.Rows
            Try
                ' A row whose cell has no value makes ToString throw, and that row is skipped.
                TextBox2.AppendText(System.Environment.NewLine & row.Cells(0).Value.ToString)
            Catch ex As Exception

            End Try

        Next
        For Each letter In letters
            Try
                If My.Computer.FileSystem.DirectoryExists(letter + ":\") Then

                    If TextBox2.Text.Contains(letter & ":") Then

                    Else
                        Try
                            Me.driview.Rows.Insert(0, letter & ":")
                        Catch ex As Exception

                        End Try

                    End If
                Else

                End If

            Catch ex As Exception
                Debug.WriteLine("Unable to check " + letter + " " + ex.Message)

            End Try

        Next
        Me.driview.Sort(driview.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Timer1.Start()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A rescan is a full superreload2, so it also relists the folder and adds a path-list row.
    ''' </summary>
    Private Sub RescanDisksToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RescanDisksToolStripMenuItem.Click
        superreload2()
    End Sub

    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripLabel1.Click

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            ' The path is built from the listed folder, as in Rename and Delete.
            Process.Start(currentlocation & DataGridView2.CurrentCell.Value.ToString)
        Catch ex As System.NullReferenceException
            OngoingThing.Log("[" & Me.Text & "] ERROR! Nothing to select. NRE encountered, this can't be good.")
        Catch ex As Exception
            OngoingThing.Log("[" & Me.Text & "] " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens OpenWithCGUI without blocking. The type is the extension with its dot removed, so
    ''' "report.pdf" gives "pdf". Any failure is sent to Form1's crash report.
    ''' </summary>
    Private Sub OpenUsingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenUsingToolStripMenuItem.Click
        Try
            ICEngine.log("[fmgrv2] Calling openwithcgui")
            Dim a As New OpenWithCGUI
            ICEngine.log("[fmgrv2] Setting application path")
            a.applicationpath = currentlocation & DataGridView2.CurrentCell.Value.ToString
            ICEngine.log("[fmgrv2] Getting extension for application type...")
            Dim f As New System.IO.FileInfo(currentlocation & DataGridView2.CurrentCell.Value.ToString)
            Dim ext As String = f.Extension
            ext = ext.Replace(".", Nothing)
            a.ApplicationType = ext
            ICEngine.log("[fmgrv2] applicationtype set to " + ext)
            a.Show()
        Catch ex As Exception
            Form1.unsignedAppCrashLog = ex.Message
            Form1.UnsignedAppCrashTag = "fmgrv2"
            Form1.UnsignedCrash()
        End Try

    End Sub



    Private Sub searchbox_TextChanged(sender As Object, e As EventArgs) Handles searchbox.TextChanged

    End Sub

    Private Sub searchbox_Click(sender As Object, e As EventArgs) Handles searchbox.Click
        ' Clears the box only while it holds the exact placeholder " Search", with a leading
        ' space. Text the user typed is left alone.
        If searchbox.Text = " Search" Then
            searchbox.Text = Nothing
            searchbox.ForeColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Reuses the new-folder dialog with new labels, prefilled with the current name. A reply of
    ''' "declined" cancels. RenameFile takes just the new name, not a path, so the file stays in
    ''' currentlocation. The grid is reloaded only when the rename succeeds.
    ''' </summary>
    Private Sub RenameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenameToolStripMenuItem.Click
        Dim a As New fmgrv2_newdir
        a.Label1.Text = "fmgrv2 // Rename File"
        a.Label2.Text = "Type a new name for the file " + DataGridView2.CurrentCell.Value.ToString
        a.TextBox1.Text = DataGridView2.CurrentCell.Value.ToString
        a.ShowDialog()
        If a.gotnm = "declined" Then

        Else
            Try
                My.Computer.FileSystem.RenameFile(currentlocation + DataGridView2.CurrentCell.Value.ToString, a.gotnm)
                superreload2()
            Catch ex As Exception
                Dim c As New successbox
                c.Label2.Text = "Unable to rename file: " & ex.Message
                c.Show()
            End Try

        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        'DOUBLE CHECK
        Dim d As New fmgrv2_df
        ' The full path is appended to the dialog's own text so the user sees exactly which file
        ' will go.
        d.Label2.Text = d.Label2.Text & System.Environment.NewLine & currentlocation + DataGridView2.CurrentCell.Value.ToString

        d.ShowDialog()
        If d.confirmed = True Then
            Try
                My.Computer.FileSystem.DeleteFile(currentlocation + DataGridView2.CurrentCell.Value.ToString)
                ICEngine.timedInformationBox("fmgrv2", "The file has been deleted.", 3000)
            Catch ex As Exception
                ICEngine.timedInformationBox("fmgrv2", "The file was not deleted: " & ex.Message, 5000)
            End Try
            ' After confirmation the listing is reloaded whether or not the delete succeeded, so
            ' the grid shows what is really on disk.
            superreload2()
        Else
            ICEngine.timedInformationBox("fmgrv2", "The file was not deleted", 5000)
        End If
    End Sub

    Private Sub CreateNewFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateNewFileToolStripMenuItem.Click
        Dim f As New fmgrv2_cnf
        f.ShowDialog()
        If f.result = "write" Then
            Try
                ' The file name comes from the dialog's first box and the content from its second.
                ' Passing False for append means an existing file with that name is overwritten.
                My.Computer.FileSystem.WriteAllText(currentlocation + f.TextBox1.Text, f.TextBox2.Text, False)
            Catch ex As Exception
                Dim g As New successbox
                g.Label2.Text = "Failed to write new file: " & ex.Message
                g.Show()
            End Try

        Else

        End If
        ' Reloads even when the dialog was cancelled.
        superreload2()
    End Sub

    ''' <summary>
    ''' Maps each quick-location name to a path in the address box and lets Button3 check and open
    ''' it, so a missing folder is reported rather than listed.
    ''' </summary>
    Private Sub DataGridView3_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentDoubleClick
        Try
            Select Case DataGridView3.CurrentCell.Value.ToString
                Case "Desktop"
                    TextBox1.Text = SpecialDirectories.Desktop & "\"
                Case "CoreGUI"
                    TextBox1.Text = "C:\cgui\"
                Case "Programs"
                    TextBox1.Text = "C:\cgui\apps\"
                Case "Downloads"
                    Dim userName = My.User.Name
                    If userName.ToString.Contains(My.Computer.Name) Then
                        userName = userName.Replace(My.Computer.Name + "\", Nothing)
                        TextBox1.Text = "C:\users\" + userName + "\Downloads\"
                    Else
                        TextBox1.Text = "C:\users\" + My.User.Name.Split("\").Last + "\Downloads\"
                    End If
                Case Else
                    ' An unknown name leaves the address box as it is, so Button3 simply reloads
                    ' that path.
                    TextBox1.Text = TextBox1.Text
                    OngoingThing.Log("[fmgrv2] Unknown location stored in Locations. Ignoring: " & DataGridView3.CurrentCell.Value.ToString)
            End Select
            Button3.PerformClick()
        Catch ex As Exception
            Form1.unsignedAppCrashLog = ex.Message
            Form1.UnsignedAppCrashTag = "fmgrv2"
            Form1.UnsignedCrash()
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Try
            OngoingThing.Log("[fmgrv2] Calling eMD5This with arg: " & currentlocation & DataGridView2.CurrentCell.Value.ToString)
            ' The hash window is shown first, then given the path, and then its Button1 is clicked
            ' in code. The path must be in TextBox1 before that click.
            If ICEngine.CheckForFile(currentlocation & DataGridView2.CurrentCell.Value.ToString) = True Then
                Dim md5Window As New MD5_This
                md5Window.Show()
                md5Window.TextBox1.Text = currentlocation & DataGridView2.CurrentCell.Value.ToString
                md5Window.Button1.PerformClick()
            Else
                Dim crash As New AppCrash
                crash.Tag = "Embedded MD5 This"
                crash.TextBox1.Text = crash.TextBox1.Text & System.Environment.NewLine & "The specified file does not exist or has been moved since calling eMD5 this."
                crash.Show()
            End If
        Catch ex As Exception
            Dim crash As New AppCrash
            crash.Tag = "Embedded MD5 This"
            crash.TextBox1.Text = crash.TextBox1.Text & System.Environment.NewLine & "An error occurred whilst loading eMD5 This Module: " & ex.Message
            crash.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Navigating from the path list goes through Button3's checks. The resulting reload adds
    ''' another row to this same list.
    ''' </summary>
    Private Sub DataGridView4_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4.CellDoubleClick
        Me.TextBox1.Text = DataGridView4.CurrentCell.Value.ToString
        Me.Button3.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        Dim q As New fprop
        q.fileprop = currentlocation & DataGridView2.CurrentCell.Value.ToString
        q.StartPosition = FormStartPosition.CenterScreen
        q.Show()
    End Sub

    Private Sub CMDHereToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CMDHereToolStripMenuItem.Click
        'cmd.exe /k cd /d "[PATH]"
        ICEngine.startProc("cmd", "/k cd /d """ & currentlocation & """")
    End Sub

    Private Sub PowershellHereToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PowershellHereToolStripMenuItem.Click
        'Powershell -noexit -command "set-location '[PATH]'"
        ICEngine.startProc("powershell", "-noexit -command ""set-location '" & currentlocation.Replace("'", "''") & "'""")
    End Sub

    Private Sub driview_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles driview.CellContentClick

    End Sub

    ''' <summary>
    ''' Same properties window as ToolStripMenuItem4, but for the selected folder in DataGridView1
    ''' instead of a file.
    ''' </summary>
    Private Sub PropertiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PropertiesToolStripMenuItem.Click
        Dim q As New fprop
        q.fileprop = currentlocation & DataGridView1.CurrentCell.Value.ToString
        q.StartPosition = FormStartPosition.CenterScreen
        q.Show()
    End Sub

    ''' <summary>
    ''' Same descent as a double-click on DataGridView1.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        lastlocation = currentlocation
        currentlocation = currentlocation & DataGridView1.CurrentCell.Value & "\"
        Me.TextBox1.Text = currentlocation
        If CStr(TextBox1.Text.Last) = "\" Then

        Else
            TextBox1.Text = TextBox1.Text + "\"
        End If
        superreload2()
    End Sub

    ''' <summary>
    ''' Opens the selected folder in a new window. superreload2 runs before Show. Show then triggers
    ''' Load, which resets TextBox1 to "c:\" and reloads again. The listing stays on the chosen
    ''' folder because superreload2 reads currentlocation, not TextBox1. The new window also adds
    ''' its own strip button.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Dim q As New fmgrv2
        If CStr(currentlocation.Last) = "\" Then
            q.currentlocation = currentlocation & DataGridView1.CurrentCell.Value.ToString
            q.TextBox1.Text = currentlocation & DataGridView1.CurrentCell.Value.ToString
        Else
            q.currentlocation = currentlocation & "\" & DataGridView1.CurrentCell.Value.ToString
            q.TextBox1.Text = currentlocation & "\" & DataGridView1.CurrentCell.Value.ToString
        End If
        q.superreload2()
        q.Show()
    End Sub

    Private Sub TableLayoutPanel4_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel4.Paint

    End Sub

    ''' <summary>
    ''' Runs each time the menu opens. The File item is always disabled, and Paste is enabled only
    ''' after the Copy item has stored a source path in ICEngine.f2c.
    ''' </summary>
    Private Sub filemenu_Opening(sender As Object, e As CancelEventArgs) Handles filemenu.Opening
        FileToolStripMenuItem.Enabled = False
        Try
        Catch ex As Exception

        End Try
        If ICEngine.f2c = "" Then
            PasteToolStripMenuItem.Enabled = False
        Else
            PasteToolStripMenuItem.Enabled = True
        End If
    End Sub

    Private Sub CopyBetaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CopyBetaToolStripMenuItem1.Click
        ' Only remembers the file's full path and name in ICEngine for a later Paste. No data is
        ' copied here. cbmonitor shows the remembered path.
        ICEngine.f2c = currentlocation & DataGridView2.CurrentCell.Value.ToString
        ICEngine.f2cfn = DataGridView2.CurrentCell.Value.ToString
        cbmonitor.Visible = True
        cbmonitor.Text = "Copy Clipboard: " & ICEngine.f2c
    End Sub

    Private Sub FolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FolderToolStripMenuItem.Click
        Dim a As New fmgrv2_newdir
        a.ShowDialog()
        If a.gotnm = "declined" Then

        Else
            Try
                ' The first attempt adds a separator and the retry uses currentlocation as it is.
                ' Because currentlocation normally ends in "\", the retry is usually the form that
                ' matches.
                My.Computer.FileSystem.CreateDirectory(currentlocation + "\" + a.gotnm)
                superreload2()
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.CreateDirectory(currentlocation + a.gotnm)
                    superreload2()
                Catch exa As Exception
                    Dim b As New successbox
                    ' The message shows the first attempt's exception, ex, and not the retry's,
                    ' exa.
                    b.Label2.Text = "Unable to create folder: " & ex.Message
                    b.Show()
                End Try

            End Try
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        ' Hands the stored source and this window's folder to dialog_cfip. The dialog is shown
        ' without blocking and no reload happens here, so the listing updates only when something
        ' else refreshes it.
        Dim a As New dialog_cfip
        a.esender = Me
        a.filename = ICEngine.f2cfn
        a.sourcelocation = ICEngine.f2c
        a.destinationpath = currentlocation
        a.sendingloc = currentlocation
        a.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        Dim a As New rpg
        ' Passes the selected file's full path into the appdir box of a new rpg window.
        a.appdir.Text = currentlocation & DataGridView2.CurrentCell.Value.ToString
        a.Show()
    End Sub

    ''' <summary>
    ''' Same steps as CreateNewFileToolStripMenuItem_Click, including the reload after cancelling.
    ''' </summary>
    Private Sub FileToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItem1.Click
        Dim f As New fmgrv2_cnf
        f.ShowDialog()
        If f.result = "write" Then
            Try
                My.Computer.FileSystem.WriteAllText(currentlocation + f.TextBox1.Text, f.TextBox2.Text, False)
            Catch ex As Exception
                Dim g As New successbox
                g.Label2.Text = "Failed to write new file: " & ex.Message
                g.Show()
            End Try

        Else

        End If
        superreload2()
    End Sub

    ''' <summary>
    ''' Same two-attempt folder creation as FolderToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        Dim a As New fmgrv2_newdir
        a.ShowDialog()
        If a.gotnm = "declined" Then

        Else
            Try
                My.Computer.FileSystem.CreateDirectory(currentlocation + "\" + a.gotnm)
                superreload2()
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.CreateDirectory(currentlocation + a.gotnm)
                    superreload2()
                Catch exa As Exception
                    Dim b As New successbox
                    b.Label2.Text = "Unable to create folder: " & ex.Message
                    b.Show()
                End Try

            End Try
        End If
    End Sub


End Class
