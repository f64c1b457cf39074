''' <summary>
''' Start-up checklist: Form1.Startup ticks one box per step and shows the POST code of the step it is on.
''' </summary>
Public Class InitSetup
    Inherits System.Windows.Forms.Form

    Friend CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12 As CheckBox
    Friend POSTCODE As New Label With {.Location = New Point(12, 12), .Size = New Size(96, 40), .Font = New Font("Calibri", 20.0!), .ForeColor = Color.Goldenrod, .BackColor = Color.Black, .TextAlign = ContentAlignment.MiddleCenter}

    Public Sub New()
        Me.Text = "CoreGUI is starting"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.ClientSize = New Size(320, 370)
        ' Placed in code so Location is right before the form is shown (reinit opens at it).
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point((Screen.PrimaryScreen.Bounds.Width - Me.Width) \ 2, (Screen.PrimaryScreen.Bounds.Height - Me.Height) \ 2)
        Me.TopMost = True
        Me.Controls.Add(POSTCODE)
        Dim steps() As String = {"Startup Monitor", "Debugger check", "AUP modules", "Environment variables", "CoreGUI starting up", "Bootstrap and registry (reinit)",
                                 "Docking the bar", "Virtual machine check", "ResChecker service", "F1 programs directory", "Automatic Update Checker", "Init finished"}
        Dim boxes(11) As CheckBox
        For i = 0 To 11
            boxes(i) = New CheckBox With {.Text = steps(i), .Location = New Point(12, 60 + i * 25), .AutoSize = True, .AutoCheck = False, .ThreeState = True}
            Me.Controls.Add(boxes(i))
        Next
        CheckBox1 = boxes(0) : CheckBox2 = boxes(1) : CheckBox3 = boxes(2) : CheckBox4 = boxes(3) : CheckBox5 = boxes(4) : CheckBox6 = boxes(5)
        CheckBox7 = boxes(6) : CheckBox8 = boxes(7) : CheckBox9 = boxes(8) : CheckBox10 = boxes(9) : CheckBox11 = boxes(10) : CheckBox12 = boxes(11)
    End Sub

    ''' <summary>Shows the POST code of the current start-up step ("PI", "FS", "VM").</summary>
    Public Sub postCodeSet(ByVal code As String)
        POSTCODE.Text = code
        POSTCODE.Refresh()
    End Sub
End Class
