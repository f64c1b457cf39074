''' <summary>
''' The System Log: every ICEngine.log line, time-stamped, with the start-up progress bar.
''' The lines are kept for the whole run, so a log window opened later shows them all.
''' </summary>
Public Class OngoingThing
    Inherits System.Windows.Forms.Form

    Private Shared ReadOnly lines As New System.Text.StringBuilder
    Friend WithEvents ProgressBar1 As New ProgressBar With {.Dock = DockStyle.Top}
    Friend WithEvents LogBox As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}

    Public Sub New()
        Me.Text = "System Log"
        Me.Size = New Size(640, 360)
        Me.Controls.Add(LogBox)
        Me.Controls.Add(ProgressBar1)
        SyncLock lines
            LogBox.Text = lines.ToString()
        End SyncLock
    End Sub

    Public Sub Log(ByVal text As String)
        Dim line = "[" & DateTime.Now.ToString("HH:mm:ss") & "] " & text & Environment.NewLine
        SyncLock lines
            lines.Append(line)
        End SyncLock
        If LogBox.InvokeRequired Then
            LogBox.BeginInvoke(Sub() LogBox.AppendText(line))
        Else
            LogBox.AppendText(line)
        End If
    End Sub

    ''' <summary>Runs an action on the dock bar for another form: "dock-remove" takes its button off Form1.ToolStrip2.</summary>
    Public Sub middleman(ByVal action As String, ByVal item As Object)
        If action = "dock-remove" Then Form1.ToolStrip2.Items.Remove(item)
    End Sub
End Class
