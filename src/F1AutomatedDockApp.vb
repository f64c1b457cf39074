''' <summary>
''' Dock button for a started program: Show puts a button named after Tag on Form1.ToolStrip2, and
''' Timer1 takes it off again (through OngoingThing.middleman) once no process called
''' processname (no ".exe") runs any more. Clicking the button brings that program forward.
''' </summary>
Public Class F1AutomatedDockApp
    Public Tag As Object
    Public processname As String
    Friend WithEvents DockButton As New ToolStripButton
    Friend WithEvents Timer1 As New Timer With {.Interval = 2000}

    Public Sub Show()
        With DockButton
            .Text = Convert.ToString(Tag)
            .Tag = Tag
            .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            .ImageScaling = ToolStripItemImageScaling.None
        End With
        Try
            Form1.SetToolStripIcon(Process.GetProcessesByName(processname)(0).MainModule.FileName, DockButton)
        Catch ex As Exception
            OngoingThing.Log("[F1AutomatedDockApp] [" & processname & "] No icon: " & ex.Message)
        End Try
        Form1.ToolStrip2.Items.Add(DockButton)
        OngoingThing.Log("[F1AutomatedDockApp] [" & processname & "] Docked.")
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If ICEngine.DoesProcessExist(processname) = False Then
            Timer1.Stop()
            OngoingThing.middleman("dock-remove", DockButton)
            OngoingThing.Log("[F1AutomatedDockApp] [" & processname & "] Process ended, removed from the dock.")
        End If
    End Sub

    Private Sub DockButton_Click(sender As Object, e As EventArgs) Handles DockButton.Click
        Try
            AppActivate(Process.GetProcessesByName(processname)(0).Id)
        Catch ex As Exception
            OngoingThing.Log("[F1AutomatedDockApp] [" & processname & "] Unable to activate: " & ex.Message)
        End Try
    End Sub
End Class
