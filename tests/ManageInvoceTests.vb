''' <summary>Staging, listing, logging and marking, through ManageInvoce against the SQL Server stand-in.</summary>
<Collection("Veritabani")>
Public Class ManageInvoceTests
    Inherits Ortam

    Public Sub New()
        Temizle()
    End Sub

    <Fact>
    Public Sub AktarTempStagesNewInvoicesAndSkipsKnownHeaderIds()
        Dim manage As New ManageInvoce
        ' The first batch stages H1 with one detail line and H2 with none.
        manage.AktarTemp(New List(Of INVOICE) From {
            Fatura("H1", Today, New INVOICEDETAIL With {.ItemNo = "P1", .LineType = 2, .NetAmountACY = 12.5D, .IsTevkifat = True, .PostingDate = Today}),
            Fatura("H2", Today)})
        ' H1 is already known, so the whole invoice is skipped, its P9 line included; only H3 is
        ' added. The Single() on the detail table depends on this.
        manage.AktarTemp(New List(Of INVOICE) From {
            Fatura("H1", Today, New INVOICEDETAIL With {.ItemNo = "P9"}),
            Fatura("H3", Today)})

        Assert.Equal({"H1", "H2", "H3"}, Sorgu("SELECT HeaderId FROM {db}..TINVOICE ORDER BY HeaderId").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
        Dim satir = Sorgu("SELECT ItemNo, LineType, NetAmountACY, IsTevkifat, PostingDate FROM {db}..TINVOICEDETAIL").Rows.Cast(Of DataRow).Single()
        ' Each detail field must round-trip unchanged, including the decimal amount, the flag and
        ' the date.
        Assert.Equal("P1", satir(0))
        Assert.Equal(2, CInt(satir(1)))
        Assert.Equal(12.5D, CDec(satir(2)))
        Assert.True(CBool(satir(3)))
        Assert.Equal(Today, CDate(satir(4)))
    End Sub

    <Fact>
    Public Sub AktarTempBatchFailingPartWayLeavesNothingStaged()
        Dim bozuk = Fatura("H2", Today)
        ' With Details set to Nothing, AktarTemp throws on the second invoice. The zero counts
        ' below require that the first invoice's header and line were not kept either, so the
        ' batch is all-or-nothing.
        bozuk.Details = Nothing

        Assert.ThrowsAny(Of Exception)(Sub() Call New ManageInvoce().AktarTemp(New List(Of INVOICE) From {Fatura("H1", Today, New INVOICEDETAIL), bozuk}))

        Assert.Equal(0, Sorgu("SELECT COUNT(*) FROM {db}..TINVOICE").Rows(0)(0))
        Assert.Equal(0, Sorgu("SELECT COUNT(*) FROM {db}..TINVOICEDETAIL").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub InsertLogWritesOneTbaglantiRow()
        Call New ManageInvoce().InsertLog("H1", 42, "PC", "00:11", "127.0.0.1", TfonCommon.Tfon.Enums.Moduller.MODUL_IRSALIYE, "K1", "İrsaliye Fişi Oluşturuldu.")

        Dim r = Sorgu("SELECT TBAGMODUL, TBAGIRSHEADERID, TBAGIRSREFNO, TBAGKARTKOD, TBAGPCADI, TBAGPCMAC, TBAGPCIP, TBAGACIKLAMA, TBAGTAR FROM {db}..TBAGLANTI").Rows.Cast(Of DataRow).Single()
        ' All values except TBAGTAR are compared as text: the module enum is stored as 6 and the
        ' reference number 42 as "42".
        Assert.Equal({"6", "H1", "42", "K1", "PC", "00:11", "127.0.0.1", "İrsaliye Fişi Oluşturuldu."}, r.ItemArray.Take(8).Select(Function(v) v.ToString()))
        Assert.InRange(CDate(r(8)), Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub AktarildiOlarakIsaretleMarksOnlyTheMatchingHeaderAndDocument()
        Dim manage As New ManageInvoce
        manage.AktarTemp(New List(Of INVOICE) From {Fatura("H1", Today), Fatura("H2", Today)})

        ' Both calls return True, yet only H1, whose document number is D-H1, turns to 4 while H2
        ' keeps 1. The return value therefore does not tell whether a row matched.
        Assert.True(manage.AktarildiOlarakIsaretle("H1", "D-H1"))
        Assert.True(manage.AktarildiOlarakIsaretle("H2", "D-H1"))

        Assert.Equal({"H1:4", "H2:1"}, Sorgu("SELECT HeaderId, FiStatus FROM {db}..TINVOICE ORDER BY HeaderId").Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))
    End Sub

    <Fact>
    Public Sub ListingBoundsAreInclusiveAndYearOneOr1900MeansNoBound()
        IniYaz()
        Dim manage As New ManageInvoce
        manage.AktarTemp(New List(Of INVOICE) From {Fatura("H1", #1/10/2020#), Fatura("H2", #1/20/2020 11:00 PM#), Fatura("H3", #1/21/2020#)})
        ' The filter keeps only the H-prefixed ids this test staged, and sorting makes the
        ' comparison order-free.
        Dim liste = Function(bas As Date, bit As Date) manage.ServisFaturaListesi(bas, bit).Select(Function(i) i.HeaderId).Where(Function(h) h.StartsWith("H")).OrderBy(Function(h) h).ToArray()

        ' Both bounds are inclusive, down to the 11 PM time on H2's end date.
        Assert.Equal({"H1", "H2"}, liste(#1/10/2020#, #1/20/2020 11:00 PM#))
        ' Nothing is year one, so there is no end bound; the start date leaves out H1.
        Assert.Equal({"H2", "H3"}, liste(#1/11/2020#, Nothing))
        Assert.Equal({"H1", "H2", "H3"}, liste(#1/1/1900#, #1/1/1900#))
        ' This count is not filtered by prefix, so all 3 staged invoices must fall in the
        ' 1900-to-end range.
        Assert.Equal(3, manage.ParcaSatisFaturaListesi(#1/1/1900#, #1/21/2020#).Count)
    End Sub

End Class
