''' <summary>
''' Window opened by "dockwatch".
''' </summary>
Public Class dockwatch
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "dockwatch"
        Me.Size = New Size(480, 320)
    End Sub
End Class
