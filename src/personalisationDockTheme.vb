''' <summary>
''' Window opened by "Dock Style".
''' </summary>
Public Class personalisationDockTheme
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Dock Style"
        Me.Size = New Size(480, 320)
    End Sub
End Class
