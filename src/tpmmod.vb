''' <summary>
''' Gathers TPM details by running tpmtool through cmd, redirecting its output into a fixed file and
''' reading that file back. Both functions first delete any earlier output so stale text is not
''' read, then block until the command exits. updateTPMInfoSilent parses the text into the public
''' fields and returns True on success, while getTPMinfo returns the raw text; either returns False
''' when the file is missing or unreadable.
''' </summary>
Module tpmmod
    Public TPMVulnerable As Boolean = False
    Public TPMPresent As Boolean = False
    Public TPMVersion As String = "Not detected"
    Public TPMManufacturer As String = "Not detected"
    Function updateTPMInfoSilent()
        If CheckForFile("C:\cgui\tpm.inf") Then
            Try
                DeleteFile("c:\cgui\tpm.inf")
            Catch ex As Exception
                log("[tpmmod] Unable to delete old tpm info file. Latest information might be wrong. " & ex.Message)
            End Try
        End If
        Dim tpmProcess As New Process
        Dim startInfo As New ProcessStartInfo
        With startInfo
            .FileName = "cmd"
            .Arguments = "/c tpmtool GETDEVICEINFORMATION > c:\cgui\tpm.inf"
            .CreateNoWindow = True
        End With
        tpmProcess.StartInfo = startInfo
        tpmProcess.Start()
        ' Waiting for exit lets the redirected output finish being written before the file is
        ' checked.
        tpmProcess.WaitForExit()
        tpmProcess.Dispose()
        If CheckForFile("C:\cgui\tpm.inf") Then
            Try
                Dim tpminfo As String = My.Computer.FileSystem.ReadAllText("C:\cgui\tpm.inf")
                ' Matching uses exact substrings of the tool output, and fields only move from
                ' their defaults to detected values, so a later call never sets TPMPresent or
                ' TPMVulnerable back to False.
                If tpminfo.Contains("TPM Present: True") Then TPMPresent = True
                If tpminfo.Contains("-TPM Version: 2.0") Then TPMVersion = "2.0"
                ' If both version strings appear, this check runs last and wins.
                If tpminfo.Contains("-TPM Version: 1.2") Then TPMVersion = "1.2"
                If tpminfo.Contains("-TPM Has Vulnerable Firmware: True") Then TPMVulnerable = True
                Return True
            Catch ex As Exception
                log("[tpmmod] Unable to read TPM information: " & ex.Message)
                Return False
            End Try
        Else
            log("[tpmmod] Unable to read TPM information: The process did not start or the file was deleted before it could be accessed.")
            Return False
        End If
    End Function
    Function getTPMinfo()
        If CheckForFile("C:\cgui\tpm.inf") Then
            Try
                DeleteFile("c:\cgui\tpm.inf")
            Catch ex As Exception
                log("[tpmmod] Unable to delete old tpm info file. Latest information might be wrong. " & ex.Message)
            End Try
        End If
        Dim tpmProcess As New Process
        Dim startInfo As New ProcessStartInfo
        With startInfo
            .FileName = "cmd"
            .Arguments = "/c tpmtool GETDEVICEINFORMATION > c:\cgui\tpm.inf"
            .CreateNoWindow = True
        End With
        tpmProcess.StartInfo = startInfo
        tpmProcess.Start()
        tpmProcess.WaitForExit()
        tpmProcess.Dispose()
        If CheckForFile("C:\cgui\tpm.inf") Then
            Try
                ' The return type is an implied Object, so callers get either the report String or
                ' Boolean False and must check which.
                Return My.Computer.FileSystem.ReadAllText("C:\cgui\tpm.inf")
            Catch ex As Exception
                log("[tpmmod] Unable to read TPM information: " & ex.Message)
                Return False
            End Try
        Else
            log("[tpmmod] Unable to read TPM information: The process did not start or the file was deleted before it could be accessed.")
            Return False
        End If
    End Function
End Module
