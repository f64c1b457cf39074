''' <summary>
''' Window opened by "CoreGUI Debug Control Panel".
''' </summary>
Public Class dbgcp
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "CoreGUI Debug Control Panel"
        Me.Size = New Size(480, 320)
    End Sub
End Class
