''' <summary>
''' Window opened by "opmv2".
''' </summary>
Public Class opmv2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "opmv2"
        Me.Size = New Size(480, 320)
    End Sub
End Class
