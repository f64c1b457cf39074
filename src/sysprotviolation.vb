''' <summary>
''' Shown by Form1's protection timer when C:\cgui has gone: CoreGUI cannot go on, its button closes CoreGUI.
''' </summary>
Public Class sysprotviolation
    Inherits System.Windows.Forms.Form

    Friend Label1 As New Label With {.Location = New Point(12, 12), .Size = New Size(356, 60), .Text = "The CoreGUI folder C:\cgui is missing. CoreGUI cannot continue and will now close."}
    Friend WithEvents Button1 As New Button With {.Location = New Point(253, 80), .Size = New Size(115, 25), .Text = "Close CoreGUI"}

    Public Sub New()
        Me.Text = "System Protection"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        ' With ControlBox False the title bar has no close or system-menu buttons, so Button1 is
        ' the exit this dialog offers.
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ClientSize = New Size(380, 115)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Button1)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The message is logged first because End right below stops the process at once, with no
        ' further form events running.
        log("[sysprotviolation] C:\cgui is missing, closing CoreGUI.")
        End
    End Sub
End Class
