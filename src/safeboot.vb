''' <summary>
''' Runs a fallback startup from a full-screen log window. Load sets ICEngine.isSafeMode and starts
''' Timer1, which counts ticks before calling startInit. startInit opens bstrap and then reinit as
''' modal dialogs, docks Form1 along the bottom of the screen, starts its AutoUpdateCheck, sets the
''' AV indicator from running processes, and closes this form.
''' </summary>
Public Class safeboot
    Private Sub safeboot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        upd("Safeboot is starting now...")
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Location = New Point(0, 0)
        Me.Size = New Size(GetScreenWidth(), GetScreenHeight())
        upd("Safeboot is starting now...complete!")
        upd("Letting ICEngine know we're in safe mode.")
        ICEngine.isSafeMode = True
        upd("Preparing to start now...")
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Tag is the tick counter. Counting from 0, the first ten ticks only increment it, and the
        ' eleventh stops the timer, resets Tag and runs startInit, so startInit runs once per
        ' Start.
        If Timer1.Tag = 10 Then
            Timer1.Stop()
            Timer1.Tag = 0
            startInit()
        Else
            Timer1.Tag += 1
            upd("Cooldown is active, please wait.")
        End If
    End Sub
    Sub upd(txt As String)
        ' Each entry starts on its own line, stamped with the current time.
        TextBox1.AppendText(Environment.NewLine & "[Safeboot] [" & TimeOfDay & "] " & txt)
    End Sub
    Sub startInit()
        upd("CoreGUI Starting now....")
        If Debugger.IsAttached Then
            ' Log an extensive warning about the debugger being attached.
            upd("####################################################################################")
            upd("#    DEBUG MODE ENABLED. JIT WILL BE CALLED.                                       #")
            upd("####################################################################################")
            upd("")
            upd("[!] DEBUGGER DETECTION: IS ATTACHED [!]")
            upd("[!] If this is not expected, close CoreGUI ASAP and reinstall. You've been warned.")
            upd("")
            upd("####################################################################################")
            upd("#    DEBUG MODE ENABLED. JIT WILL BE CALLED.                                       #")
            upd("####################################################################################")
        Else
            upd("A debugger is not attached. This is likely a production environment.")
        End If
        upd("Loading bootstrap...")
        ' ShowDialog blocks until the dialog closes, so reinit opens only after bstrap is
        ' dismissed, and Form1 only after both are closed.
        bstrap.ShowDialog()
        upd("Loading Reinit...")
        reinit.ShowDialog()
        upd("Loading F1...")
        Form1.Show()
        upd("Manually configuring F1 now...")
        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        ' The dock is 40 pixels tall at the bottom of the primary screen, so on a 1080-pixel-high
        ' screen its top edge is at 1040.
        Dim dockTop As Integer = screenHeight - 40
        Dim width As Integer = My.Computer.Screen.Bounds.Width
        upd("Relocating F1...")
        Form1.Location = New Point(0, dockTop)
        Form1.Size = New Size(width, 40)
        Form1.ToolStrip1.Size = Form1.Size
        upd("Starting AUPD modules...")
        Form1.AutoUpdateCheck.Start()
        upd("Complete.")
        upd("Quick AVCheck to see if a known anti-virus is active for AVMON.")
        ' Processes are checked in this order, and the first match sets the label. Only when none
        ' is found is the bad icon set, and avpan is then left unchanged.
        If DoesProcessExist("MsMpEng") = True Then
            'Windows defender is active. Set the dock to use the GOOD icon.
            Form1.avmondock.Image = My.Resources.avmongood
            'Now sync the image to the panel....
            avpan.PictureBox1.Image = Form1.avmondock.Image
            avpan.Label1.Text = "AV: Windows Defender"
        ElseIf DoesProcessExist("WRSA") Then
            Form1.avmondock.Image = My.Resources.avmongood
            avpan.PictureBox1.Image = Form1.avmondock.Image
            avpan.Label1.Text = "AV: WebRoot SecureAnywhere"
        ElseIf DoesProcessExist("mbamservice") Then
            Form1.avmondock.Image = My.Resources.avmongood
            avpan.PictureBox1.Image = Form1.avmondock.Image
            avpan.Label1.Text = "AV: Malwarebytes" & Environment.NewLine & "Anti-Malware"
        Else
            Form1.avmondock.Image = My.Resources.avmonbad
        End If
        upd("Applying DockOverload hotfix now...")
        ' Capping the maximum size at the current size keeps Form1 from growing past the dock, and
        ' the table layout is held to the dock width and 100 pixels tall.
        Form1.MaximumSize = New Size(Form1.Size.Width, Form1.Size.Height)
        Form1.TableLayoutPanel1.MaximumSize = New Size(Form1.Size.Width, 100)
        upd("Startup complete. Exiting SafeBoot.")
        Me.Close()
    End Sub
End Class
