''' <summary>
''' Window opened by "fmgrAppL".
''' </summary>
Public Class fmgrAppL
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "fmgrAppL"
        Me.Size = New Size(480, 320)
    End Sub
End Class
