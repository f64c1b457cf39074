' Lists properties of the video adapters reported by WMI's Win32_VideoController class. On load
' the form adds a button to Form1's ToolStrip2 that shows it or toggles it between minimized and
' normal, and the closing handler removes that same button. getGPUstat, run by Button1, reads a
' fixed list of 38 property names from up to four adapters and adds one grid row per property to
' cgapps. Button2 shows the property named in TextBox1 for each adapter in a message box, and
' failures go to OngoingThing.Log.
Imports System.Management

Public Class testcent
    ''' <summary>
    ''' The one button instance that InitDockTab adds and the closing handler removes, so the
    ''' removal finds the item that was added.
    ''' </summary>
    Private alas As New ToolStripButton
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        getGPUstat(TextBox1.Text)

    End Sub
    ''' <summary>
    ''' Show and BringToFront run first, so a hidden form appears; then a minimized form is
    ''' restored, while a normal or maximized one is minimized.
    ''' </summary>
    Public Sub alas_click()
        BringToFront()
        Show()
        If WindowState = FormWindowState.Minimized Then
            WindowState = FormWindowState.Normal
        Else
            WindowState = FormWindowState.Minimized
        End If

    End Sub
    Private Sub fmgrv2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Failures here are swallowed, so the form still closes.
            Form1.ToolStrip2.Items.Remove(alas)
        Catch ex As Exception

        End Try
    End Sub
    Public Sub InitDockTab()
        Try
            ' Text and Tag copy the form caption at the time of the call, so a later caption
            ' change does not reach the button.
            With alas
                .Text = Text
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = Text
                .Image = My.Resources.netcard
                .ImageScaling = ToolStripItemImageScaling.None
            End With
            ' Each call attaches another Click handler to the same button and adds it to the strip
            ' again.
            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip2.Items.Add(alas)

        Catch ex As Exception

        End Try
    End Sub
    Function getGPUstat(request As String)
        Dim propertyNames As String() = {"AcceleratorCapabilities",
"Availability",
"CapabilityDescriptions",
"Caption",
"ConfigManagerErrorCode",
"ConfigManagerUserConfig",
"CreationClassName",
"CurrentBitsPerPixel",
"CurrentHorizontalResolution",
"CurrentNumberOfColors",
"CurrentNumberOfColumns",
"CurrentNumberOfRows",
"CurrentRefreshRate",
"CurrentScanMode",
"CurrentVerticalResolution",
"Description",
"DeviceID",
"ErrorCleared",
"ErrorDescription",
"InstallDate",
"LastErrorCode",
"MaxMemorySupported",
"MaxNumberControlled",
"MaxRefreshRate",
"MinRefreshRate",
"Name",
"NumberOfVideoPages",
"PNPDeviceID",
"PowerManagementCapabilities",
"PowerManagementSupported",
"ProtocolSupported",
"Status",
"StatusInfo",
"SystemCreationClassName",
"SystemName",
"TimeOfLastReset",
"VideoMemoryType",
"VideoProcessor"}

        ' One slot per adapter for the current property; from a fifth adapter on, adapterCount
        ' stays at 4 and no value is stored.
        Dim line(3) As String

        Dim query As ManagementObjectSearcher
        Dim value As String = Nothing

        Try

            query = New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")

            ' query.Get runs again for every property name, so the adapters are enumerated 38
            ' times.
            For i As Integer = 0 To propertyNames.Length - 1
                Dim adapterCount = 0
                For Each adapter As ManagementBaseObject In query.Get
                    Try
                        If adapterCount = 0 Then
                            ' A missing or null property throws here, and the catch puts the
                            ' message into this adapter's slot, so every adapter still fills its
                            ' column.
                            line(0) = adapter(propertyNames(i)).ToString
                            adapterCount += 1
                        ElseIf adapterCount = 1 Then
                            line(1) = adapter(propertyNames(i)).ToString
                            adapterCount += 1
                        ElseIf adapterCount = 2 Then
                            line(2) = adapter(propertyNames(i)).ToString
                            adapterCount += 1
                        ElseIf adapterCount = 3 Then
                            line(3) = adapter(propertyNames(i)).ToString
                            adapterCount += 1
                        End If

                    Catch ex As Exception
                        If adapterCount = 0 Then
                            line(0) = ex.Message
                            adapterCount += 1
                        ElseIf adapterCount = 1 Then
                            line(1) = ex.Message
                            adapterCount += 1
                        ElseIf adapterCount = 2 Then
                            line(2) = ex.Message
                            adapterCount += 1
                        ElseIf adapterCount = 3 Then
                            line(3) = ex.Message
                            adapterCount += 1
                        End If
                        OngoingThing.Log("[" & Text & "] [ERROR] During " & propertyNames(i) & " == " & ex.Message)
                    End Try
                Next
                If adapterCount = 0 Then
                    ' Inserting at index 0 puts each new row on top, so the grid ends with
                    ' VideoProcessor first. With two adapters, adapterCount is 2 and the row is
                    ' name, line(0), line(1).
                    cgapps.Rows.Insert(0, propertyNames(i), line(0), "")
                ElseIf adapterCount = 1 Then
                    cgapps.Rows.Insert(0, propertyNames(i), line(0), line(1))
                ElseIf adapterCount = 2 Then
                    cgapps.Rows.Insert(0, propertyNames(i), line(0), line(1), line(2))
                ElseIf adapterCount >= 3 Then
                    cgapps.Rows.Insert(0, propertyNames(i), line(0), line(1), line(2), line(3))
                End If
                adapterCount = 0
            Next


        Catch ex As Exception
            ' An error that escapes the loop ends the listing, and rows already inserted stay.
            OngoingThing.Log("[" & Text & "] [ERROR] " & ex.Message)
        End Try
    End Function

    Private Sub testcent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitDockTab()
        ' OngoingThing, which receives this form's log calls, is shown on every load.
        OngoingThing.Show()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim query As ManagementObjectSearcher
        Dim value As String = Nothing

        Try

            query = New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
            For Each adapter As ManagementBaseObject In query.Get

                Try

                    ' The text of TextBox1 is used as the property name. A bad name or null value
                    ' is logged, and the loop goes on to the next adapter.
                    value = adapter(TextBox1.Text).ToString

                    MsgBox(value)
                Catch ex As Exception
                    OngoingThing.Log("[" & Text & "] [ERROR] During " & TextBox1.Text & " == " & ex.Message)
                End Try
            Next


        Catch ex As Exception
            OngoingThing.Log("[" & Text & "] [ERROR] During " & TextBox1.Text & " == " & ex.Message)
        End Try
    End Sub
End Class
