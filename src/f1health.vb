''' <summary>
''' Shows a grid listing the timers on Form1 with each one's enabled state and interval. The grid is
''' filled once when the form loads and rebuilt on every Timer1 tick. Every row is inserted at index
''' 0, so the last inserted timer (batman) ends up at the top and netchecker at the bottom. Errors
''' are passed to ICEngine.errorHandler with the form caption.
''' </summary>
Public Class f1health
    Private Sub f1health_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Each row holds the timer name, Enabled as text and Interval; inserting at index 0
            ' pushes earlier rows down.
            cgapps.Rows.Insert(0, "netchecker", Form1.netchecker.Enabled.ToString, Form1.netchecker.Interval)
            cgapps.Rows.Insert(0, "crtimer", Form1.crtimer.Enabled.ToString, Form1.crtimer.Interval)
            cgapps.Rows.Insert(0, "procCheck", Form1.procCheck.Enabled.ToString, Form1.procCheck.Interval)
            cgapps.Rows.Insert(0, "resChecker", Form1.resChecker.Enabled.ToString, Form1.resChecker.Interval)
            cgapps.Rows.Insert(0, "LuiHandler", Form1.LuiHandler.Enabled.ToString, Form1.LuiHandler.Interval)
            cgapps.Rows.Insert(0, "AutoUpdatecheck", Form1.AutoUpdateCheck.Enabled.ToString, Form1.AutoUpdateCheck.Interval)
            cgapps.Rows.Insert(0, "switch2Priv", Form1.switch2Priv.Enabled.ToString, Form1.switch2Priv.Interval)
            cgapps.Rows.Insert(0, "CGUISYSPROTSVC", Form1.CGUISYSPROTSVC.Enabled.ToString, Form1.CGUISYSPROTSVC.Interval)
            cgapps.Rows.Insert(0, "batman", Form1.batman.Enabled.ToString, Form1.batman.Interval)
        Catch ex As Exception
            ' An exception stops the remaining inserts, so the grid keeps only the rows added
            ' before it.
            ICEngine.errorHandler(Me.Text, ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Clearing first stops rows from piling up on each tick; because this sits outside the
        ' Try, a failed rebuild leaves a partial grid until the next tick.
        cgapps.Rows.Clear()
        Try
            ' This list must match the one in the load handler, or the grid changes after the
            ' first tick.
            cgapps.Rows.Insert(0, "netchecker", Form1.netchecker.Enabled.ToString, Form1.netchecker.Interval)
            cgapps.Rows.Insert(0, "crtimer", Form1.crtimer.Enabled.ToString, Form1.crtimer.Interval)
            cgapps.Rows.Insert(0, "procCheck", Form1.procCheck.Enabled.ToString, Form1.procCheck.Interval)
            cgapps.Rows.Insert(0, "resChecker", Form1.resChecker.Enabled.ToString, Form1.resChecker.Interval)
            cgapps.Rows.Insert(0, "LuiHandler", Form1.LuiHandler.Enabled.ToString, Form1.LuiHandler.Interval)
            cgapps.Rows.Insert(0, "AutoUpdatecheck", Form1.AutoUpdateCheck.Enabled.ToString, Form1.AutoUpdateCheck.Interval)
            cgapps.Rows.Insert(0, "switch2Priv", Form1.switch2Priv.Enabled.ToString, Form1.switch2Priv.Interval)
            cgapps.Rows.Insert(0, "CGUISYSPROTSVC", Form1.CGUISYSPROTSVC.Enabled.ToString, Form1.CGUISYSPROTSVC.Interval)
            cgapps.Rows.Insert(0, "batman", Form1.batman.Enabled.ToString, Form1.batman.Interval)
        Catch ex As Exception
            ICEngine.errorHandler(Me.Text, ex.Message)
        End Try
    End Sub
End Class
