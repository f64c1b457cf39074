''' <summary>
''' The Do-Quietly Log window (CoreSettings.dqplog).
''' </summary>
Public Class publog
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Do-Quietly Log"
        Me.Size = New Size(480, 320)
    End Sub
End Class
