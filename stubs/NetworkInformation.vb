' Stand-in for OpenNETCF.Net.NetworkInformation, which is built on Windows CE's network API and
' can't be had here: only the members that mainFORM calls, each handing on to the framework's
' System.Net.NetworkInformation, which does the real work.
Namespace OpenNETCF.Net.NetworkInformation
    Public Class NetworkInterface
        Private ReadOnly adapter As System.Net.NetworkInformation.NetworkInterface

        Private Sub New(ByVal adapter As System.Net.NetworkInformation.NetworkInterface)
            Me.adapter = adapter
        End Sub

        ''' <summary>The adapter's first IPv4 unicast address, or Nothing where it has none.</summary>
        Private Function FirstIPv4() As System.Net.NetworkInformation.UnicastIPAddressInformation
            For Each address As System.Net.NetworkInformation.UnicastIPAddressInformation In adapter.GetIPProperties().UnicastAddresses
                If address.Address.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then Return address
            Next
            Return Nothing
        End Function

        Public Shared Function GetAllNetworkInterfaces() As NetworkInterface()
            Return Array.ConvertAll(System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces(), Function(a) New NetworkInterface(a))
        End Function

        Public ReadOnly Property Name() As String
            Get
                Return adapter.Name
            End Get
        End Property

        Public ReadOnly Property Id() As String
            Get
                Return adapter.Id
            End Get
        End Property

        Public ReadOnly Property Speed() As Long
            Get
                Return adapter.Speed
            End Get
        End Property

        Public ReadOnly Property InterfaceOperationalStatus() As System.Net.NetworkInformation.OperationalStatus
            Get
                Return adapter.OperationalStatus
            End Get
        End Property

        Public ReadOnly Property NetworkInterfaceType() As System.Net.NetworkInformation.NetworkInterfaceType
            Get
                Return adapter.NetworkInterfaceType
            End Get
        End Property

        ''' <summary>The first IPv4 unicast address, or 0.0.0.0 where the adapter has none.</summary>
        Public ReadOnly Property CurrentIpAddress() As System.Net.IPAddress
            Get
                Dim ipv4 = FirstIPv4()
                If ipv4 Is Nothing Then Return System.Net.IPAddress.Any
                Return ipv4.Address
            End Get
        End Property

        ''' <summary>The mask of that address, or 0.0.0.0 where the adapter has none.</summary>
        Public ReadOnly Property CurrentSubnetMask() As System.Net.IPAddress
            Get
                Dim ipv4 = FirstIPv4()
                If ipv4 Is Nothing Then Return System.Net.IPAddress.Any
                Return ipv4.IPv4Mask
            End Get
        End Property

        Public Function GetPhysicalAddress() As System.Net.NetworkInformation.PhysicalAddress
            Return adapter.GetPhysicalAddress()
        End Function

        Public Function GetIPProperties() As IPInterfaceProperties
            Return New IPInterfaceProperties(adapter.GetIPProperties())
        End Function
    End Class

    Public Class IPInterfaceProperties
        Private ReadOnly properties As System.Net.NetworkInformation.IPInterfaceProperties

        Friend Sub New(ByVal properties As System.Net.NetworkInformation.IPInterfaceProperties)
            Me.properties = properties
        End Sub

        Public ReadOnly Property DnsAddresses() As System.Net.NetworkInformation.IPAddressCollection
            Get
                Return properties.DnsAddresses
            End Get
        End Property

        Public ReadOnly Property WinsServersAddresses() As System.Net.NetworkInformation.IPAddressCollection
            Get
                Return properties.WinsServersAddresses
            End Get
        End Property
    End Class
End Namespace
