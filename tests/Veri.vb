''' <summary>
''' Reads and empties the program's tables for the tests, through the same connection string; writes
''' the ini and opens the start's form.
''' </summary>
Public Module Veri

    Public ReadOnly IniYolu As String = Path.Combine(Application.StartupPath, "BorusanGiris.ini")

    Public Function Sorgu(sql As String, ParamArray degerler() As Object) As DataTable
        Using con As New SqlConnection(TfonCommon.Islemler.Command.Connection.ConnectionString)
            Dim cmd As New SqlCommand(sql.Replace("{db}", TfonCommon.Islemler.SirketName), con)
            For i = 0 To degerler.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, degerler(i))
            Next
            Dim dt As New DataTable
            ' The adapter opens and closes the connection itself, and Using disposes it.
            Call New SqlDataAdapter(cmd).Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>Empties the program's tables and the ERP rows that transfers write; the seed cards stay.</summary>
    Public Sub Temizle()
        For Each tablo In {"TINVOICE", "TINVOICEDETAIL", "TBAGLANTI", "STKKART", "STKMUHBAGLANTI", "HIZMET", "IRSFIS", "IRSHAR", "IRSFISTOPLAM", "ACIKLAMALAR", "KIMLIKLER"}
            Sorgu("DELETE FROM {db}.." & tablo)
        Next
        ' Only the two seed cards and their addresses are kept; cards that transfers create are
        ' removed.
        Sorgu("DELETE FROM {db}..CARKART WHERE CARKOD NOT IN (@p0, @p1)", "120 0001", "120 0002")
        Sorgu("DELETE FROM {db}..ADRESLER WHERE ADRKOD1 NOT IN (@p0, @p1)", "120 0001", "120 0002")
    End Sub

    Public Function LogDosyasi() As String
        ' There is one log file per day, named by the yyyy_MM_dd date.
        Return Path.Combine(Application.StartupPath, "BorusanServicesLog", Now.ToString("yyyy_MM_dd") & ".tfon")
    End Function

    Public Sub IniYaz(Optional sifre As String = "Servis.3301", Optional aralik As String = "0")
        ' The whole file is overwritten with a single [GirisBilgileri] section each time.
        File.WriteAllLines(IniYolu, {"[GirisBilgileri]", "Username=bayi3301", "Password=" & sifre, "ApplicationId=12", "BranchCode=3301", "OtoAktarimZamanlamasi=" & aralik})
    End Sub

    Public Function Ac(ParamArray args() As String) As Form
        ' The form is built as the program's start builds it. Show followed by DoEvents lets its
        ' load handlers run before it is returned.
        Dim f = Program.AnaForm(args)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Function Fatura(headerId As String, tarih As Date, ParamArray satirlar() As INVOICEDETAIL) As INVOICE
        For i = 0 To satirlar.Length - 1
            ' The passed details are changed in place: each gets the header id and a line number
            ' counted from 1.
            satirlar(i).HeaderId = headerId
            satirlar(i).DocumentLineNo = i + 1
        Next
        ' DocumentNo is "D-" plus the header id, so H1 becomes D-H1, which the marking test relies
        ' on.
        Return New INVOICE With {.HeaderId = headerId, .DocumentNo = "D-" & headerId, .CreatedDate = tarih, .FiStatus = 1,
                                 .DetailRowCount = satirlar.Length, .Details = satirlar.ToList()}
    End Function

End Module
