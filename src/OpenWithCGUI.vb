''' <summary>
''' Lets the user choose which program opens a file. The caller sets ApplicationType (an extension)
''' and applicationpath before the form loads. Load fills DataGridView1 with three built-in labels,
''' with Notepad, cmd and CoreGUI tools whose files exist on disk, and with user-added names from
''' that extension's ext.conf, then sorts the list. A double-click dispatches on the clicked label:
''' known labels start a fixed program with the quoted path, and any other label is looked up again
''' in ext.conf. Launch errors are handed to Form1's crash reporting through callowcg_error.
''' </summary>
Public Class OpenWithCGUI
    ''' <summary>
    ''' Both are read in Load, so they must be set before the form is shown; ApplicationType is
    ''' written like "exe", with no dot, since it becomes a folder name in the ext.conf path.
    ''' </summary>
    Public ApplicationType, applicationpath As String
    ''' <summary>
    ''' Only the built-in CoreGUI tool paths are built from this; the ext.conf path used in Load and
    ''' in the double-click handler is written out in full.
    ''' </summary>
    Public basedir As String = "c:\cgui\"
    ''' <summary>
    ''' Set when a name from ext.conf matches a row already in the grid, and put back to False as
    ''' soon as that entry is skipped, so each entry is judged on its own.
    ''' </summary>
    Dim hj As Object = False
    ''' <summary>
    ''' Parallel to retapplcs, so name i goes with location i; a first element still equal to
    ''' "undefined" is how getCataloggedApps tells that no entries were filled in.
    ''' </summary>
    Dim retappnms As Object = {"undefined"}
    Dim retapplcs As Object = {"undefined"}
    Private Sub OpenWithCGUI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        log("[OwCGUI] Loading")
        log("[OwCGUI] Var Dump: ApplicationType: " + ApplicationType)
        log("[OwCGUI] Var Dump: applicationpath: " + applicationpath)
        log("[OwCGUI] Var Dump: basedir: " + basedir.ToString)
        log("[OwCGUI] supports adding third party applications by the extension type")
        log("[OwCGUI] Configuring DGV")
        ' Each built-in label is inserted at index 0, so they sit in reverse order until SortDGV
        ' runs at the end of Load.
        DataGridView1.Rows.Clear()
        DataGridView1.Rows.Insert(0, "[Default] Process Starter")
        DataGridView1.Rows.Insert(0, "Modularity")
        DataGridView1.Rows.Insert(0, "CoreGUI Text Viewer")
        log("[OwCGUI] Configuring DGV...done!")

        log("[OwCGUI] Detect application type")
        ' In VB an empty string also equals Nothing, so an unset or empty type both fall back to
        ' "exe"; the colon keeps the assignment and its log inside the Then part.
        If ApplicationType = Nothing Then ApplicationType = "exe" : log("[OwCGUI] none specified, defaulted to .exe") Else log("[OwCGUI] application type detected: " + ApplicationType)

        ' Without a path the list is still built, but the double-click handler returns at once, so
        ' only the menu actions remain useful.
        If applicationpath = Nothing Then
            log("[OwCGUI] No application has been detected, now in editing mode.")
            MsgBox("No application was specified, OWCG will now launch in Association editor mode, where you can set app defaults for extensions.", MsgBoxStyle.Information)
        End If

        Me.Opacity = Form1.appopacit

        ' These add rows only for programs whose files exist, and they run before ext.conf is read
        ' so that user entries cannot take a built-in label.
        verifyWinDepStarters()
        verifyADStarters()
        log("[OwCGUI] Checking if user-added content is allowed...")
        If readConfig("programs\OpenWithCGUI", "AllowUserAdditions") = 1 Then
            log("[OwCGUI] AllowUserAdditions is enabled! Checking if settings for this exist....")
            If CheckForFile("c:\cgui\programs\openwithcgui\ext\" + ApplicationType + "\ext.conf") Then
                log("[OwCGUI] Config does exist...")

                Dim AllText As String = My.Computer.FileSystem.ReadAllText("c:\cgui\programs\openwithcgui\ext\" + ApplicationType + "\ext.conf")

                log("[OwCGUI] Config loaded into memory, working on it...")
                Dim ActionLines() As String = AllText.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                Try
                    Dim appNames() As String = ActionLines(0).Split(",")
                    Dim appPaths() As String = ActionLines(1).Split(",")
                    ' If the second line is missing, or has fewer entries than the first, reading
                    ' it throws, and the Catch below stops the loop, so later names are not added.
                    For i = 0 To appNames.Length - 1
                        log("[OwCGUI] Reading array for " + appNames(i) + " ---> located at ---> " + appPaths(i))

                        ' Every row is checked, including rows added earlier in this loop, so a
                        ' name repeated in ext.conf is only added the first time.
                        For Each row As DataGridViewRow In DataGridView1.Rows
                            If row.Cells(0).Value = appNames(i) Then
                                log("[OwCGUI] HJ tripped, an attempt to overwrite an existing application has been denied.")
                                hj = True
                            End If
                        Next
                        If hj = True Then
                            log("[OwCGUI] An attempt to hijack an existing application has been denied. Application " + appNames(i) + " with location of " + appPaths(i) + " was not added to the OpenWithCGUI list.")
                            log("[OwCGUI] Handled, resetting hj...")
                            hj = False
                        Else
                            log("[OwCGUI] Inserting row with name " & appNames(i))
                            ' The scan below finds this row by its name, which the check above
                            ' keeps unique, and stores the program path in its Tag.
                            DataGridView1.Rows.Insert(0, appNames(i))

                            log("[OwCGUI] Locating the row to append data: " + appPaths(i))
                            For Each row As DataGridViewRow In DataGridView1.Rows
                                log("[OwCGUI] Checking if row " & row.Cells(0).Value & " matches " & appNames(i))
                                If row.Cells(0).Value = appNames(i) Then
                                    log("[OwCGUI] Located, setting data...")
                                    row.Tag = appPaths(i)
                                    log("[OwCGUI] Located, setting data...done!")
                                    Exit For
                                End If


                            Next
                            log("[OwCGUI] finished for this instance.")
                        End If

                    Next
                    log("[OwCGUI] Array parse completed.")
                Catch ex As Exception
                    ' Only the message is logged; rows added before the failure stay in the grid.
                    log("[OwCGUI] Array error: " + ex.Message)
                End Try

            Else
                log("[OwCGUI] No settings file exists for extension " + ApplicationType)
            End If
        Else
            log("[OwCGUI] AllowUserAdditions is not enabled. Settings blocked.")
        End If
        ' The row-dump menu is only offered while a debugger is attached.
        If Debugger.IsAttached Then
            DebugginfoToolStripMenuItem.Visible = True
        Else
            DebugginfoToolStripMenuItem.Visible = False
        End If

        ' Sorting by the name column sets the display order no matter in what order rows were
        ' inserted.
        SortDGV()
        log("[OwCGUI] Initialisation completed.")
    End Sub
    Public Sub SortDGV()
        log("[OwCGUI] [SDGV] Arranging the list alphabetically now...")
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub
    ''' <summary>
    ''' Maps an extension to a category word, but the words are passed back into this same function,
    ''' where they fall to Case Else and reach getCataloggedAppsByCategory("unknown"); "aac" and
    ''' unlisted extensions go there directly, and "7z" does nothing. Each call, nested ones
    ''' included, then runs the array check below.
    ''' </summary>
    Private Function getCataloggedApps(fileextension As String)
        log("[OwCGUI] [gca] GCA called with args: " + fileextension)
        Select Case fileextension
            Case "7z"

            Case "aac"
                getCataloggedAppsByCategory("audio")
            Case "cpkg"
                getCataloggedApps("coregui")
            Case "log"
                getCataloggedApps("text")
            Case "png"
                getCataloggedApps("image")
            Case "rar"
                getCataloggedApps("archive")
            Case "txt"
                getCataloggedApps("text")
            Case "zip"
                getCataloggedApps("archive")
            Case Else
                getCataloggedAppsByCategory("unknown")
        End Select


        log("[OwCGUI] [gca] detecting array changes...")
        ' The sentinel from the field initialiser means no names were filled in, and False is
        ' returned.
        If retappnms(0) = "undefined" Then
            log("[OwCGUI] [gca] none were made.")
            Return False
        Else
            log("[OwCGUI] changes to the array have been made, attempting loop-through now.")
            ' retapplcs is read with the same index, so it needs at least as many elements as
            ' retappnms.
            For i = 0 To retappnms.Length - 1
                Dim newrow As New DataGridViewRow
                With newrow
                    .Tag = retapplcs(i)
                    .CreateCells(DataGridView1, retappnms(i))
                End With
                DataGridView1.Rows.Add(newrow)
            Next
        End If

    End Function
    ''' <summary>
    ''' Every category, recognised or not, leaves retappnms and retapplcs as they were and returns
    ''' True; only an unrecognised one is logged.
    ''' </summary>
    Private Function getCataloggedAppsByCategory(category As String)
        log("[OwCGUI] [gcabc] Starting with category: " + category)
        log("[OwCGUI] [gcabc] if no further comments are made, a valid category was selected. gca should show these changes.")
        Select Case category.ToLower
            Case "audio"

            Case "archive"

            Case "coregui"

            Case "image"

            Case "text"

            Case Else
                log("[OwCGUI] [gcabc] a category was sent through that's not been recognised. gca will remain unchanged.")
        End Select
        log("[OwCGUI] [gcabc] finished!")
        Return True
    End Function

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        ' With no file to open, the double-click is ignored and the form stays open.
        If applicationpath = Nothing Then
            Exit Sub
        End If
        ' Quoted, so that a path with spaces reaches the program as one argument.
        Dim quotedpath As String = """" & applicationpath & """"
        ' Dispatch is by the visible label, so these strings must match the names added in Load,
        ' verifyWinDepStarters and verifyADStarters exactly; any other label is treated as a
        ' user-added program.
        Select Case Me.DataGridView1.CurrentCell.Value.ToString
            Case "[Default] Process Starter"
                defaultproclaunch()
                Me.Close()
            Case "Notepad"
                startproc("notepad", quotedpath)
                Me.Close()
            Case "Windows Command Prompt"
                startproc("cmd", "/k " & quotedpath)
                Me.Close()
            Case "CoreGUI Application Launcher"
                startproc(basedir & "CoreGUI-MAL.exe", quotedpath)
                Me.Close()
            Case "CoreGUI MD5-Gen"
                startproc(basedir & "cguimd.exe", quotedpath)
                Me.Close()
            Case "Modularity"
                ' Gets the full path and the bare file name, e.g. c:\mods\tool.dll gives tool.
                Modularity.loadwDLL(applicationpath, System.IO.Path.GetFileNameWithoutExtension(applicationpath))
                Me.Close()
            Case "CoreGUI Photos App"
                startproc(basedir & "cpa.exe", quotedpath)
                Me.Close()
            Case "CoreGUI Text Viewer"
                Dim f = New parsetext()
                ' The text viewer receives the unquoted path, as it is not passed on a command
                ' line.
                f.init(applicationpath)
                Me.Close()
            Case "7-Zip File Manager"
                startproc("C:\Program Files\7-Zip\7zFM.exe", quotedpath)
                Me.Close()
            Case Else
                log("Trying to launch with a user-added program...")
                Try
                    ' The paths come from ext.conf again rather than from row.Tag. A read or parse
                    ' failure is reported, and the form still closes.
                    Dim AllText As String = My.Computer.FileSystem.ReadAllText("c:\cgui\programs\openwithcgui\ext\" + ApplicationType + "\ext.conf")
                    log("[OwCGUI] Config loaded into memory, working on it...")

                    Dim ActionLines() As String = AllText.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                    Dim appNames() As String = ActionLines(0).Split(",")
                    Dim appPaths() As String = ActionLines(1).Split(",")
                    ' The first name equal to the clicked label is used; if starting it throws, a
                    ' message is shown and the loop goes on to any later entry with the same name.
                    For i = 0 To appNames.Length - 1
                        If DataGridView1.CurrentCell.Value = appNames(i) Then
                            Try
                                Process.Start(appPaths(i), quotedpath)
                                ' The existence check runs after the start attempt and only
                                ' changes what is logged.
                                If My.Computer.FileSystem.FileExists(appPaths(i)) Then log("exists") Else log(appPaths(i) + "does not exist")
                                Exit For
                            Catch ex As Exception
                                MsgBox("Unable to find " + appPaths(i))
                                log(ex.Message)
                            End Try
                        End If
                    Next
                Catch ex As Exception
                    callowcg_error("OWCG-->UA", ex.Message)
                End Try
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Starts the file path itself rather than passing it to a chosen program; on failure the Close
    ''' here is skipped and the error goes to callowcg_error, though the double-click handler closes
    ''' the form afterwards anyway.
    ''' </summary>
    Sub defaultproclaunch()
        Try
            Process.Start(applicationpath)
            Me.Close()
        Catch ex As Exception
            callowcg_error("DPL", ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True when Process.Start did not throw and False after reporting the error; the
    ''' double-click handler ignores the result and closes the form in both cases.
    ''' </summary>
    Function startproc(appath As String, appargs As String)
        Try
            Process.Start(appath, appargs)
            Return True
        Catch ex As Exception
            callowcg_error("OWCG-->SP", ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Paths and labels are parallel arrays matched by index; only programs found at these fixed
    ''' Windows paths are offered, and any error from adding is dropped.
    ''' </summary>
    Sub verifyWinDepStarters()
        Dim defprocs() As String = {"c:\windows\notepad.exe", "c:\windows\system32\cmd.exe"}
        Dim DProcFriendlyNames() As String = {"Notepad", "Windows Command Prompt"}
        For i = 0 To defprocs.Length - 1
            If CheckForFile(defprocs(i)) = True Then
                Try
                    addObj(DProcFriendlyNames(i))
                Catch ex As Exception
                End Try

            End If
        Next
    End Sub

    Sub verifyADStarters()
        ' CoreGUI tools under basedir, paired by index with their labels, which are the labels the
        ' double-click handler recognises.
        Dim defprocs() As String = {basedir & "CoreGUI-MAL.exe", basedir & "cguimd.exe", basedir & "cpa.exe"}
        Dim DProcFriendlyNames() As String = {"CoreGUI Application Launcher", "CoreGUI MD5-Gen", "CoreGUI Photos App"}
        For i = 0 To defprocs.Length - 1
            log("[OpenWithCGUI] OW is searching for " + defprocs(i) + " also known as " + DProcFriendlyNames(i))
            If CheckForFile(defprocs(i)) = True Then
                Try
                    log("[OpenWithCGUI] Discovered " + DProcFriendlyNames(i) + " @ " & i)
                    addObj(DProcFriendlyNames(i))
                Catch ex As Exception
                    ' addObj catches its own errors, so this runs only when an exception escapes
                    ' the Try anyway. The retry adds the previous label; with i = 0 the index -1
                    ' throws, and both messages go to Form1's crash report under the same tag
                    ' addObj uses.
                    log("[OpenWithCGUI] Error adding. Trying a secondary method to resolve this.")
                    Try
                        addObj(DProcFriendlyNames(i - 1))
                        log("[OpenWithCGUI] No idea why this fixes it but it does. Sad.")
                    Catch exx As Exception
                        Form1.unsignedAppCrashLog = "Attempt 1: " & ex.Message + Environment.NewLine + Environment.NewLine + "Attempt 2: " & exx.Message
                        Form1.UnsignedAppCrashTag = "OWCG/aOJ"
                        Form1.UnsignedCrash()
                        log("[OpenWithCGUI] Error adding. Trying a secondary method to resolve this. Failed.")
                    End Try
                End Try

            Else
                log("[OpenWithCGUI] Not identified. Skipping " + DProcFriendlyNames(i))
            End If
        Next

    End Sub
    ''' <summary>
    ''' Inserts a label-only row with no Tag at index 0; an error is reported through Form1 and
    ''' returned as False instead of being thrown.
    ''' </summary>
    Function addObj(appnm As String)
        Try
            log("[addOBJ] Attempting to add " + appnm)
            DataGridView1.Rows.Insert(0, appnm)
            Return True
        Catch ex As Exception
            Form1.unsignedAppCrashLog = ex.Message
            Form1.UnsignedAppCrashTag = "OWCG/aOJ"
            Form1.UnsignedCrash()
            Return False
        End Try
    End Function

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AddAnApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAnApplicationToolStripMenuItem.Click
        ' The editor is prefilled with the current extension and opened with Show, so this form
        ' stays usable while it is open.
        Dim editor = New ExtensionAssociationEditor()
        editor.TextBox2.Text = ApplicationType
        editor.Show()
    End Sub

    Private Sub DebugginfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DebugginfoToolStripMenuItem.Click
        ' Built-in rows carry no Tag and show nothing after the arrow; rows from ext.conf show
        ' their program path.
        Dim listing As String = "Application, Data"
        For Each row As DataGridViewRow In Me.DataGridView1.Rows
            listing = listing + Environment.NewLine & row.Cells(0).Value & " --> " & row.Tag
        Next
        MsgBox(listing)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    ''' <summary>
    ''' Passes the module tag and message to Form1's crash reporter and returns True; if that
    ''' throws, it tries to log, closes this form and returns False.
    ''' </summary>
    Function callowcg_error(faultingmodule As String, desc As String)
        Try
            Form1.UnsignedAppCrashTag = faultingmodule
            Form1.unsignedAppCrashLog = desc
            Form1.UnsignedCrash()
            Return True
        Catch ex As Exception
            Try
                log("[DAAE] Severe error not handled: " + ex.Message + Environment.NewLine + "Please report this error.")
            Catch
            End Try
            Me.Close()
            Return False
        End Try
    End Function
End Class
