Imports System.Net.NetworkInformation
Imports System.Net.Sockets
''' <summary>
''' IP Configuration: for each network adapter, its addresses, subnet masks, gateways and DNS
''' servers.
''' </summary>
Public Class ipconf
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .BackColor = Color.Black, .ForeColor = Color.White, .Font = New Font("Consolas", 10.0!)}

    Public Sub New()
        Me.Text = "IP Configuration"
        Me.ClientSize = New Size(620, 440)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.Add(TextBox1)
    End Sub

    Private Sub ipconf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The whole report is built in memory and assigned to the box once at the end.
        Dim sb As New System.Text.StringBuilder
        sb.AppendLine("Host Name . . . . . . . . : " & IPGlobalProperties.GetIPGlobalProperties().HostName)
        For Each adapter As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            sb.AppendLine()
            sb.AppendLine(adapter.Name & " (" & adapter.Description & "):")
            sb.AppendLine("   Status . . . . . . . . : " & adapter.OperationalStatus.ToString)
            sb.AppendLine("   Physical Address . . . : " & adapter.GetPhysicalAddress.ToString)
            ' Each adapter has its own try block. If reading its IP properties throws, the lines
            ' already added stay, an "unavailable" line follows, and the loop moves on to the next
            ' adapter.
            Try
                Dim props = adapter.GetIPProperties()
                sb.AppendLine("   DNS Suffix . . . . . . : " & props.DnsSuffix)
                For Each addr In props.UnicastAddresses
                    ' Only InterNetwork addresses are labelled IPv4; every other address family is
                    ' printed under the IPv6 label.
                    If addr.Address.AddressFamily = AddressFamily.InterNetwork Then
                        sb.AppendLine("   IPv4 Address . . . . . : " & addr.Address.ToString)
                        ' A failure reading one address's mask is ignored. The mask line is left
                        ' out and the rest of that adapter still prints.
                        Try
                            sb.AppendLine("   Subnet Mask  . . . . . : " & addr.IPv4Mask.ToString)
                        Catch ex As Exception
                        End Try
                    Else
                        sb.AppendLine("   IPv6 Address . . . . . : " & addr.Address.ToString)
                    End If
                Next
                For Each gw In props.GatewayAddresses
                    sb.AppendLine("   Default Gateway  . . . : " & gw.Address.ToString)
                Next
                For Each dns In props.DnsAddresses
                    sb.AppendLine("   DNS Server . . . . . . : " & dns.ToString)
                Next
            Catch ex As Exception
                sb.AppendLine("   (IP configuration unavailable: " & ex.Message & ")")
            End Try
        Next
        TextBox1.Text = sb.ToString
        ' Puts the caret at the start so the report opens scrolled to the top.
        TextBox1.SelectionStart = 0
    End Sub
End Class
