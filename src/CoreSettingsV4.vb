''' <summary>
''' Puts a "Settings" button on Form1's ToolStrip2 when the form loads, and takes a dock button off
''' again when the form closes. Clicking that button calls alas_click, which brings the form forward
''' and switches it between minimised and normal. On closing, isMultiThreadedModeEnabled picks the
''' path: when it is set, multithreadedDockLink, which this class never assigns, goes to
''' OngoingThing.middleman and is removed; otherwise the local alas button is removed.
''' </summary>
Public Class CoreSettingsV4
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Minimises the form.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes the form.
        Me.Close()
    End Sub

#Disable Warning
    ''' <summary>
    ''' Kept as a field so that closing removes the same instance that Load added.
    ''' </summary>
    Dim alas As New ToolStripButton
#Enable Warning
    Public isMultiThreadedModeEnabled As Boolean = False
    Public multithreadedDockLink As Object

    Public Sub alas_click()
        ' Brings the form forward and toggles its minimised state when the dock item is clicked.
        Me.BringToFront()
        ' Show runs first so a hidden form becomes visible before its state is toggled.
        Me.Show()
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub CoreSettingsV4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Docks itself in the Dynamic Dock.
        Try
            With alas
                .Text = "Settings"
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = "CoreSettings"
                .Image = My.Resources.Resources.gear24
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)
        Catch ex As Exception
            ' A failure is only reported, so the form still opens without a dock button.
            ICEngine.errorHandler("CSv4-Beta", "CoreSettings V4 Beta was unable to mount to F1/Dock. The error tripped was: " & ex.Message)
        End Try
    End Sub

    Private Sub CoreSettings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the dock button from being there upon closure.
        If isMultiThreadedModeEnabled = True Then
            Try
                ' middleman is called before the item is removed from ToolStrip2 here, and any
                ' error on this path is dropped without logging.
                OngoingThing.middleman("dock-remove", multithreadedDockLink)
                Form1.ToolStrip2.Items.Remove(multithreadedDockLink)
            Catch ex As Exception
            End Try

        Else
            Try
                Form1.ToolStrip2.Items.Remove(alas)
            Catch ex As Exception
                ICEngine.log("[CoreSettings] (Not Multithreaded) " & ex.Message & " whilst closing.")
            End Try
        End If

    End Sub
End Class
