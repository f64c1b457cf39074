''' <summary>
''' Near-transparent helper that ends a startapp launch: its timer counts ticks in Tag, shows the
''' count as the title, and at 2 closes OngoingThing, bloader and itself.
''' </summary>
Public Class shandler

    Private Sub shandler_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.startapphandler.Start()
    End Sub

    Private Sub startapphandler_Tick(sender As Object, e As System.EventArgs) Handles startapphandler.Tick
        If Me.startapphandler.Tag = 2 Then
            Me.startapphandler.Stop()
            OngoingThing.Close()
            bloader.Close()
            Me.Close()

        Else
            Me.startapphandler.Tag = Me.startapphandler.Tag + 1
            Me.Text = Me.startapphandler.Tag.ToString
        End If
    End Sub
End Class
