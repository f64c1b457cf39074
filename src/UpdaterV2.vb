''' <summary>
''' Updater window, opened from CoreSettings.
''' </summary>
Public Class UpdaterV2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Updater"
        Me.Size = New Size(480, 320)
    End Sub
End Class
