Imports System.Net.NetworkInformation
''' <summary>
''' Network Adapters: lists this machine's network adapters with their type, status, speed and
''' MAC address.
''' </summary>
Public Class NetAdapters
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListView1 As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .BackColor = Color.FromArgb(25, 25, 25), .ForeColor = Color.White}

    Public Sub New()
        Me.Text = "Network Adapters"
        Me.ClientSize = New Size(760, 300)
        Me.StartPosition = FormStartPosition.CenterScreen
        ListView1.Columns.Add("Name", 150)
        ListView1.Columns.Add("Description", 240)
        ListView1.Columns.Add("Type", 100)
        ListView1.Columns.Add("Status", 70)
        ListView1.Columns.Add("Speed (Mbps)", 90)
        ListView1.Columns.Add("MAC Address", 110)
        Me.Controls.Add(ListView1)
    End Sub

    ''' <summary>
    ''' The list is cleared first, so loading the form again does not add the adapters twice.
    ''' </summary>
    Private Sub NetAdapters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListView1.Items.Clear()
        For Each adapter As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            Dim row As New ListViewItem(adapter.Name)
            row.SubItems.Add(adapter.Description)
            row.SubItems.Add(adapter.NetworkInterfaceType.ToString)
            row.SubItems.Add(adapter.OperationalStatus.ToString)
            Try
                ' Speed is in bits per second, so 100000000 shows as "100" and 1000000000 as
                ' "1,000" under the culture's grouping; if reading it throws, an empty cell keeps
                ' the later columns aligned.
                row.SubItems.Add((adapter.Speed / 1000000).ToString("N0"))
            Catch ex As Exception
                row.SubItems.Add("")
            End Try
            ' The address prints as hex digits with no separators, and is empty for adapters that
            ' have none.
            row.SubItems.Add(adapter.GetPhysicalAddress.ToString)
            ListView1.Items.Add(row)
        Next
    End Sub
End Class
