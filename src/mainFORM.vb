' Lists the device's network adapters in a combo box and shows the selected adapter's details in
' text boxes. Loading the form or clicking refresh calls GetAdapters, which refills the list by
' name and selects the first entry. That selection raises SelectedValueChanged, whose handler
' enumerates the interfaces again and fills the fields from the one with a matching name. Two link
' handlers open web pages.
Imports OpenNETCF.Net.NetworkInformation
Public Class mainFORM
    Private Sub GetAdapters()
        Dim adapters() As NetworkInterface
        Dim Adapter As NetworkInterface
        adapters = NetworkInterface.GetAllNetworkInterfaces
        cbAdapter.Items.Clear()
        For Each Adapter In adapters
            cbAdapter.Items.Add(Adapter.Name)
        Next
        Try
            ' Selecting index 0 throws when the list is empty, so the catch blanks every field;
            ' otherwise the selection triggers the handler below to fill them.
            cbAdapter.SelectedIndex = 0
        Catch ex As Exception
            tbMAC.Text = ""
            tbIP.Text = ""
            tbMask.Text = ""
            tbDNS.Text = ""
            tbStatus.Text = ""
            tbSpeed.Text = ""
            tbWINS.Text = ""
            tbID.Text = ""
        End Try
    End Sub

    Private Sub cbAdapter_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAdapter.SelectedValueChanged
        Dim adapters() As NetworkInterface
        Dim Adapter As NetworkInterface
        Dim prop As IPInterfaceProperties
        adapters = NetworkInterface.GetAllNetworkInterfaces
        For Each Adapter In adapters
            ' Only names are stored in the combo box, so the adapter is found by name; if two
            ' adapters share a name, the last match's values remain.
            If Adapter.Name = cbAdapter.Text Then
                prop = Adapter.GetIPProperties()
                tbStatus.Text = Adapter.InterfaceOperationalStatus.ToString + " " + Adapter.NetworkInterfaceType.ToString
                tbMAC.Text = Adapter.GetPhysicalAddress.ToString
                tbIP.Text = Adapter.CurrentIpAddress.ToString
                tbMask.Text = Adapter.CurrentSubnetMask.ToString
                Try
                    ' Indexing the first entry throws when no DNS server is configured, which the
                    ' catch reports as disabled.
                    tbDNS.Text = prop.DnsAddresses(0).ToString
                Catch ex As Exception
                    tbDNS.Text = "Disabled for this interface"
                End Try
                Try
                    tbWINS.Text = prop.WinsServersAddresses(0).ToString
                Catch ex As Exception
                    tbWINS.Text = "Disabled for this interface"
                End Try
                ' Speed is a raw bit count, so 100000000 shows as "100000000 bit/s".
                tbSpeed.Text = Adapter.Speed.ToString + " bit/s"
                tbID.Text = Adapter.Id.ToString
            End If
        Next
    End Sub

    Private Sub AdapterRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdapterRefresh.Click
        GetAdapters()
    End Sub


    Private Sub mainFORM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbVersion.Text = My.Resources.version
        GetAdapters()
    End Sub

    Private Sub donate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles donate.Click
        ' Opens the donation page in the default browser.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations%40mail%2eexample&no_shipping=1&no_note=1&tax=0&currency_code=EUR&bn=PP%2dDonationsBF&charset=UTF%2d8", "")
    End Sub

    Private Sub linkHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkHome.Click
        System.Diagnostics.Process.Start("http://www.netinfo-home.example", "")
    End Sub
End Class
