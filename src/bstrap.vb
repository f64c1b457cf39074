''' <summary>
''' Bootstrap dialog: lists its lines (cs) and writes them to the System Log, then closes itself.
''' </summary>
Public Class bstrap
    Inherits System.Windows.Forms.Form

    Friend TextBox1 As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
    Friend WithEvents Timer1 As New Timer With {.Interval = 1000}

    Public Sub New()
        Me.Text = "Bootstrap"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(420, 160)
        Me.Controls.Add(TextBox1)
    End Sub

    ''' <summary>
    ''' Each line goes to two places: the dialog's box, with a newline added, and log, with a
    ''' "[bstrap] " prefix. This keeps the on-screen list and the log in step.
    ''' </summary>
    Public Sub cs(ByVal text As String)
        TextBox1.AppendText(text & Environment.NewLine)
        log("[bstrap] " & text)
    End Sub

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Me.Visible Then
            ' Runs on every change to visible, so showing the dialog again logs another start line
            ' and restarts the timer.
            cs("Bootstrap started: " & Date.Now)
            Timer1.Start()
        End If
    End Sub

    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        Timer1.Stop()
        MyBase.OnFormClosed(e)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stops the timer first so its one 1000 ms tick closes the dialog once, about a second
        ' after it appears.
        Timer1.Stop()
        cs("Bootstrap finished.")
        Me.Close()
    End Sub
End Class
