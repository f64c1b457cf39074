''' <summary>
''' Confirmation dialog over the STRES backdrop: names the app (AppNM) and the reason (apptp).
''' Yes sets STRES.RS to True, No sets it to False.
''' </summary>
Public Class confrestzdrp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AppNM and apptp must be set before Show. Load copies them into Label2 and Label3 only once,
    ''' so later changes are not displayed.
    ''' </summary>
    Public AppNM As String = ""
    Public apptp As String = ""
    Friend WithEvents Label1 As New Label With {.Location = New Point(12, 10), .Size = New Size(470, 36), .Font = New Font("Calibri", 16.0!), .Text = "Do you want to allow this app to make changes?"}
    Friend WithEvents Label2 As New Label With {.Location = New Point(14, 56), .Size = New Size(468, 28), .Font = New Font("Calibri", 14.0!)}
    Friend WithEvents Label3 As New Label With {.Location = New Point(14, 90), .Size = New Size(468, 50), .Font = New Font("Calibri", 11.0!)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(362, 150), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "Yes"}
    Friend WithEvents Button2 As New Button With {.Location = New Point(236, 150), .Size = New Size(120, 36), .FlatStyle = FlatStyle.Flat, .Text = "No"}

    Public Sub New()
        Me.Text = "CoreGUI"
        Me.ClientSize = New Size(494, 198)
        Me.BackColor = Color.FromArgb(25, 25, 25)
        Me.ForeColor = Color.White
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.TopMost = True
        ' Escape triggers Button2, which gives the same False answer as clicking No.
        Me.CancelButton = Button2
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Button2)
    End Sub

    Private Sub confrestzdrp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Text = AppNM
        Label3.Text = apptp
        ' RS is reset to False on load. Any way of closing other than Yes (No, Escape or the close
        ' box) therefore leaves the answer False.
        STRES.RS = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button1 is the only code here that sets RS to True; the caller reads it after the dialog
        ' closes.
        STRES.RS = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        STRES.RS = False
        Me.Close()
    End Sub
End Class
