''' <summary>
''' Yes-or-no question box: Load puts questiontext in Label2, Button1 sets response True, Button2
''' sets it False, each closing the form; callers read response after ShowDialog returns.
''' </summary>
Public Class diag_cfyn


    Public questiontext As String = "an issue has encountered when trying to copy the file, do you want to continue?"
    Public response As Boolean = False 'by default

    Private Sub diag_cfyn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = questiontext
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        response = False
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        response = True
        Me.Close()
    End Sub
End Class
