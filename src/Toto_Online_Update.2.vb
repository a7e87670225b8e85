Imports System.Net.NetworkInformation

Partial Class Toto_Online_Update

    Private Function GetInternetConnectionType() As String
        ' Returns the type name of the first interface, in the order GetAllNetworkInterfaces
        ' gives, that is up and not loopback, for example "Ethernet" or "Wireless80211". If there
        ' is none, it returns "keine".
        For Each Schnittstelle As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If Schnittstelle.OperationalStatus = OperationalStatus.Up AndAlso Schnittstelle.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then
                Return Schnittstelle.NetworkInterfaceType.ToString
            End If
        Next
        Return "keine"
    End Function

End Class
