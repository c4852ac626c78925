''' <summary>The rules ManageInvoce.AktarIrsaliye rests on, against the stand-ins.</summary>
<Collection("Veritabani")>
Public Class AktarIrsaliyeTests
    Inherits Ortam

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test gets its own ManageInvoce, and the
    ''' constructor's Temizle, IniYaz and Login run before each test.
    ''' </summary>
    Private ReadOnly manage As New ManageInvoce
    ''' <summary>
    ''' Holds AktarIrsaliye's return value. It is set inside the lambda given to Kutular.Calistir,
    ''' so the Facts read it only after Aktar has returned.
    ''' </summary>
    Private sonuc As Boolean

    Public Sub New()
        Temizle()
        IniYaz()
        manage.Login()
    End Sub

    ''' <summary>
    ''' Builds one invoice line whose gross is net plus VAT: the defaults give 100 * (1 + 20/100) =
    ''' 120. The same figure goes into both AmountIncludingVAT fields, and with quantity 1 and
    ''' currency factor 1 the ACY and plain amounts carry the same numbers.
    ''' </summary>
    Shared Function Satir(musteri As String, itemNo As String, lineType As Integer, Optional net As Decimal = 100D, Optional kdv As Integer = 20, Optional tevkifat As Boolean = False) As INVOICEDETAIL
        Dim brut = net * (1 + kdv / 100D)
        Return New INVOICEDETAIL With {.CustomerVendorNo = musteri, .ItemNo = itemNo, .ItemDescription = "Kalem " & itemNo, .LineType = lineType, .Quantity = 1,
            .PricePerUnitACY = net, .TotalPriceACY = net, .NetAmountACY = net, .AmountIncludingVATACY = brut, .AmountIncludingVAT = brut, .VatRatio = kdv,
            .IsTevkifat = tevkifat, .PostingDate = Today, .Currency = "TRY", .CurrencyFactor = 1, .Plate = "34ABC123", .SplitCode = "1"}
    End Function

    ''' <summary>
    ''' Stages the lines as one invoice through AktarTemp only when some are given, so a call with
    ''' none transfers a header staged earlier again. The document number is "D-" plus headerId, the
    ''' number the refusal message quotes. The result is the list Kutular.Calistir returns for the
    ''' run.
    ''' </summary>
    Function Aktar(headerId As String, fisTipi As Integer, ParamArray satirlar() As INVOICEDETAIL) As List(Of String)
        If satirlar.Length > 0 Then manage.AktarTemp(New List(Of INVOICE) From {Fatura(headerId, Today, satirlar)})
        Return Kutular.Calistir(Sub() sonuc = manage.AktarIrsaliye(headerId, "D-" & headerId, "Açıklama", fisTipi))
    End Function

    ''' <summary>
    ''' Reaches the note through the TBAGLANTI row of module 6 for this header. Single fails the
    ''' test when the header is linked to no note or to more than one.
    ''' </summary>
    Shared Function Fis(headerId As String) As DataRow
        Return Sorgu("SELECT * FROM {db}..IRSFIS WHERE IRSFISREFNO = (SELECT TBAGIRSREFNO FROM {db}..TBAGLANTI WHERE TBAGMODUL=6 AND TBAGIRSHEADERID=@p0)", headerId).Rows.Cast(Of DataRow).Single()
    End Function

    <Fact>
    Public Sub CustomerCardIsFoundByTaxNumberOrNationalIdOrCreatedWithTheNextCode()
        ' The first transfer for C10002 expects card 120 3. Its title, empty tax number, phone,
        ' e-mail and national id come back joined from CARKART, ADRESLER and KIMLIKLER.
        Aktar("T1", 1, Satir("C10002", "S1", 1))
        Assert.True(sonuc)
        Assert.Equal("120 3", Fis("T1")("IRSFISCARKOD"))
        Assert.Equal("12345678950", Fis("T1")("IRSFISTCKIMLIKNO"))
        Dim kart = Sorgu("SELECT CARUNVAN, CARVERHESNO, ADRTEL1, ADREMAIL1, KIMMERNISNO FROM {db}..CARKART, {db}..ADRESLER, {db}..KIMLIKLER WHERE CARKOD=@p0 AND ADRKOD1=CARKOD AND KIMKOD=CARKOD", "120 3").Rows(0)
        Assert.Equal({"AYŞE DEMİR", "", "05321234567", "ayse.demir@example.com", "12345678950"}, kart.ItemArray.Select(Function(v) v.ToString()))

        ' A second invoice for the same customer must reuse 120 3 instead of creating another
        ' card.
        Aktar("T2", 1, Satir("C10002", "S1", 1))
        Assert.Equal("120 3", Fis("T2")("IRSFISCARKOD"))

        ' A card inserted by hand with tax number 4567891230 must be chosen for C10001, so the
        ' match goes by tax number and not by the customer number.
        Sorgu("INSERT INTO {db}..CARKART (CARKOD, CARUNVAN, CARVERHESNO) VALUES (@p0, @p1, @p2)", "120 0457", "DENİZ", "4567891230")
        Aktar("V1", 1, Satir("C10001", "S1", 1))
        Assert.Equal("120 0457", Fis("V1")("IRSFISCARKOD"))
        Assert.Equal("4567891230", Fis("V1")("IRSFISVERHESNO"))

        ' DAHİLİ is expected to map to card 120 0002 with its fixed title and tax number. After
        ' all these transfers the card count is pinned at 4.
        Aktar("D1", 1, Satir("DAHİLİ", "S1", 1))
        Assert.Equal({"120 0002", "KÖPRÜLÜ OTO SERVİS TİCARET LTD. ŞTİ", "5860112203"}, {Fis("D1")("IRSFISCARKOD"), Fis("D1")("IRSFISCARUNVAN"), Fis("D1")("IRSFISVERHESNO")})
        Assert.Equal(4, Sorgu("SELECT COUNT(*) FROM {db}..CARKART").Rows(0)(0))

        ' An unknown customer number must still transfer successfully.
        Aktar("N1", 1, Satir("C99999", "S1", 1))
        Assert.True(sonuc)
    End Sub

    <Fact>
    Public Sub LinesMakeStockOrServiceCardsAndTheNoteCarriesTotalsVatTevkifatAndDescriptions()
        ' Line one is item 99123 as LineType 2, net 100 at 6% VAT with tevkifat. Line two is ISC1
        ' as LineType 1, net 50 at the default 20%.
        Aktar("L1", 1, Satir("C10001", "99123", 2, 100D, 6, True), Satir("C10001", "ISC1", 1, 50D))
        Assert.True(sonuc)

        ' 99123 is expected as a stock card with its accounting group, and ISC1 only as a service
        ' card with account 600 04 01 01. TBAGLANTI is expected to gain one stock row, one service
        ' row and two accounting-link rows for L1.
        Assert.Equal("BMW-PARÇA DIŞARDAN LR", Sorgu("SELECT SMBGRPKOD FROM {db}..STKKART, {db}..STKMUHBAGLANTI WHERE STKKOD=@p0 AND SMBSTKKOD=STKKOD", "99123").Rows(0)(0))
        Assert.Equal("600 04 01 01", Sorgu("SELECT HIZMUHKOD FROM {db}..HIZMET WHERE HIZKOD=@p0", "ISC1").Rows(0)(0))
        Assert.Equal(0, Sorgu("SELECT COUNT(*) FROM {db}..STKKART WHERE STKKOD=@p0", "ISC1").Rows(0)(0))
        Assert.Equal({"1:L1", "3:L1", "9:L1", "9:L1"}, Sorgu("SELECT TBAGMODUL, TBAGIRSHEADERID FROM {db}..TBAGLANTI WHERE TBAGMODUL<>6 AND TBAGMODUL<>2 ORDER BY TBAGMODUL").Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))

        Dim notu = Fis("L1")
        Dim satirlar = Sorgu("SELECT IRSHARKDVYUZ, IRSHAREKCHAR1, IRSHAREKORAN1, IRSHARKODTIP FROM {db}..IRSHAR WHERE IRSHARREFNO=@p0 ORDER BY IRSHARSIRANO", notu("IRSFISREFNO")).Rows
        ' Both lines are expected at 20% VAT although the first was given 6. Only the tevkifat
        ' line carries 603 and 70, and KODTIP is 1 for the LineType 2 line and 2 for the LineType
        ' 1 line.
        Assert.Equal({"20:603:70:1", "20::0:2"}, satirlar.Cast(Of DataRow).Select(Function(r) CInt(r(0)) & ":" & r(1) & ":" & CInt(r(2)) & ":" & r(3)))
        ' The expected 16 matches 20 on the first line less its 70% withheld (6), plus 10 on the
        ' second. 166 is 150 plus 16.
        Assert.Equal({20D, 1D, 150D, 150D, 16D, 166D}, {"IRSFISKDVORANI", "IRSFISTEVKIFATFLAG", "IRSFISMALTOP", "IRSFISKDVMATRAHI", "IRSFISKDVTUTARI", "IRSFISGENTOPLAM"}.Select(Function(c) CDec(notu(c))).ToArray())

        Dim aciklamalar = Sorgu("SELECT ACIKITEMNO, ACIKDETAY FROM {db}..ACIKLAMALAR WHERE ACIKMODUL=6 AND ACIKREFNO=@p0 ORDER BY ACIKITEMNO", notu("IRSFISREFNO")).Rows.Cast(Of DataRow)
        ' Items 1 and 3 to 16 are expected, with no item 2. Row 0 (item 1) holds the plate, row 11
        ' (item 13) holds KOP plus the customer number, and row 14 (item 16) is empty.
        Assert.Equal({1, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16}, aciklamalar.Select(Function(r) CInt(r(0))))
        Assert.Equal({"34ABC123", "KOPC10001", ""}, {aciklamalar(0)(1), aciklamalar(11)(1), aciklamalar(14)(1)})
    End Sub

    <Fact>
    Public Sub AFailedTransferLeavesNoNoteAndATransferredInvoiceIsRefused()
        ' Slip type 99 must fail with one message, leave no note and no stock card behind, and
        ' keep the invoice at FiStatus 1.
        Dim metinler = Aktar("F1", 99, Satir("C10002", "99123", 2))
        Assert.False(sonuc)
        Assert.Single(metinler)
        Assert.Equal(0, Sorgu("SELECT COUNT(*) FROM {db}..IRSFIS").Rows(0)(0))
        Assert.Equal(0, Sorgu("SELECT COUNT(*) FROM {db}..STKKART").Rows(0)(0))
        Assert.Equal(1, Sorgu("SELECT FiStatus FROM {db}..TINVOICE WHERE HeaderId=@p0", "F1").Rows(0)(0))

        ' Once F2 has transferred, repeating it without new lines must be refused with the message
        ' quoting D-F2, and the note count stays at 1.
        Aktar("F2", 1, Satir("C10001", "S1", 1))
        metinler = Aktar("F2", 1)
        Assert.False(sonuc)
        Assert.Equal({"D-F2 Nolu Fatura Daha Önce Aktarılmış ..."}, metinler)
        Assert.Equal(1, Sorgu("SELECT COUNT(*) FROM {db}..IRSFIS").Rows(0)(0))

        ' F1, staged by the failed attempt, then transfers with slip type 1 without being staged
        ' again.
        Aktar("F1", 1)
        Assert.True(sonuc)
    End Sub

End Class
