''' <summary>
''' Modal probe: reads the name of the operating system into OSName, then closes.
''' </summary>
Public Class loader
    Inherits System.Windows.Forms.Form

    Public OSName As String = ""
    Friend Label1 As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = "Reading the operating system..."}

    Public Sub New()
        Me.Text = "Loading"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(300, 80)
        Me.Controls.Add(Label1)
    End Sub

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        ' The base call runs first, so Visible already reflects the new state when it is checked.
        MyBase.OnVisibleChanged(e)
        If Me.Visible Then
            Try
                OSName = My.Computer.Info.OSFullName
            Catch ex As Exception
                ' If reading the name fails, OSName keeps its empty starting value, so callers get
                ' "" in that case.
                errorHandler("loader", ex.Message)
            End Try
            ' Close is posted with BeginInvoke instead of being called during the visibility
            ' change. It runs only after showing has finished, so the form opens and then closes
            ' itself.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        End If
    End Sub
End Class
