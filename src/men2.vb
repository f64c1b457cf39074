''' <summary>
''' Form that hides itself on Leave or MouseLeave, but only after the pointer has entered it once;
''' MouseEnter sets the flag and nothing clears it, so every later leave hides the form. Button1
''' shows mucp.
''' </summary>
Public Class men2
    Dim pointerEntered As Boolean = False

    Private Sub men2_Leave(sender As Object, e As EventArgs) Handles MyBase.Leave
        If pointerEntered = True Then
            Hide()
        Else
        End If
    End Sub

    Private Sub men2_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        If pointerEntered = True Then
            Hide()
        Else
        End If
    End Sub

    Private Sub men2_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        pointerEntered = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        mucp.Show()
    End Sub

End Class
