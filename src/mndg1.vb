''' <summary>
''' Window opened by "Add Network Drive".
''' </summary>
Public Class mndg1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Add Network Drive"
        Me.Size = New Size(480, 320)
    End Sub
End Class
