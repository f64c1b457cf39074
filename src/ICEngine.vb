Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' The engine every screen calls: the program log, error reports, file checks, the settings under
''' HKCU\Software\CoreGUI, program starts and small notification windows.
''' </summary>
Public Module ICEngine
    Public f2c As String
    Public f2cfn As String
    Public exitcodeReinit As String
    Public devBypassState As Boolean
    Public isSafeMode As Boolean
    Public isBackstagemode As Boolean

    ''' <summary>
    ''' Every readConfig and writeConfig key is built by appending the caller's subkey to this root
    ''' under HKCU, so a subkey of "Bar" becomes Software\CoreGUI\Bar; createConfigKey does not use
    ''' it.
    ''' </summary>
    Const configRoot As String = "Software\CoreGUI\"

    ''' <summary>
    ''' Hands the text to OngoingThing.Log on the form's default instance, which time-stamps it and
    ''' keeps it in the shared buffer, so a log window opened later still shows the line.
    ''' </summary>
    Public Sub log(ByVal text As String)
        OngoingThing.Log(text)
    End Sub

    ''' <summary>
    ''' Logs first and then shows a modal box that blocks the caller until dismissed;
    ''' errorHandler("startProc", "x") writes "[startProc] [ERROR] x" and shows "x" titled
    ''' "startProc".
    ''' </summary>
    Public Sub errorHandler(ByVal source As String, ByVal message As String)
        log("[" & source & "] [ERROR] " & message)
        MsgBox(message, MsgBoxStyle.Critical, source)
    End Sub

    Public Sub ExMsg(ByVal text As String)
        errorHandler("CoreGUI", text)
    End Sub

    Public Sub getHelp(ByVal topic As String)
        log("[Help] " & topic)
        MsgBox("Help for " & topic & ": each button of this screen does what its text says. Errors are written to the System Log.", MsgBoxStyle.Information, topic & " Help")
    End Sub

    ''' <summary>
    ''' Any exception also yields False, so False does not tell a missing file from one that could
    ''' not be checked.
    ''' </summary>
    Public Function CheckForFile(ByVal path As String) As Boolean
        Try
            Return File.Exists(path)
        Catch
            Return False
        End Try
    End Function

    Public Function CheckForDir(ByVal path As String) As Boolean
        Try
            Return Directory.Exists(path)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' File.Delete does not throw for a file that is already absent, so that case still returns
    ''' True; the re-check confirms the file is gone.
    ''' </summary>
    Public Function DeleteFile(ByVal path As String) As Boolean
        Try
            File.Delete(path)
            Return Not File.Exists(path)
        Catch ex As Exception
            log("[ICEngine] Unable to delete " & path & ": " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' With overwrite left False, an existing target makes the move throw, which is only logged and
    ''' returns False, with no message box.
    ''' </summary>
    Public Function MoveFile(ByVal source As String, ByVal target As String, Optional ByVal overwrite As Boolean = False) As Boolean
        Try
            My.Computer.FileSystem.MoveFile(source, target, overwrite)
            Return True
        Catch ex As Exception
            log("[ICEngine] Unable to move " & source & " to " & target & ": " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A missing key, a missing value or any error all return the Boolean False instead of Nothing,
    ''' so an absent setting reads as False.
    ''' </summary>
    Public Function readConfig(ByVal subkey As String, ByVal name As String) As Object
        Try
            Using key = Registry.CurrentUser.OpenSubKey(configRoot & subkey)
                If key Is Nothing Then Return False
                Dim value = key.GetValue(name)
                If value Is Nothing Then Return False
                Return value
            End Using
        Catch ex As Exception
            log("[ICEngine] Unable to read " & subkey & "\" & name & ": " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' CreateSubKey opens the key for writing and creates any missing part of the path, so a write
    ''' never needs createConfigKey first.
    ''' </summary>
    Public Function writeConfig(ByVal subkey As String, ByVal name As String, ByVal value As Object, ByVal kind As RegistryValueKind) As Boolean
        Try
            Using key = Registry.CurrentUser.CreateSubKey(configRoot & subkey)
                key.SetValue(name, value, kind)
            End Using
            Return True
        Catch ex As Exception
            log("[ICEngine] Unable to write " & subkey & "\" & name & ": " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The path is taken from the HKCU root, not from configRoot, so callers pass the full path;
    ''' Close releases the handle at once.
    ''' </summary>
    Public Function createConfigKey(ByVal path As String) As Boolean
        Try
            Registry.CurrentUser.CreateSubKey(path).Close()
            Return True
        Catch ex As Exception
            log("[ICEngine] Unable to create " & path & ": " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The name is lower-cased into the folder, so "Foo" reads C:\CGUI\Programs\foo\policy.cgui;
    ''' the trimmed text must equal "TRUE" exactly, so "true", a missing file or any read error
    ''' gives False.
    ''' </summary>
    Public Function CheckPolicy(ByVal name As String) As Boolean
        Try
            Return My.Computer.FileSystem.ReadAllText("C:\CGUI\Programs\" & name.ToLowerInvariant() & "\policy.cgui").Trim() = "TRUE"
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' If() turns a Nothing argument string into an empty one; a failed start is shown through
    ''' errorHandler rather than only logged.
    ''' </summary>
    Public Sub startProc(ByVal file As String, ByVal args As String)
        Try
            log("[ICEngine] Starting " & file & " " & args)
            Process.Start(file, If(args, ""))
        Catch ex As Exception
            errorHandler("startProc", "Unable to start " & file & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' GetProcessesByName matches the process name without its ".exe" extension.
    ''' </summary>
    Public Function DoesProcessExist(ByVal name As String) As Boolean
        Return Process.GetProcessesByName(name).Length > 0
    End Function

    ''' <summary>
    ''' Errors from opening or reading the file are not caught here and reach the caller; the hash
    ''' bytes become 32 lower-case hex characters with the dashes removed, so bytes 0A-FF would give
    ''' "0aff".
    ''' </summary>
    Public Function eMD5this(ByVal path As String) As String
        Using md5 = System.Security.Cryptography.MD5.Create(), stream = File.OpenRead(path)
            Return BitConverter.ToString(md5.ComputeHash(stream)).Replace("-", "").ToLowerInvariant()
        End Using
    End Function

    ''' <summary>
    ''' Full primary-screen bounds, taskbar included.
    ''' </summary>
    Public Function GetScreenWidth() As Integer
        Return Screen.PrimaryScreen.Bounds.Width
    End Function

    Public Function GetScreenHeight() As Integer
        Return Screen.PrimaryScreen.Bounds.Height
    End Function

    Public Sub showNotifcation(ByVal image As Image, ByVal title As String, ByVal text As String, ByVal closeItself As Boolean, ByVal seconds As Integer)
        log("[" & title & "] " & text)
        Dim note As New Form With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False,
            .TopMost = True, .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 90)}
        ' The note sits 10 px from the right edge and 60 px above the bottom; on 1920x1080 a
        ' 320x90 note goes to (1590, 930).
        note.Location = New Point(GetScreenWidth() - note.Width - 10, GetScreenHeight() - note.Height - 60)
        note.Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .Image = image, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleCenter})
        ' The timer is set up before Show, and seconds are turned into milliseconds for
        ' closeAfter.
        If closeItself Then closeAfter(note, seconds * 1000)
        note.Show()
    End Sub

    Public Sub timedInformationBox(ByVal source As String, ByVal message As String, ByVal ms As Integer)
        log("[" & source & "] " & message)
        Dim box As New timedSuccessBox
        box.Text = source
        box.Label1.Text = message
        ' ms is handed to the box's own Timer1 as its interval.
        box.Timer1.Interval = ms
        box.Show()
    End Sub

    Private Sub closeAfter(ByVal target As Form, ByVal ms As Integer)
        ' A Windows Forms Timer rejects an interval below 1, so a zero or negative value is raised
        ' to 1 ms and the window closes on the first tick.
        Dim closer As New Timer With {.Interval = Math.Max(ms, 1)}
        AddHandler closer.Tick, Sub()
                                    ' Stopping first keeps a later tick from closing the form
                                    ' again.
                                    closer.Stop()
                                    target.Close()
                                End Sub
        closer.Start()
    End Sub
End Module

''' <summary>The program's canned error texts.</summary>
Public Module errorSTRs
    Public timeout As String = "The operation timed out."
    Public noaccess As String = "Access to this location was denied."
    Public fileNotExist As String = "The file does not exist."
    Public dirNotExist As String = "The directory does not exist."
    Public FreezeWRN As String = "CoreGUI may freeze for a few moments while this runs."
    Public IsWineSystem As Boolean
End Module

''' <summary>Loads .NET DLLs (modules) into CoreGUI.</summary>
Public Module Modularity
    ''' <summary>
    ''' The first type whose short or full name matches is created through its parameterless
    ''' constructor; a Form is shown non-modally, and any other type is only created. Every failure,
    ''' including a type that is not found, ends in a message box.
    ''' </summary>
    Public Sub loadwDLL(ByVal path As String, ByVal name As String)
        Try
            Dim asm = System.Reflection.Assembly.LoadFrom(path)
            Dim type = asm.GetTypes().FirstOrDefault(Function(t) t.Name = name OrElse t.FullName = name)
            If type Is Nothing Then Throw New TypeLoadException(name & " was not found in " & path)
            Dim instance = Activator.CreateInstance(type)
            log("[Modularity] Loaded " & type.FullName & " from " & path)
            If TypeOf instance Is Form Then DirectCast(instance, Form).Show()
        Catch ex As Exception
            errorHandler("Modularity", "Unable to load " & name & " from " & path & ": " & ex.Message)
        End Try
    End Sub
End Module
