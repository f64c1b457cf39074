''' <summary>
''' Window opened by "Recovery".
''' </summary>
Public Class bootOptions
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Recovery"
        Me.Size = New Size(480, 320)
    End Sub
End Class
