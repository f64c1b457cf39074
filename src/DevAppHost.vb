''' <summary>
''' Window opened by "DevAppHost".
''' </summary>
Public Class DevAppHost
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "DevAppHost"
        Me.Size = New Size(480, 320)
    End Sub
End Class
