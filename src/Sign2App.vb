''' <summary>
''' Window opened by "PATST".
''' </summary>
Public Class Sign2App
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "PATST"
        Me.Size = New Size(480, 320)
    End Sub
End Class
