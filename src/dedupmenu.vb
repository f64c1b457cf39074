''' <summary>
''' Window opened by "Data Deduplication".
''' </summary>
Public Class dedupmenu
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Data Deduplication"
        Me.Size = New Size(480, 320)
    End Sub
End Class
