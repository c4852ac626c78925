' Stand-in for TfonCommon.Tfon.Convert: values as text that SQL reads back the same in any culture.
Namespace TfonCommon.Tfon
    Public Class Convert
        Public Function DateToSting(value As Date) As String
            Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function DecimalToSting(value As Decimal) As String
            Return value.ToString("0.00##########", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
