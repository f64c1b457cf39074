''' <summary>
''' Delete confirmation. The caller appends the target path to Label2; confirmed is True after Yes.
''' </summary>
Public Class fmgrv2_df
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' False by default, so closing the dialog any way other than Yes (No, Escape or the close box)
    ''' reads as not confirmed.
    ''' </summary>
    Public confirmed As Boolean = False
    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .Size = New Size(470, 36), .Font = New Font("Calibri", 16.0!), .Text = "fmgrv2 // Delete File"}
    ''' <summary>
    ''' The caller appends the target path to this question. The 468x80 size leaves room for the
    ''' path to wrap over a few lines under it.
    ''' </summary>
    Friend WithEvents Label2 As New Label With {.Location = New Point(14, 56), .Size = New Size(468, 80), .Font = New Font("Calibri", 11.0!), .Text = "Are you sure you want to delete this file?"}
    Friend WithEvents Button1 As New Button With {.Location = New Point(362, 146), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Yes"}
    Friend WithEvents Button2 As New Button With {.Location = New Point(236, 146), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "No"}

    Public Sub New()
        Me.Text = "fmgrv2"
        Me.ClientSize = New Size(494, 194)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.CancelButton = Button2
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The only place confirmed becomes True; the caller checks it after the dialog closes.
        confirmed = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        confirmed = False
        Me.Close()
    End Sub
End Class
