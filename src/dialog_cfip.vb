' Copies one file into a destination folder on a background task while this dialog shows the paths
' and waits. Load starts Timer1 and begininit, which runs docopyfile on the thread pool;
' docopyfile asks the user through diag_cfyn via Invoke when needed, copies, and records the
' outcome in currentstate and errormessage. Timer1_Tick polls that state, reports errors, asks the
' calling explorer to refresh and closes the dialog.
Imports System.IO
Public Class dialog_cfip
    Public filename As String 'file of the designated destination
    Public sourcelocation As String 'the fullfilename of source
    Public destinationpath As String 'the path of the destination
    ''' <summary>
    ''' Location the calling explorer showed when the copy began; compared with its current location
    ''' at the end to decide on a refresh.
    ''' </summary>
    Public sendingloc As String
    Public esender As Object 'reference to the calling explorer form
    ''' <summary>
    ''' Handoff from docopyfile on the worker thread to Timer1_Tick on the UI thread; any value but
    ''' "NotFinished" ends the polling.
    ''' </summary>
    Dim currentstate As String = "NotFinished"
    ''' <summary>
    ''' Shown through errorHandler on an error state; docopyfile replaces it with an exception
    ''' message or its own text, so this default remains only if nothing replaced it.
    ''' </summary>
    Dim errormessage As String = "An error occurred but no information was received"
    Dim bread As Integer = 0


    Private Sub dialog_cfip_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label1.Text = "Copying " & filename
        Label2.Text = "Source: " & sourcelocation.ToString
        Label3.Text = "Destination: " & destinationpath

        ' On this path neither the copy nor Timer1 starts: the error is shown and the dialog closes.
        If CheckForFile(destinationpath) Then
            Dim errorBox = New successbox
            errorBox.Label1.Text = "Error"
            errorBox.Label2.Text = "The file already exists."
            errorBox.Show()
            Me.Close()
            Exit Sub
        End If

        Timer1.Start()

        begininit()


    End Sub
    ''' <summary>
    ''' Stopping Timer1 before closing keeps Timer1_Tick from reporting or refreshing for this
    ''' dialog.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Stop() 'stop the timer
        Me.Close() 'close dialog
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Label4.Text = 0 & " / " & bread & " bytes"
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If currentstate = "NotFinished" Then
            Exit Sub
        Else
            ' Stopped first so the completion steps below run only once.
            Timer1.Stop()

            Select Case currentstate
                Case "error"
                    log("[dialog-cfip] [t1t] Error state --> errorHandler")
                    errorHandler("dialog-cfip", errormessage)
                Case "Finished"
                    log("[dialog-cfip] [t1t] Finished!")
                ' Any other string is handled as an error too.
                Case Else
                    log("[dialog-cfip] [t1t] Unknown state --> errorHandler")
                    errorHandler("dialog-cfip", errormessage)
            End Select


            log("[dialog-cfip] [t1t] checking if the sender is still in the same place to instigate a refresh ")
            ' esender is typed Object, so currentlocation and superreload2 are resolved at run
            ' time; the refresh follows both success and error, only while the explorer still
            ' shows the starting folder.
            If esender.currentlocation = sendingloc Then
                log("[dialog-cfip] [t1t] it is, sending refresh.")
                esender.superreload2()
            End If
            log("[dialog-cfip] [t1t] finished.")
            Me.Close()
        End If
    End Sub

    Public Sub docopyfile()
        log("[dialog-cfip] [dcf] dcf starting now....")
        log("[dialog-cfip] [dcf] Arg sourcelocation: " & sourcelocation)
        log("[dialog-cfip] [dcf] Arg destinationpath: " & destinationpath)
        log("[dialog-cfip] [dcf] Arg filename: " & filename)


        'Check for weirdness like the source and destination being the same
        If sourcelocation = destinationpath & filename Then
            log("[dialog-cfip] [dcf] Error, the source IS the destination, notifying user.")
            ' Built on the UI thread because this method runs on a thread-pool task.
            Dim dialog_yn As diag_cfyn = Me.Invoke(Function() New diag_cfyn)
            dialog_yn.questiontext = "File Copy cannot continue because the source and destination are the same place."
            dialog_yn.Button1.Text = "OK" 'text and function remapping
            dialog_yn.Button2.Hide()
            ' Invoke waits, so the worker stays blocked until the user closes the modal box;
            ' "Finished" then lets Timer1 close this dialog without an error report.
            Me.Invoke(Sub() dialog_yn.ShowDialog(Me))
            currentstate = "Finished"
            log("[dialog-cfip] [dcf] set cs state to finished.")
            Exit Sub
        End If

        log("[dialog-cfip] [dcf] Checking the source is accessible")
        If CheckForFile(sourcelocation) Then

            'check the destination for a file of the same name which would cause a conflict.
            If CheckForFile(destinationpath & filename) Then

                log("[dialog-cfip] [dcf] the destination already has a file with the same name. what do you want to do?")
                Dim dialog_y As diag_cfyn = Me.Invoke(Function() New diag_cfyn)
                dialog_y.questiontext = "A file already exists in the place you're trying to copy to. Do you want to overwrite it?"
                log("[dialog-cfip] [dcf] requesting...")
                Me.Invoke(Sub() dialog_y.ShowDialog(Me))
                log("[dialog-cfip] [dcf] request completed.")
                ' response stays False unless Button1 was clicked, so closing the box any other
                ' way leaves the existing file untouched.
                If dialog_y.response = True Then

                    Try
                        log("[dialog-cfip] [dcf] copying...")
                        My.Computer.FileSystem.CopyFile(sourcelocation, destinationpath & filename, True)
                        currentstate = "Finished"
                        log("[dialog-cfip] [dcf] finished!")

                    Catch ex As Exception
                        log("[dialog-cfip] [dcf] cancelled by user, or, an error occurred.")
                        currentstate = "error"
                        errormessage = ex.Message
                    End Try
                Else
                    log("[dialog-cfip] [dcf] cancelled by user. nothing to do.")
                    currentstate = "Finished"
                End If


            Else

                log("[dialog-cfip] [dcf] we're good to go, starting...")
                Try
                    log("[dialog-cfip] [dcf] copying")
                    ' Overwrite is False here, so a file that appeared after the check makes
                    ' CopyFile throw and ends in the error state.
                    My.Computer.FileSystem.CopyFile(sourcelocation, destinationpath & filename, False)
                    currentstate = "Finished"
                    log("[dialog-cfip] [dcf] finished!")
                Catch ex As Exception
                    currentstate = "error"
                    errormessage = ex.Message
                    log("[dialog-cfip] [dcf] error: " & ex.Message)
                    log("[dialog-cfip] [dcf] this will likely be passed to icengine's errorhandler.")
                End Try
            End If

        Else
            log("[dialog-cfip] [dcf] error, the file can't be accessed for some reason.")
            currentstate = "error"
            errormessage = "The file doesn't exist or cannot be accessed."
        End If
    End Sub

    Private Async Sub begininit()

        'Asynchronously start the process
        'I'm not sure why it's like this but seems to work so I'll leave it..

        Dim tasks As New List(Of Task)()

        ' Task.Run moves docopyfile off the UI thread; the Await hands control back so the timers
        ' keep ticking.
        tasks.Add(Task.Run(AddressOf docopyfile))

        ' Adding Maximum minus Value fills the bar at once, e.g. Value 0 and Maximum 100 add 100;
        ' no partial progress is shown.
        Me.ProgressBar1.Increment(Me.ProgressBar1.Maximum - Me.ProgressBar1.Value)

        Await Task.WhenAll(tasks)




    End Sub
End Class
