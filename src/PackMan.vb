''' <summary>
''' Window opened by "Package Installation Tool".
''' </summary>
Public Class PackMan
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Package Installation Tool"
        Me.Size = New Size(480, 320)
    End Sub
End Class
