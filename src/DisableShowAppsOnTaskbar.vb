''' <summary>
''' Confirms turning off "show apps on taskbar". Button2 (Yes) sets Form1.showAppsOnTaskbar to False
''' and takes the process buttons (those whose Tag is listed in Form1.curdocks) off Form1.ToolStrip2.
''' </summary>
Public Class DisableShowAppsOnTaskbar
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .Size = New Size(470, 36), .Font = New Font("Calibri", 16.0!), .Text = "Show Apps on Taskbar"}
    Friend WithEvents Label2 As New Label With {.Location = New Point(14, 56), .Size = New Size(468, 60), .Font = New Font("Calibri", 11.0!), .Text = "Stop showing running applications on the dock? Their dock buttons will be removed."}
    Friend WithEvents Button2 As New Button With {.Location = New Point(362, 126), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Yes"}
    Friend WithEvents Button1 As New Button With {.Location = New Point(236, 126), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "No"}

    Public Sub New()
        Me.Text = "CoreGUI"
        Me.ClientSize = New Size(494, 174)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Escape triggers Button1's click, so it closes the dialog without changing the setting or
        ' the toolbar.
        Me.CancelButton = Button1
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Button2)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.showAppsOnTaskbar = False
        ' When curdocks is Nothing, only the flag is turned off and no toolbar button is removed.
        If Form1.curdocks IsNot Nothing Then
            ' The items are copied into a list first, because removing items from ToolStrip2.Items
            ' while enumerating that collection directly would throw.
            For Each item As ToolStripItem In Form1.ToolStrip2.Items.Cast(Of ToolStripItem)().ToList()
                ' Tag is compared as a string, so buttons whose Tag is not listed in curdocks stay
                ' on the toolbar.
                If Form1.curdocks.Contains(Convert.ToString(item.Tag)) Then Form1.ToolStrip2.Items.Remove(item)
            Next
            ' Clearing afterwards keeps curdocks from naming buttons that are no longer on
            ' ToolStrip2.
            Form1.curdocks.Clear()
        End If
        ICEngine.log("[DisableShowAppsOnTaskbar] Show apps on taskbar turned off.")
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
