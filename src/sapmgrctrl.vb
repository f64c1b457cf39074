''' <summary>
''' Modal choice dialog whose outcome the caller reads from endresult after it closes: Button1 gives
''' "allow" if RadioButton1 is checked, else "deny", and any other close leaves "cancel".
''' </summary>
Public Class sapmgrctrl
    Public endresult As String = "cancel"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        endresult = "cancel"
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If RadioButton1.Checked = True Then
            endresult = "allow"
        Else
            endresult = "deny"
        End If
        Me.Close()
    End Sub


End Class
