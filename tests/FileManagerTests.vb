Imports Microsoft.Win32

''' <summary>fmgrv2 and OpenWithCGUI, run on folders and files each test makes in a temporary directory.</summary>
Public Class FileManagerTests
    ''' <summary>
    ''' A Char converted to String: \ on Windows, / on this Linux host. It is used to build typed
    ''' paths with a trailing separator.
    ''' </summary>
    Private ReadOnly sep As String = Path.DirectorySeparatorChar

    ''' <summary>
    ''' Returns a clean temp folder cgui-fm-name holding an empty sub folder and a.txt containing
    ''' abc. A copy left by an earlier run is deleted first, so listings show only these entries
    ''' plus whatever the test adds.
    ''' </summary>
    Private Function NewDir(name As String) As String
        Dim dir = Path.Combine(Path.GetTempPath(), "cgui-fm-" & name)
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(Path.Combine(dir, "sub"))
        File.WriteAllText(Path.Combine(dir, "a.txt"), "abc")
        Return dir
    End Function

    ''' <summary>
    ''' Types the folder into the path box and presses ">". Once listed, the code adds "\" to the
    ''' folder, which a Linux host lists by full paths, so a test types the folder again before
    ''' it picks a name in a new listing.
    ''' </summary>
    Private Sub Go(fm As fmgrv2, dir As String)
        fm.TextBox1.Text = dir & sep
        fm.Button3.PerformClick()
    End Sub

    Private Function OpenOn(dir As String) As fmgrv2
        Dim fm As New fmgrv2
        fm.Show()
        Go(fm, dir)
        Return fm
    End Function

    Private Function Names(grid As DataGridView) As String()
        ' Each row's first cell, the displayed name, in grid order.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>Selects the row ending in text and raises the grid's event as a double-click does.</summary>
    Private Sub DoubleClick(grid As DataGridView, text As String, Optional handler As String = "OnCellContentDoubleClick")
        ' Matched by ending because names may be full paths after the first listing. First throws
        ' when no row matches, and CurrentCell is set so that code reading the current row sees
        ' this one.
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value).EndsWith(text))
        grid.CurrentCell = row.Cells(0)
        ' handler names the protected grid method to raise: OnCellContentDoubleClick by default,
        ' and OnCellDoubleClick for DataGridView4.
        Raise(grid, handler, New DataGridViewCellEventArgs(0, row.Index))
    End Sub

    Private Sub SelectFile(fm As fmgrv2, name As String)
        fm.DataGridView2.CurrentCell = fm.DataGridView2.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value).EndsWith(name)).Cells(0)
    End Sub

    ''' <summary>Types each text into the box before it, then clicks the button.</summary>
    Private Sub Answer(button As Button, ParamArray boxesAndTexts() As Object)
        ' Expects pairs: a control at each even index and its text at the next, e.g. (d.TextBox1,
        ' "made"). .Text is late bound because the array holds Object.
        For i = 0 To boxesAndTexts.Length - 1 Step 2
            boxesAndTexts(i).Text = boxesAndTexts(i + 1)
        Next
        button.PerformClick()
    End Sub

    Private Function OpenForm(Of T As Form)() As T
        ' The most recently opened form of type T, or Nothing when none is open.
        Return Application.OpenForms.OfType(Of T).LastOrDefault()
    End Function

    <Fact>
    Public Sub ListsATypedFolderGoesIntoFoldersAndBack()
        Dim dir = NewDir("list")
        File.WriteAllText(Path.Combine(dir, "sub", "b.txt"), "b")
        Dim fm = OpenOn(dir)
        ' Folders are listed in DataGridView1 and files in DataGridView2, by bare name on this
        ' first listing.
        Assert.Equal({"sub"}, Names(fm.DataGridView1))
        Assert.Equal({"a.txt"}, Names(fm.DataGridView2))
        ' Saved so that the check after Button1 proves the back step lands on exactly the folder
        ' listed first.
        Dim listed = fm.currentlocation
        DoubleClick(fm.DataGridView1, "sub")
        Assert.Contains(Names(fm.DataGridView2), Function(n) n.EndsWith("b.txt"))
        fm.Button1.PerformClick()
        Assert.Equal(listed, fm.currentlocation)
        Assert.Contains(Names(fm.DataGridView2), Function(n) n.EndsWith("a.txt"))
        fm.Close()
    End Sub

    <Fact>
    Public Sub AnAbsentPathIsReportedAsAMissingDirectory()
        Dim fm As New fmgrv2
        fm.Show()
        fm.TextBox1.Text = Path.Combine(Path.GetTempPath(), "cgui-fm-absent")
        fm.Button3.PerformClick()
        Dim crash = OpenForm(Of AppCrash)()
        ' A missing folder opens AppCrash tagged f1/mssreload, with errorSTRs.dirNotExist in its
        ' text, instead of a listing.
        Assert.Equal("f1/mssreload", crash.Tag)
        Assert.Contains(errorSTRs.dirNotExist, crash.TextBox1.Text)
        crash.Close()
        fm.Close()
    End Sub

    <Fact>
    Public Sub DoubleClickStartsAFileAndDocksAnExe()
        Dim dir = NewDir("start")
        Dim tool = Path.Combine(dir, "tool.exe")
        FakeProgram(tool)
        Dim fm = OpenOn(dir)
        DoubleClick(fm.DataGridView2, "tool.exe")
        Assert.Equal({""}, FakeCalls(tool))
        ' Starting an .exe also docks a button named after the file without its extension.
        Assert.Contains(Forms.Form1.ToolStrip2.Items.Cast(Of ToolStripItem), Function(i) i.Text = "tool")
        fm.Close()
    End Sub

    <Fact>
    Public Sub ASetupFileStartsOnlyAfterYes()
        Dim dir = NewDir("setup")
        Dim setup = Path.Combine(dir, "setup.sh")
        FakeProgram(setup)
        Dim fm = OpenOn(dir)
        ' The confirmation is answered No first, so the setup file must not start; answered Yes,
        ' it starts once.
        OnDialog(Of confrestzdrp)(Sub(d) d.Button2.PerformClick())
        DoubleClick(fm.DataGridView2, "setup.sh")
        Assert.Empty(FakeCalls(setup))
        OnDialog(Of confrestzdrp)(Sub(d) d.Button1.PerformClick())
        DoubleClick(fm.DataGridView2, "setup.sh")
        Assert.Equal({""}, FakeCalls(setup))
        fm.Close()
    End Sub

    <Fact>
    Public Sub SearchKeepsOnlyMatchingNames()
        Dim dir = NewDir("search")
        File.WriteAllText(Path.Combine(dir, "other.log"), "")
        Dim fm = OpenOn(dir)
        fm.searchbox.Text = "other"
        ' A search for other empties the folder grid and keeps other.log as the only file.
        fm.Button4.PerformClick()
        Assert.Empty(Names(fm.DataGridView1))
        Assert.Single(Names(fm.DataGridView2), Function(n) n.EndsWith("other.log"))
        fm.Close()
    End Sub

    <Fact>
    Public Sub LocationsAndHistoryNavigate()
        Dim dir = NewDir("places")
        ' Programs jumps to C:\cgui\apps\, which is made here so the jump has a folder to list.
        Directory.CreateDirectory("C:\cgui\apps\")
        Dim fm = OpenOn(dir)
        ' DataGridView3 holds the fixed locations in this order.
        Assert.Equal({"CoreGUI", "Desktop", "Downloads", "Programs"}, Names(fm.DataGridView3))
        DoubleClick(fm.DataGridView3, "Programs")
        Assert.Equal("C:\cgui\apps\", fm.currentlocation)
        ' DataGridView4 rows are folders already visited, written with the \ the code appends.
        ' This grid answers CellDoubleClick, so that event is raised.
        DoubleClick(fm.DataGridView4, dir & sep & "\", "OnCellDoubleClick")
        Assert.Equal(dir & sep & "\", fm.currentlocation)
        Assert.Contains(Names(fm.DataGridView1), Function(n) n.EndsWith("sub"))
        fm.Close()
    End Sub

    <Fact>
    Public Sub FileMenuOpensAFileAndOpensItWithArguments()
        Dim dir = NewDir("open")
        Dim tool = Path.Combine(dir, "tool.sh")
        FakeProgram(tool)
        Dim fm = OpenOn(dir)
        SelectFile(fm, "tool.sh")
        ' Open starts the selected file once, with no arguments, although TextBox1 now names sub.
        fm.TextBox1.Text = Path.Combine(dir, "sub") & sep
        fm.OpenToolStripMenuItem.PerformClick()
        Assert.Equal({""}, FakeCalls(tool))
        ' Registered again so that the next check sees only the start made with arguments.
        FakeProgram(tool)
        fm.ToolStripMenuItem7.PerformClick()
        ' ToolStripMenuItem7 opens rpg, whose TextBox1 holds the arguments passed to the file.
        Dim args = OpenForm(Of rpg)()
        args.TextBox1.Text = "-x y"
        args.Button1.PerformClick()
        Assert.Equal({"-x y"}, FakeCalls(tool))
        fm.Close()
    End Sub

    <Fact>
    Public Sub RenameDeleteAndCreateWorkOnDisk()
        Dim dir = NewDir("edit")
        File.WriteAllText(Path.Combine(dir, "sub", "b.txt"), "sub")
        Dim fm = OpenOn(dir)
        SelectFile(fm, "a.txt")
        ' A folder typed into the address box but not gone to leaves the listed folder's files the ones acted on.
        fm.TextBox1.Text = Path.Combine(dir, "sub") & sep
        ' The name dialog is answered with b.txt before Rename opens it.
        OnDialog(Of fmgrv2_newdir)(Sub(d) Answer(d.Button1, d.TextBox1, "b.txt"))
        fm.RenameToolStripMenuItem.PerformClick()
        ' GetFiles(dir) lists only dir's own files, so sub/b.txt is not counted.
        Assert.Equal({"b.txt"}, Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)))
        Go(fm, dir)
        SelectFile(fm, "b.txt")
        fm.TextBox1.Text = Path.Combine(dir, "sub") & sep
        ' In fmgrv2_df, Button2 keeps the file and Button1 deletes it.
        OnDialog(Of fmgrv2_df)(Sub(d) d.Button2.PerformClick())
        fm.DeleteToolStripMenuItem.PerformClick()
        Assert.Single(Directory.GetFiles(dir))
        OnDialog(Of fmgrv2_df)(Sub(d) d.Button1.PerformClick())
        fm.DeleteToolStripMenuItem.PerformClick()
        Assert.Empty(Directory.GetFiles(dir))
        ' The delete acted on the listed folder, so the typed sub keeps its own b.txt.
        Assert.True(File.Exists(Path.Combine(dir, "sub", "b.txt")))
        ' Both new-folder menu items create their folder in dir, the listed folder.
        OnDialog(Of fmgrv2_newdir)(Sub(d) Answer(d.Button1, d.TextBox1, "made"))
        fm.ToolStripMenuItem8.PerformClick()
        OnDialog(Of fmgrv2_newdir)(Sub(d) Answer(d.Button1, d.TextBox1, "made2"))
        fm.FolderToolStripMenuItem.PerformClick()
        Assert.True(Directory.Exists(Path.Combine(dir, "made")) And Directory.Exists(Path.Combine(dir, "made2")))
        fm.TextBox1.Text = Path.Combine(dir, "sub") & sep
        ' fmgrv2_cnf takes the name in TextBox1 and the content in TextBox2. Both new-file items
        ' write into dir although sub is typed, and the listing then shows the new file.
        OnDialog(Of fmgrv2_cnf)(Sub(d) Answer(d.Button1, d.TextBox1, "new.txt", d.TextBox2, "hello"))
        fm.CreateNewFileToolStripMenuItem.PerformClick()
        OnDialog(Of fmgrv2_cnf)(Sub(d) Answer(d.Button1, d.TextBox1, "new2.txt", d.TextBox2, "hi"))
        fm.FileToolStripMenuItem1.PerformClick()
        Assert.Equal("hello", File.ReadAllText(Path.Combine(dir, "new.txt")))
        Assert.Equal("hi", File.ReadAllText(Path.Combine(dir, "new2.txt")))
        Assert.Contains(Names(fm.DataGridView2), Function(n) n.EndsWith("new2.txt"))
        fm.Close()
    End Sub

    <Fact>
    Public Sub MD5ThisHashesTheFileOrReportsItGone()
        Dim dir = NewDir("md5")
        Dim fm = OpenOn(dir)
        SelectFile(fm, "a.txt")
        fm.ToolStripMenuItem1.PerformClick()
        ' The expected hex digest of a.txt, whose content NewDir sets to abc.
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", OpenForm(Of MD5_This)().TextBox2.Text)
        File.Delete(Path.Combine(dir, "a.txt"))
        fm.ToolStripMenuItem1.PerformClick()
        ' Hashing a deleted file reports through AppCrash tagged Embedded MD5 This, while the
        ' first MD5_This window stays open.
        Assert.Equal("Embedded MD5 This", OpenForm(Of AppCrash)().Tag)
        OpenForm(Of MD5_This)().Close()
        OpenForm(Of AppCrash)().Close()
        fm.Close()
    End Sub

    <Fact>
    Public Sub CopyThenPasteAsksBeforeOverwriting()
        Dim dir = NewDir("copy")
        File.WriteAllText(Path.Combine(dir, "sub", "a.txt"), "old")
        Dim fm = OpenOn(dir)
        ' With f2c empty there is nothing to paste. Paste's Enabled is read after the menu is
        ' shown, since it is set when the menu opens.
        ICEngine.f2c = ""
        fm.filemenu.Show(fm, Point.Empty)
        Assert.False(fm.PasteToolStripMenuItem.Enabled)
        fm.filemenu.Close()
        SelectFile(fm, "a.txt")
        fm.CopyBetaToolStripMenuItem1.PerformClick()
        fm.filemenu.Show(fm, Point.Empty)
        Assert.True(fm.PasteToolStripMenuItem.Enabled)
        fm.filemenu.Close()
        DoubleClick(fm.DataGridView1, "sub")
        Dim asked As Form = Nothing
        ' The overwrite question is answered Yes, and its Owner is kept to show that the copy
        ' window, not fmgrv2, asked it.
        OnDialog(Of diag_cfyn)(Sub(d)
                                   asked = d.Owner
                                   d.Button1.PerformClick()
                               End Sub)
        fm.PasteToolStripMenuItem.PerformClick()
        Dim copying = OpenForm(Of dialog_cfip)()
        ' dialog_cfip closes itself when the copy is done; this is polled for up to 5000 ms.
        Assert.True(WaitFor(Function() OpenForm(Of dialog_cfip)() Is Nothing, 5000))
        Assert.Same(copying, asked)
        Assert.Equal("abc", File.ReadAllText(Path.Combine(dir, "sub", "a.txt")))
        fm.Close()
        ' A destination that is a file is refused at once.
        Dim refused As New dialog_cfip With {.filename = "a.txt", .sourcelocation = Path.Combine(dir, "a.txt"), .destinationpath = Path.Combine(dir, "sub", "a.txt")}
        refused.Show()
        ' The refusal shows successbox with this text and disposes the copy window during Show.
        Dim box = OpenForm(Of successbox)()
        Assert.Equal("The file already exists.", box.Label2.Text)
        Assert.True(refused.IsDisposed)
        box.Close()
    End Sub

    <Fact>
    Public Sub PropertiesAndFolderMenu()
        Dim dir = NewDir("props")
        File.WriteAllText(Path.Combine(dir, "sub", "b.txt"), "b")
        Dim fm = OpenOn(dir)
        SelectFile(fm, "a.txt")
        ' Properties windows are titled "Properties | name": ToolStripMenuItem4 for the selected
        ' file, PropertiesToolStripMenuItem for the current folder row.
        fm.ToolStripMenuItem4.PerformClick()
        Assert.Equal("Properties | a.txt", OpenForm(Of fprop)().Text)
        fm.DataGridView1.CurrentCell = fm.DataGridView1.Rows(0).Cells(0)
        fm.PropertiesToolStripMenuItem.PerformClick()
        Assert.Equal("Properties | sub", OpenForm(Of fprop)().Text)
        ' ToolStripMenuItem3 opens the selected folder in a new fmgrv2, while ToolStripMenuItem2
        ' goes into it in this one.
        fm.ToolStripMenuItem3.PerformClick()
        Dim other = OpenForm(Of fmgrv2)()
        Assert.NotSame(fm, other)
        Assert.Contains(Names(other.DataGridView2), Function(n) n.EndsWith("b.txt"))
        other.Close()
        fm.ToolStripMenuItem2.PerformClick()
        Assert.Contains(Names(fm.DataGridView2), Function(n) n.EndsWith("b.txt"))
        ' ToList takes a copy, because closing forms changes OpenForms, which would otherwise be
        ' enumerated at the same time.
        For Each f In Application.OpenForms.OfType(Of fprop).ToList() : f.Close() : Next
        fm.Close()
    End Sub

    <Fact>
    Public Sub TerminalHereStartsCmdAndPowershellInTheFolder()
        Dim dir = NewDir("term")
        FakeProgram("cmd")
        FakeProgram("powershell")
        Dim fm As New fmgrv2
        fm.Show()
        ' Mono reads \" as a quote inside the quoted folder, so its closing backslash is typed twice.
        fm.TextBox1.Text = dir & "\\"
        fm.Button3.PerformClick()
        fm.CMDHereToolStripMenuItem.PerformClick()
        fm.PowershellHereToolStripMenuItem.PerformClick()
        ' cmd gets /k cd /d followed by the folder; PowerShell gets a set-location with the folder
        ' in single quotes.
        Assert.StartsWith("/k cd /d " & dir, FakeCalls("cmd")(0))
        Assert.Contains("-command set-location '" & dir, FakeCalls("powershell")(0))
        fm.Close()
    End Sub

    <Fact>
    Public Sub DockButtonLivesWhileTheWindowIsOpenAndRescanRelists()
        Dim dir = NewDir("dock")
        ' Counts File Explorer dock items, so the check holds even if another test left one
        ' behind.
        Dim docked = Function() Forms.Form1.ToolStrip2.Items.Cast(Of ToolStripItem).Count(Function(i) i.Text = "File Explorer")
        Dim before = docked()
        Dim fm = OpenOn(dir)
        Assert.Equal(before + 1, docked())
        File.WriteAllText(Path.Combine(dir, "c.txt"), "")
        ' Rescan lists the folder again, picking up c.txt written after the first listing.
        fm.RescanDisksToolStripMenuItem.PerformClick()
        Assert.Contains(Names(fm.DataGridView2), Function(n) n.EndsWith("c.txt"))
        fm.ExitToolStripMenuItem.PerformClick()
        Assert.True(fm.IsDisposed)
        ' Exit disposes the window, and its dock item goes with it.
        Assert.Equal(before, docked())
    End Sub

    ''' <summary>Writes the ext.conf of ext (empty) and returns its Windows path.</summary>
    Private Function NewExtensionConf(ext As String) As String
        ' The Windows spelling is returned for the code under test, while the empty conf is
        ' written through WinPath.
        Dim conf = "c:\cgui\programs\openwithcgui\ext\" & ext & "\ext.conf"
        File.WriteAllText(WinPath(conf), "")
        Return conf
    End Function

    Private Function OpenWith(file As String, Optional type As String = "cgtest") As OpenWithCGUI
        Dim ow As New OpenWithCGUI With {.applicationpath = file, .ApplicationType = type}
        ow.Show()
        Return ow
    End Function

    <Fact>
    Public Sub OpenUsingListsTheBuiltInRowsAndStartsTheFile()
        ' Deletes this user's OpenWithCGUI settings key so each test starts from defaults; False
        ' makes a missing key no error.
        Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI\programs\OpenWithCGUI", False)
        Dim dir = NewDir("using")
        Dim tool = Path.Combine(dir, "tool.sh")
        FakeProgram(tool)
        Dim fm = OpenOn(dir)
        SelectFile(fm, "tool.sh")
        fm.OpenUsingToolStripMenuItem.PerformClick()
        Dim ow = OpenForm(Of OpenWithCGUI)()
        Assert.Equal("sh", ow.ApplicationType)
        ' Ordinal order keeps the sort independent of culture: C, then M, then [, whose code 0x5B
        ' sorts after all capital letters.
        Assert.Equal({"CoreGUI Text Viewer", "Modularity", "[Default] Process Starter"}, Names(ow.DataGridView1).OrderBy(Function(n) n, StringComparer.Ordinal))
        Assert.False(ow.DebugginfoToolStripMenuItem.Available)
        DoubleClick(ow.DataGridView1, "[Default] Process Starter")
        Assert.Equal({""}, FakeCalls(tool))
        ' Starting through a row runs the file and closes the window.
        Assert.True(ow.IsDisposed)
        fm.Close()
    End Sub

    <Fact>
    Public Sub AnAddedApplicationIsListedAndStartsOnTheFile()
        NewExtensionConf("cgtest")
        Registry.CurrentUser.DeleteSubKeyTree("Software\CoreGUI\programs\OpenWithCGUI", False)
        Dim dir = NewDir("assoc")
        Dim tool = Path.Combine(dir, "tool.sh")
        ' The target sits in a folder whose name has a space. With arguments:="$1" the first
        ' argument is what gets recorded, so the whole path must arrive as one argument.
        FakeProgram(tool, arguments:="""$1""")
        Dim target = Path.Combine(Directory.CreateDirectory(Path.Combine(dir, "my files")).FullName, "a.txt")
        Dim ow = OpenWith(target)
        ow.AddAnApplicationToolStripMenuItem.PerformClick()
        Dim editor = OpenForm(Of ExtensionAssociationEditor)()
        Assert.Equal("cgtest", editor.TextBox2.Text)
        editor.TextBox1.Text = "My Tool"
        editor.TextBox3.Text = tool
        editor.Button1.PerformClick()
        ow.ExitToolStripMenuItem.PerformClick()
        Assert.True(ow.IsDisposed)
        ow = OpenWith(target)
        ' A user-added application is not listed until AllowUserAdditions is 1, written as a DWORD
        ' below.
        Assert.DoesNotContain("My Tool", Names(ow.DataGridView1))
        ow.Close()
        ICEngine.writeConfig("programs\OpenWithCGUI", "AllowUserAdditions", 1, RegistryValueKind.DWord)
        ow = OpenWith(target)
        DoubleClick(ow.DataGridView1, "My Tool")
        Assert.Equal({target}, FakeCalls(tool))
    End Sub

    <Fact>
    Public Sub ACrlfExtConfGivesCleanPaths()
        ICEngine.writeConfig("programs\OpenWithCGUI", "AllowUserAdditions", 1, RegistryValueKind.DWord)
        Dim dir = NewDir("crlf")
        Dim one = Path.Combine(dir, "one.sh")
        FakeProgram(one)
        Dim two = Path.Combine(dir, "two.sh")
        FakeProgram(two)
        ' Line one holds names and line two holds paths, each comma separated, with CRLF between
        ' them. Each row's Tag must be the path with no stray carriage return.
        My.Computer.FileSystem.WriteAllText(NewExtensionConf("cgcrlf"), "One,Two" & vbCrLf & one & "," & two, False)
        Dim ow = OpenWith(Path.Combine(dir, "a.txt"), "cgcrlf")
        Dim rows = ow.DataGridView1.Rows.Cast(Of DataGridViewRow)
        Assert.Equal({one, two}, {"One", "Two"}.Select(Function(n) rows.First(Function(r) CStr(r.Cells(0).Value) = n).Tag))
        DoubleClick(ow.DataGridView1, "One")
        Assert.Equal({Path.Combine(dir, "a.txt")}, FakeCalls(one))
        ' A conf of one line adds nothing.
        My.Computer.FileSystem.WriteAllText(NewExtensionConf("cgcrlf"), "Solo", False)
        Dim solo = OpenWith(Path.Combine(dir, "a.txt"), "cgcrlf")
        Assert.EndsWith("[OwCGUI] Initialisation completed." & Environment.NewLine, Forms.OngoingThing.LogBox.Text)
        Assert.DoesNotContain("Solo", Names(solo.DataGridView1))
        solo.Close()
    End Sub

    <Fact>
    Public Sub CommandPromptRunsTheFile()
        ' An empty file at the Windows cmd.exe path lets the Command Prompt row appear; Unlink
        ' removes it once the row has been used.
        File.WriteAllText(WinPath("c:\windows\system32\cmd.exe"), "")
        ' $1|$2 records two arguments joined by |: /k, then the whole target path despite its
        ' space.
        FakeProgram("cmd", arguments:="""$1|$2""")
        Dim target = Path.Combine(Directory.CreateDirectory(Path.Combine(NewDir("cmd"), "my files")).FullName, "run.bat")
        DoubleClick(OpenWith(target, "bat").DataGridView1, "Windows Command Prompt")
        Unlink("c:\windows\system32\cmd.exe")
        Assert.Equal({"/k|" & target}, FakeCalls("cmd"))
    End Sub

    <Fact>
    Public Sub TextViewerOpensTheFile()
        Dim dir = NewDir("viewer")
        Dim target = Path.Combine(dir, "a.txt")
        DoubleClick(OpenWith(target, "txt").DataGridView1, "CoreGUI Text Viewer")
        Dim viewer = OpenForm(Of parsetext)()
        Assert.Equal("abc", viewer.TextBox1.Text)
        ' The viewer shows a.txt's abc and is titled parsetext | followed by the full path.
        Assert.Equal("parsetext | " & target, viewer.Text)
        viewer.Close()
    End Sub

    <Fact>
    Public Sub DebugginfoShowsTheRowListing()
        Dim ow = OpenWith(Path.Combine(NewDir("debug"), "a.txt"))
        ow.DebugginfoToolStripMenuItem.Visible = True
        ' AnswerDialogs(OK) answers the message boxes to come and collects their text.
        Dim dialogs = AnswerDialogs(DialogResult.OK)
        ow.DebugginfoToolStripMenuItem.PerformClick()
        Dim rows = ow.DataGridView1.Rows.Cast(Of DataGridViewRow)
        Assert.NotEmpty(rows)
        ' One message: the header Application, Data, then for each row a new line made of its
        ' name, --> and its Tag.
        Dim listing = "Application, Data" & String.Concat(rows.Select(Function(r) Environment.NewLine & CStr(r.Cells(0).Value) & " --> " & CStr(r.Tag)))
        Assert.Equal({listing}, dialogs.Messages)
        ow.Close()
    End Sub
End Class
