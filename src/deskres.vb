''' <summary>
''' Hover panel of the screen-resolution label on the dock: the current desktop resolution.
''' </summary>
Public Class deskres
    Inherits System.Windows.Forms.Form

    Friend Label1 As New Label With {.Location = New Point(8, 8), .Size = New Size(150, 40)}

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.StartPosition = FormStartPosition.Manual
        Me.ClientSize = New Size(166, 56)
        Me.Controls.Add(Label1)
    End Sub

    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        If Me.Visible Then
            ' Recomputed every time the panel is shown, so a resolution change appears on the next
            ' hover. A 1920 by 1080 primary screen reads "1920x1080".
            Label1.Text = "Desktop resolution:" & Environment.NewLine & My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height
            ' Centres the panel on the cursor and places its bottom edge 24 pixels above it. With
            ' the cursor at (800, 1050), the 166x56 panel goes to (717, 970).
            Me.Location = New Point(Cursor.Position.X - Me.Width \ 2, Cursor.Position.Y - Me.Height - 24)
        End If
        MyBase.OnVisibleChanged(e)
    End Sub
End Class
