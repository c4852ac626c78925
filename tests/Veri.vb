''' <summary>Reads and empties the program's tables for the tests, through the same connection string.</summary>
Public Module Veri

    Public Function Sorgu(sql As String, ParamArray degerler() As Object) As DataTable
        Using con As New SqlConnection(TfonCommon.Islemler.Command.Connection.ConnectionString)
            Dim cmd As New SqlCommand(sql.Replace("{db}", TfonCommon.Islemler.SirketName), con)
            For i = 0 To degerler.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, degerler(i))
            Next
            Dim dt As New DataTable
            Call New SqlDataAdapter(cmd).Fill(dt)
            Return dt
        End Using
    End Function

    Public Sub Temizle()
        For Each tablo In {"TINVOICE", "TINVOICEDETAIL", "TBAGLANTI"}
            Sorgu("DELETE FROM {db}.." & tablo)
        Next
    End Sub

    Public Function Fatura(headerId As String, tarih As Date, ParamArray satirlar() As INVOICEDETAIL) As INVOICE
        For Each s In satirlar
            s.HeaderId = headerId
        Next
        Return New INVOICE With {.HeaderId = headerId, .DocumentNo = "D-" & headerId, .CreatedDate = tarih, .FiStatus = 1,
                                 .DetailRowCount = satirlar.Length, .Details = satirlar.ToList()}
    End Function

End Module
