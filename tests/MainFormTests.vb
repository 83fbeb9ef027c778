''' <summary>
''' Each test opens the real mainFORM as the program does: Show raises Load, which fills the list
''' through the OpenNETCF stand-in.
''' </summary>
Public Class MainFormTests
    Private Shared Function Open() As mainFORM
        Dim form As New mainFORM
        form.Show()
        Return form
    End Function

    Private Shared Function MachineAdapters() As String()
        Return System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().Select(Function(a) a.Name).ToArray()
    End Function

    Private Shared Function Listed(ByVal form As mainFORM) As String()
        Return form.cbAdapter.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub Start_ShowsTheVersionAndSelectsTheFirstAdapter()
        Using form = Open()
            Assert.Equal("1.0", form.lbVersion.Text)
            Assert.Equal(MachineAdapters(), Listed(form))
            Assert.Equal(0, form.cbAdapter.SelectedIndex)
            Assert.Equal(MachineAdapters()(0), form.tbID.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectingLoopback_FillsItsDetails()
        Using form = Open()
            ' Away from lo first, so that choosing it is a change of selection.
            form.cbAdapter.SelectedIndex = form.cbAdapter.Items.Count - 1
            form.cbAdapter.SelectedItem = "lo"
            Assert.Equal("127.0.0.1", form.tbIP.Text)
            Assert.Equal("255.0.0.0", form.tbMask.Text)
            Assert.Equal("Disabled for this interface", form.tbWINS.Text)
            Assert.Equal("lo", form.tbID.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Refresh_RebuildsTheListAndSelectsTheFirst()
        Using form = Open()
            form.cbAdapter.Items.Add("gone")
            form.cbAdapter.SelectedItem = "gone"
            form.AdapterRefresh.PerformClick()
            Assert.Equal(MachineAdapters(), Listed(form))
            Assert.Equal(0, form.cbAdapter.SelectedIndex)
        End Using
    End Sub
End Class
