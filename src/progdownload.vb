' Starts a file download in the background and exposes its progress and outcome through
' module-level flags that callers poll. AsyncDownloadFile resets the flags, attaches two handlers
' and returns without waiting; DownloadProgress stores the latest percentage and DownloadComplete
' records any error before setting downloadfinished, so the failure fields are meaningful once
' downloadfinished is True.
Imports System.ComponentModel
Imports System.Net

Module progdownload
    Public downloadfinished As Boolean = False
    Public downloadStatus As String = ""
    Public downloadFailure As Boolean = False
    Public downloadFailureReason As String = ""
    Sub AsyncDownloadFile(url As String, FILE_NAME As String)
        downloadfinished = False
        downloadFailure = False
        downloadFailureReason = ""
        downloadStatus = 0
        Try
            Using webClient As New WebClient()
                AddHandler webClient.DownloadProgressChanged, AddressOf progdownload.DownloadProgress
                AddHandler webClient.DownloadFileCompleted, AddressOf progdownload.DownloadComplete

                webClient.DownloadFileAsync(New Uri(url), FILE_NAME)
                log("progdownload --> Download started.")
            End Using
        Catch ex As Exception
            ' A setup error, such as a url that New Uri rejects, ends the attempt at once and
            ' marks it both failed and finished so pollers stop waiting.
            log("progdownload --> Download failed: " & ex.Message)
            downloadFailure = True
            downloadfinished = True
            downloadFailureReason = ex.Message
        End Try
    End Sub
    Private Sub DownloadProgress(sender As Object, e As DownloadProgressChangedEventArgs)
        log("progdownload --> Download in progress: " & e.ProgressPercentage & "% completed.")
        downloadStatus = e.ProgressPercentage
    End Sub
    Private Sub DownloadComplete(sender As Object, e As ComponentModel.AsyncCompletedEventArgs)
        Console.WriteLine("Download complete.")
        If e.Error IsNot Nothing Then
            log("progdownload --> Download failed: " & e.Error.Message)
            downloadFailure = True
            downloadFailureReason = e.Error.Message
        End If
        downloadfinished = True
    End Sub
End Module
