''' <summary>
''' Dialog that reports a conflicting Shell process and applies the action the user picks. Callers
''' set detectedProc and defaultOption before the form loads, because Load reads them once to build
''' the title and explanation and to preselect and mark the recommended radio button; defaultOption
''' is matched case-insensitively and unknown values fall back to ignore. Button1 disables itself,
''' then kills every process whose name matches detectedProc ignoring case (logging failures via
''' ICEngine.errorHandler, then calling Close), moves Form1 to 0,0 with UseUpperBar set, or makes
''' Form1 TopMost; otherwise nothing, then closes.
''' </summary>
Public Class shelldet
    Friend defaultOption As String = "ignore"
    Friend detectedProc As String = ""

    Private Sub shelldet_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = Me.Text & ": // " & detectedProc & " // Recommended action: " & defaultOption
        Dim recommendation = "ignore the process and continue starting CoreGUI."
        Select Case defaultOption.ToLower
            Case "ignore"
                recommendation = "ignore the process and continue starting CoreGUI."
                RadioButton3.Checked = True
                RadioButton3.Text = RadioButton3.Text & " (Recommended)"
            Case "relocate"
                recommendation = "relocate CoreGUI to the top of the screen instead of the bottom, retaining access to both Shells."
                RadioButton2.Checked = True
                RadioButton2.Text = RadioButton2.Text & " (Recommended)"
            Case "kill"
                recommendation = "to kill the other Shell so CoreGUI will take it's place."
                RadioButton1.Checked = True
                RadioButton1.Text = RadioButton1.Text & " (Recommended)"
            Case Else
                recommendation = "ignore the process and continue starting CoreGUI."
                RadioButton3.Checked = True
                RadioButton3.Text = RadioButton3.Text & " (Recommended)"
        End Select
        TextBox1.Text = "The following conflicting Shell has been detected: " & detectedProc & "." & Environment.NewLine & Environment.NewLine & "The recommended action for you to take is to " & recommendation & Environment.NewLine & Environment.NewLine & "If you're unsure, you should select to Ignore, but know that this may cause CoreGUI to be inaccessible."
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Enabled = False
        If RadioButton1.Checked = True Then
            For Each proc In Process.GetProcesses
                If (proc.ProcessName.ToString.ToLower = detectedProc.ToLower) Then
                    Try
                        proc.Kill()
                    Catch ex As Exception
                        ICEngine.errorHandler("shelldet", "Unable to close the requested Shell: " & ex.Message)
                        Try
                            proc.Close()
                        Catch ex2 As Exception
                            ICEngine.errorHandler("shelldet", "Unable to close the requested Shell.")
                        End Try
                    End Try
                End If
            Next
        ElseIf RadioButton2.Checked = True Then
            Form1.Location = New Point(0, 0)
            Form1.UseUpperBar = True
        ElseIf RadioButton4.Checked = True Then
            Form1.TopMost = True
        Else

        End If
        Close()
    End Sub
End Class
