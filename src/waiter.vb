''' <summary>
''' "Please wait" window; Label3 holds what is being waited for.
''' </summary>
Public Class waiter
    Inherits System.Windows.Forms.Form

    Friend Label1 As New Label With {.Location = New Point(12, 12), .AutoSize = True, .Text = "Please wait..."}
    ''' <summary>
    ''' Starts hidden and nothing in this class shows it, so code that puts the awaited item into
    ''' its Text must also set Visible to True.
    ''' </summary>
    Friend Label3 As New Label With {.Location = New Point(12, 40), .Size = New Size(296, 20), .Visible = False}

    Public Sub New()
        Me.Text = "Please wait"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(320, 72)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label3)
    End Sub
End Class
