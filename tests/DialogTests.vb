Public Class DialogTests
    <Fact>
    Public Sub ConfirmDialogYesAndNoSetResponse()
        Dim yes As New diag_cfyn With {.questiontext = "Overwrite?"}
        yes.Show()
        Assert.Equal("Overwrite?", yes.Label2.Text)
        yes.Button1.PerformClick()
        Assert.True(yes.response)
        Dim no As New diag_cfyn
        no.Show()
        no.Button2.PerformClick()
        Assert.False(no.response)
    End Sub
End Class
