''' <summary>
''' CoreGUI Task Manager: lists the running processes (name, PID, memory, window title).
''' Refresh lists them again; End Process ends the selected one.
''' </summary>
Public Class tasklistz
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListView1 As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .BackColor = Color.FromArgb(25, 25, 25), .ForeColor = Color.White}
    Friend WithEvents ToolStrip1 As New ToolStrip With {.Dock = DockStyle.Bottom, .GripStyle = ToolStripGripStyle.Hidden}
    Friend WithEvents RefreshButton As New ToolStripButton With {.Text = "Refresh"}
    Friend WithEvents EndProcessButton As New ToolStripButton With {.Text = "End Process"}

    Public Sub New()
        Me.Text = "CoreGUI Task Manager"
        Me.ClientSize = New Size(640, 440)
        Me.StartPosition = FormStartPosition.CenterScreen
        ListView1.Columns.Add("Process", 180)
        ListView1.Columns.Add("PID", 70)
        ListView1.Columns.Add("Memory (MB)", 100)
        ListView1.Columns.Add("Window", 260)
        ToolStrip1.Items.Add(RefreshButton)
        ToolStrip1.Items.Add(EndProcessButton)
        Me.Controls.Add(ListView1)
        Me.Controls.Add(ToolStrip1)
    End Sub

    Private Sub tasklistz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListProcesses()
    End Sub

    ''' <summary>
    ''' Rebuilds every row from a fresh process snapshot. It runs on Load, on Refresh and after each
    ''' confirmed End Process, and BeginUpdate/EndUpdate hold back repainting while the rows are
    ''' cleared and refilled.
    ''' </summary>
    Sub ListProcesses()
        ListView1.BeginUpdate()
        ListView1.Items.Clear()
        Dim running As New List(Of Process)
        For Each p As Process In Process.GetProcesses()
            ' The name is read inside Try so that a process that exits between GetProcesses and
            ' this read is dropped, instead of aborting the whole refresh.
            Try
                If p.ProcessName IsNot Nothing Then running.Add(p)
            Catch ex As Exception
                ' The process ended while the list was being made.
            End Try
        Next
        For Each p As Process In running.OrderBy(Function(x) x.ProcessName)
            Dim row As New ListViewItem(p.ProcessName)
            row.SubItems.Add(p.Id.ToString)
            Try
                ' Working set bytes divided by 1048576 (1024 × 1024) give megabytes to one
                ' decimal, e.g. 52428800 becomes 50.0. If this read throws, the title is not read
                ' either, so the row keeps just name and PID.
                row.SubItems.Add((p.WorkingSet64 / 1048576).ToString("N1"))
                row.SubItems.Add(p.MainWindowTitle)
            Catch ex As Exception
                ' Some processes deny access to their details; they are listed with the name only.
            End Try
            ' The PID in Tag is what EndProcessButton_Click later looks the process up by; the
            ' Process object itself is not kept on the row.
            row.Tag = p.Id
            ListView1.Items.Add(row)
        Next
        ListView1.EndUpdate()
        Me.Text = "CoreGUI Task Manager (" & ListView1.Items.Count & " processes)"
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        ListProcesses()
    End Sub

    Private Sub EndProcessButton_Click(sender As Object, e As EventArgs) Handles EndProcessButton.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim row = ListView1.SelectedItems(0)
        If MsgBox("End " & row.Text & " (" & row.Tag & ")?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "CoreGUI Task Manager") = MsgBoxResult.Yes Then
            Try
                ' The process is found again by PID only when Yes is answered. If it has exited by
                ' then, GetProcessById throws and errorHandler shows the message in place of the
                ' log entry.
                Process.GetProcessById(row.Tag).Kill()
                ICEngine.log("[tasklistz] Ended " & row.Text & " (" & row.Tag & ")")
            Catch ex As Exception
                ICEngine.errorHandler("CoreGUI Task Manager", "Unable to end " & row.Text & ": " & ex.Message)
            End Try
            ListProcesses()
        End If
    End Sub
End Class
