''' <summary>
''' Window opened by "Dock Icons".
''' </summary>
Public Class persoADVdock
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Dock Icons"
        Me.Size = New Size(480, 320)
    End Sub
End Class
