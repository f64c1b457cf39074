''' <summary>
''' A form that previews the wallpaper and opens further personalisation windows, while placing its
''' own button on Form1's ToolStrip2. On load it adds that button, shows the time, copies the
''' wallpaper to a temporary file and loads it into two preview boxes. If the file is absent or
''' fails to load, it shows an AppCrash dialog and closes. The button toggles the form between
''' minimized and normal, and closing removes the button again. Picture boxes open other windows,
''' and Timer1 fades the form in after load.
''' </summary>
Public Class personalisationRT
    ''' <summary>
    ''' Read only in personalisation_Load, so a new value takes effect only if it is set before the
    ''' form loads.
    ''' </summary>
    Public wploc As String = "c:\cgui\wp32.png"

    ''' <summary>
    ''' Handler for the dock button. Showing the form first brings back a hidden form. A minimized
    ''' form is then restored and any other state is minimized, so repeated clicks toggle.
    ''' </summary>
    Sub alas_click()
        Me.BringToFront()
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub
    Private Sub fmgrv2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Removes the button added by InitDockTab. Any exception is discarded, so closing goes
            ' ahead.
            Form1.ToolStrip2.Items.Remove(f1alas)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' f1alas is the button this form adds to Form1.ToolStrip2 and removes on closing.
    ''' </summary>
    Dim alas As New ToolStripButton, f1alas As New ToolStripButton


    Sub InitDockTab()
        Try
            With f1alas
                .Text = "Personalisation"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "Personalisation"
                .Image = My.Resources.gear24
                .BackgroundImageLayout = ImageLayout.Tile
                .ImageScaling = ToolStripItemImageScaling.None
                .ForeColor = Color.White
            End With
            ' The handler is attached before the button is added, so the button works as soon as
            ' it appears.
            AddHandler f1alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(f1alas)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Tag and message read by unsignedCrash. The Load handler sets both just before calling it
    ''' through missingWP.
    ''' </summary>
    Dim unsignedappcrashtag As Object = "Personalisation", unsignedappcrashlog As Object = "A non fatal error occurred"
    ''' <summary>
    ''' Shows a non-modal AppCrash dialog with the current tag and message, then logs the same text.
    ''' </summary>
    Sub unsignedCrash()
        Dim errdlg As New AppCrash
        errdlg.Tag = unsignedappcrashtag
        errdlg.TextBox1.Text = unsignedappcrashlog
        errdlg.Show()
        OngoingThing.Log("[unsignedCrash] Caught exception! " & unsignedappcrashtag & " | " & unsignedappcrashlog)
    End Sub
    Private Sub personalisation_Load(sender As Object, e As EventArgs) Handles Me.Load

        InitDockTab()

        ' TimeOfDay is the current time as a Date, converted implicitly to text.
        crtm.Text = TimeOfDay

        ' A missing file and a failed load both lead to the same message, dialog and Close call.
        If My.Computer.FileSystem.FileExists(wploc) Then

            If InitLoadWP(wploc) = True Then

            Else
                unsignedappcrashlog = Me.Text & " encountered an error whilst looking for CGUIWP32/wp32.png. Please ensure the CoreGUI WP32 additional dependancy is installed and try again."
                unsignedappcrashtag = "Personalisation"
                missingWP()
                Close()
            End If

        Else
            unsignedappcrashlog = Me.Text & " encountered an error whilst looking for CGUIWP32/wp32.png. Please ensure the CoreGUI WP32 additional dependancy is installed and try again."
            unsignedappcrashtag = "Personalisation"
            missingWP()
            Close()
        End If

        Label2.Text = "C:\CGUI\WP32.png"
        If Form1.resourcepacklocation = "C:\cgui\" Then
            Label8.Text = "CoreGUI Standard"
        Else
            Label8.Text = Form1.resourcepacklocation
        End If
        ' Starts the fade-in run by Timer1_Tick.
        Timer1.Start()
    End Sub

    Sub missingWP()
        unsignedCrash()
    End Sub
    ''' <summary>
    ''' Returns True once both previews have loaded and False if either load throws. No return type
    ''' is declared, so the result is an Object.
    ''' </summary>
    Function InitLoadWP(Wallpaper As String)
        Try
            ' The old temporary copy is cleared first because CopyFile without overwrite fails
            ' when the target exists. If the delete fails, the copy fails too and the original
            ' path is used.
            If My.Computer.FileSystem.FileExists("C:\cgui\temp.png") = True Then
                My.Computer.FileSystem.DeleteFile("C:\cgui\temp.png")
            End If
        Catch ex As Exception

        End Try
        Try
            ' If the copy fails, Wallpaper keeps the original path and the previews load from it.
            My.Computer.FileSystem.CopyFile(Wallpaper, "C:\cgui\temp.png")
            Wallpaper = "C:\cgui\temp.png"

        Catch ex As Exception
        End Try
        Try
            ' Both previews use the same path. Load with a path reads the image at once, so a
            ' missing or unreadable file throws here and the function returns False.
            PictureBox2.ImageLocation = Wallpaper.ToString
            PictureBox4.ImageLocation = Wallpaper.ToString
            PictureBox2.Load(PictureBox2.ImageLocation.ToString)
            PictureBox4.Load(PictureBox4.ImageLocation.ToString)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Each Enter/Leave pair sets and clears a single-line border on hover for a clickable preview.
    ''' </summary>
    Private Sub PictureBox4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs)
        PackMan.Show()
        PackMan.BringToFront()
    End Sub

    ''' <summary>
    ''' Shows the default instance, so repeated clicks reuse one window.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        CHWP32BROWSER.Show()


    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' A new personalisationDockTheme is created on each click, so several can be open at the
        ' same time.
        With New personalisationDockTheme
            .BringToFront()
            .Show()
        End With

    End Sub

    Private Sub PictureBox7_Click_1(sender As Object, e As EventArgs) Handles PictureBox7.Click
        persoADVdock.Show()
        persoADVdock.BringToFront()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        With New advSampleConfig
            ' The path is set before Show, so it is already in place when that form loads.
            .configlocation = "c:\cgui\programs\f1\resources.inf"
            .Show()
        End With
    End Sub

    Private Sub Button60_Click_1(sender As Object, e As EventArgs) Handles Button60.Click
        Me.Opacity = 0.10
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Debug.WriteLine(Me.Opacity)
        ' The stop test rounds to two places, so the error the sums gather cannot carry it past
        ' the target. Opacity starts at 0.1 in the designer and rises 0.05 per 10 ms tick, so it
        ' reaches 0.85 after 15 ticks, about 150 ms.
        If Math.Round(Me.Opacity, 2) >= 0.85 Then
            Timer1.Stop()
            Exit Sub
        End If
        ' The increment comes after the check, so the tick that reaches 0.85 adds no further step.
        Me.Opacity += 0.05
    End Sub
End Class
