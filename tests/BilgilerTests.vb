''' <summary>
''' Checks that Bilgiler gives the first up network adapter's address as colon-joined two-digit hex
''' pairs, or Nothing when that address has no bytes, and gives the DNS host name as PC_ADI.
''' </summary>
Public Class BilgilerTests

    <Fact>
    Public Sub MacAddressIsTheFirstUpAdapterInColonSeparatedPairs()
        Dim adapter = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().
            First(Function(n) n.OperationalStatus = Net.NetworkInformation.OperationalStatus.Up)
        Dim bytes = adapter.GetPhysicalAddress().GetAddressBytes()
        Dim expected As String = If(bytes.Length = 0, Nothing, String.Join(":", bytes.Select(Function(b) b.ToString("X2"))))

        Dim bilgi As New Bilgiler

        Assert.Equal(expected, bilgi.MACID)
        Assert.Equal(Net.Dns.GetHostName(), bilgi.PC_ADI)
    End Sub

End Class
