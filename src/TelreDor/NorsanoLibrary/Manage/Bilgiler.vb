' Gathers the machine's host name, an IP address and a colon-formatted MAC address, each computed
' once per instance by property initializers that call shared helpers.
Imports System.Net.NetworkInformation
Imports System.Net

Namespace NorsanoLibrary.Manage
Public Class Bilgiler


    Property PC_ADI As String = PcAdi()
    Property IPADRES As String = GetIP()
    Property MACID As String = macIdInfo()

    Private Shared Function macIdInfo() As String

        Dim Adaptors = NetworkInterface.GetAllNetworkInterfaces()
        Dim currentAdaptor As NetworkInterface
        Dim macname As String = String.Empty
        For Each currentAdaptor In Adaptors
            Dim adaptorStatus = currentAdaptor.OperationalStatus
            ' Only the first adapter that is Up is used; if none is up, the result is Nothing.
            If currentAdaptor.OperationalStatus = OperationalStatus.Up Then
                macname = currentAdaptor.GetPhysicalAddress.ToString
                Exit For
            End If
        Next
        Dim macId As String = Nothing
        ' Joins hex digit pairs with colons, e.g. "001A2B3C4D5E" gives ":00:1A:2B:3C:4D:5E", then
        ' the leading colon is dropped.
        For i As Integer = 0 To macname.Length - 1 Step 2
            macId = macId + ":" + macname.Substring(i, 2)
        Next
        If macId IsNot Nothing Then
            macId = macId.Remove(0, 1)
        End If
        Return macId
    End Function
    Private Shared Function PcAdi() As String
        Dim hostName As String
        hostName = System.Net.Dns.GetHostName()
        Return hostName
    End Function
    Shared Function GetIP() As String
        Try
            Dim hostName As String = System.Net.Dns.GetHostName()

            Dim ipAddress As String = ""
            Dim hostIPs As IPAddress() = System.Net.Dns.GetHostAddresses(hostName)

            Console.WriteLine("Host Name: " + hostName)
            Console.WriteLine("IP Addresses:")
            ' Each pass overwrites the value, so the last listed address is returned, or an empty
            ' string if there is none.
            For Each ip As IPAddress In hostIPs
                ipAddress = ip.ToString()
            Next

            Return ipAddress
        Catch ex As Exception
            Throw ex
        End Try

    End Function
End Class
End Namespace
