Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Text
Imports TfonCommon.Tfon
Imports TfonCommon
Imports TelreDor.SNorsano
Imports TelreDor.NorsanoLibrary.Data.Model
Namespace NorsanoLibrary.Manage
''' <summary>
''' Pulls service and parts-sales invoices from the web service into TINVOICE and TINVOICEDETAIL and
''' lists the pending ones. It also posts a chosen invoice as a delivery note and logs each step in
''' TBAGLANTI. All SQL goes to the tables under SirketName.
''' </summary>
Public Class ManageInvoce
    ''' <summary>
    ''' One connection for the whole instance, built from the Islemler.Command connection string.
    ''' Each method closes and reopens it on entry. Two methods must not run on the same instance at
    ''' once, and a transaction or reader left on it is lost when the next method starts.
    ''' </summary>
    Dim Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' Converter whose DateToSting and DecimalToSting turn every date and decimal into the text
    ''' that reaches SQL Server. That covers both the bound parameters and the date bounds joined
    ''' into the list queries. The server must parse that text back into the column types, so
    ''' changing these converters changes what every staged row and every date filter holds.
    ''' </summary>
    Dim Con As New TfonCommon.Tfon.Convert
    ''' <summary>
    ''' Only AktarIrsaliye uses Msg, to show the already-posted notice and the error of a failed
    ''' posting. The other methods report errors by rethrowing or through the log file written by
    ''' Hata, so nothing they do passes through Msg.
    ''' </summary>
    Dim Msg As New Tfon.Editors.Messages("Örnek Yazılım Ltd.")
    ''' <summary>
    ''' Filled by Login. BranchCode from here scopes both web service requests and the customer
    ''' lookup in AktarIrsaliye.
    ''' </summary>
    Dim ayarlar As New FrmKullaniciBilgileri.GirisBilgileri
    ''' <summary>
    ''' Holds the name, password, application id, program name and token sent with every web service
    ''' request of this instance. Until Login runs it carries only the type's default values, so a
    ''' service call made before Login sends those. Login overwrites all five values each time it
    ''' runs.
    ''' </summary>
    Private userrequest As New UserCredentialRequest
    ''' <summary>
    ''' One WCF client per instance, shared by all service calls of this instance.
    ''' </summary>
    Public kullanici As New VirtualInterfaceClient

    ''' <summary>
    ''' Only fills userrequest from the stored settings; it makes no service call. Every service
    ''' call here sends userrequest, so this must run first on the same instance.
    ''' </summary>
    Public Sub Login()
        Try
            ' A settings form object is created here only to read the stored settings through
            ' AyarOku. Nothing in this method displays it.
            Dim FKB As New FrmKullaniciBilgileri

            ' The whole settings result is kept in the ayarlar field, not only the credential
            ' values copied below. The list methods and AktarIrsaliye read ayarlar.BranchCode
            ' later, so it has to survive past Login.
            ayarlar = FKB.AyarOku()
            userrequest.UserName = ayarlar.Username
            userrequest.Password = ayarlar.Password
            userrequest.ApplicationId = ayarlar.ApplicationId
            ' ApplicationId goes out only together with this flag. In serializer-generated service
            ' proxies a value whose Specified flag is False is left out of the message, so setting
            ' ApplicationId alone would not send it.
            userrequest.ApplicationIdSpecified = True
            userrequest.ProgramName = "Örnek Yazılım Ltd."
            ' The token is sent empty on every login, so the service is reached with name,
            ' password and application id alone.
            userrequest.Token = ""

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Maps a split code to its description. An unknown code gives "".
    ''' </summary>
    Function ConvertSplitCode(splitCode As String) As String
        Try
            Dim returnText As String = ""

            ' Matching is exact text comparison, so "01", " 1" or "1 " find no Case and give "".
            ' Codes 82 and 83 share one description, so a description cannot be mapped back to a
            ' single code. The list has gaps, for example 3 to 5 and 8 to 10, and each of those
            ' gives "" like any other unknown code.
            Select Case splitCode
                Case "1"
                    returnText = "Müşteri (Muhtelif)"
                Case "2"
                    returnText = "Sigortadan alınamayan (Serviste olabilecek hasarlar için)"
                Case "6"
                    returnText = "Personele yapılan işlemler (Kosifler Oto ve Grup Çalışanları)"
                Case "7"
                    returnText = "Kosifler Grup Şirketleri"
                Case "11"
                    returnText = "Borusan Otomotiv'e yapılan işler"
                Case "14"
                    returnText = "Sigorta (Serviste olabilecek hasarlar için)"
                Case "15"
                    returnText = "Sigorta (Müşteri Araçları - Anlaşmalı)"
                Case "16"
                    returnText = "Go Card işlemleri"
                Case "20"
                    returnText = "Müşteri (KDV'siz faturalar)"
                Case "21"
                    returnText = "Garanti (Üretici Firma Garantisi)"
                Case "22"
                    returnText = "Garanti (Parça Garantisi)"
                Case "23"
                    returnText = "Garanti (AT parça garantisi)"
                Case "24"
                    returnText = "Service Inclusive"
                Case "25"
                    returnText = "Garanti (İyiniyet / Paylaşımsız)"
                Case "26"
                    returnText = "Garanti (Aksiyonlar)"
                Case "27"
                    returnText = "BMW Service Inclusive"
                Case "28"
                    returnText = "Garanti (İade Faturaları)"
                Case "29"
                    returnText = "Garanti (İyiniyet / Paylaşımlı)"
                Case "30"
                    returnText = "Bedelsiz İşler (SÇF / Departman Masrafları)"
                Case "33"
                    returnText = "EUROPlus (Onarım işlemleri)"
                Case "48"
                    returnText = "BOtomotiv'e Parça İade Faturası"
                Case "50"
                    returnText = "Kaskolu Hasarlar (Borusan Otomotiv&BOPAK araçları)"
                Case "71"
                    returnText = "MC Garanti (Üretici Firma Garantisi)"
                Case "72"
                    returnText = "MC Garanti (Parça Garantisi)"
                Case "73"
                    returnText = "MC Garanti (AT parça garantisi)"
                Case "75"
                    returnText = "MC Garanti (İyiniyet / Paylaşımsız)"
                Case "76"
                    returnText = "MC Garanti (Aksiyonlar)"
                Case "79"
                    returnText = "MC Garanti (İyiniyet / Paylaşımlı)"
                Case "82"
                    returnText = "Kampanya"
                Case "83"
                    returnText = "Kampanya"
            End Select
            ' returnText starts as "" rather than Nothing, so callers can test the result with =
            ' "" or String.IsNullOrEmpty alike. An empty string is the only sign of an unknown
            ' split code.
            Return returnText
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Maps an area code to its description. An unknown code gives "".
    ''' </summary>
    Function ConvertArea(area As String) As String
        Try
            Dim returnValue As String = ""

            ' Codes are compared exactly as given, so lower case "pp" or a padded "PP " give "".
            ' VSC and VSCM return the same description text, so the reverse mapping is ambiguous
            ' for those two. The parts codes PP/PPCM and PS/PSCM and the service codes S/SCM come
            ' in pairs: the CM form describes the reverse movement of the plain one.
            Select Case area
                Case "PP"
                    returnValue = "Parça Alım Hareketi (Giriş)"
                Case "PPCM"
                    returnValue = "Parça Alım Ters Hareketi (Alım Fatura İadesi)"
                Case "PS"
                    returnValue = "Parça Satış Hareketi (Çıkış)"
                Case "PSCM"
                    returnValue = "Parça Satış Ters Hareketi (Perakende Parça Satış Fatura İadesi)"
                Case "S"
                    returnValue = "Servis Satış Hareketi (Çıkış)"
                Case "SCM"
                    returnValue = "Servis Satış Ters Hareketi (Servis Parça, İşçilik Satış Fatura İadesi)"
                Case "VSI"
                    returnValue = "Otomobil Satış Faturası (Çıkış)"
                Case "VSC"
                    returnValue = "Otomobil Satış Ters Hareketi"
                Case "VPI"
                    returnValue = "Otomobil Alım Faturası"
                Case "VPCM"
                    returnValue = "Otomobil Alım Ters Hareketi"
                Case "VSCM"
                    returnValue = "Otomobil Satış Ters Hareketi"
                Case "VIF"
                    returnValue = "Otomobil Satış Sipariş Hareketi"
                Case "VTB"
                    returnValue = "Otomobil Şubeler Arası Değişiklik Hareketleri"
                Case "VTL"
                    returnValue = "Otomobil Lokasyon Değişikliği Hareketleri"
                Case "CRC"
                    returnValue = "Fatura Nezdinde veya Müşteri Carisinde Oluşturulan Borçlandırmaya Yönelik Nakit Akışları"
                Case "CRT"
                    returnValue = "Henüz Faturalaşma Oluşmamışken Müşteri Carisini Borçlandırmaya Yönelik Nakit Akışı"
                Case "CRJ"
                    returnValue = "Farklı Müşterilere Ait Dokümanlar Arası Para Transfer İşlemi"
                Case "CRA"
                    returnValue = "Aynı Müşterilere Ait Dokümanlar Arası Para Transfer İşlemi"
                Case "VC"
                    returnValue = "Araç Ek Faturaları"
                Case "VP"
                    returnValue = "Araç Prim/Bonus Faturaları"
                Case "JOURNAL"
                    returnValue = "Faturasız Parça Hareketleridir"
                Case "BSI"
                    returnValue = "BMW Service Inclusive Faturalarıdır"
            End Select
            Return returnValue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The Case values are numbers, but they are converted to the text's type and compared as
    ''' text: only "1", "2", "3" and "5" match, and anything else ("01", non-numeric text) gives "".
    ''' </summary>
    Function ConvertMainArea(mainArea As String) As String
        Try
            Dim returnValue As String = ""

            ' There is no Case 4, so "4" gives "" like any value not listed. An empty or Nothing
            ' argument also falls through every Case and gives "".
            Select Case mainArea
                Case 1
                    returnValue = "Parça"
                Case 2
                    returnValue = "Oto"
                Case 3
                    returnValue = "Servis"
                Case 5
                    returnValue = "Cari Hareketleri"
            End Select

            Return returnValue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Maps a part type code to its description. An unknown code gives "".
    ''' </summary>
    Function ConvertPartType(partType As String) As String
        Try
            Dim returnValue As String = ""

            ' Only the single-digit codes 0 to 3 are known. "4", "10" or a padded " 1" all give
            ' "", because the comparison is on the exact text.
            Select Case partType
                Case "0"
                    returnValue = "Opsiyon, paket"
                Case "1"
                    returnValue = "Boya"
                Case "2"
                    returnValue = "Döşeme"
                Case "3"
                    returnValue = "Araç"
            End Select

            Return returnValue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Maps a split group code to its description. An unknown code gives "".
    ''' </summary>
    Function ConvertSplitGroup(splitGroup As String) As String
        Try
            Dim returnValue As String = ""

            ' There is no entry for "1", so group 1 gives "" just as an unknown group does. The
            ' descriptive SplitGroupText that the service sends is staged as its own column and is
            ' not consulted here.
            Select Case splitGroup
                Case "0"
                    returnValue = "Default"
                Case "2"
                    returnValue = "SÇF"
                Case "3"
                    returnValue = "Garanti"
                Case "4"
                    returnValue = "Şirket ve Personel"
            End Select

            Return returnValue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Maps an FC code to its description. An unknown code gives "".
    ''' </summary>
    Function ConvertFcCode(fcCode As String) As String
        Try
            Dim returnValue As String = ""

            ' Codes are matched as exact text, so "07" gives "" while "7" matches. The gaps
            ' between listed codes, such as 9 to 13 or 15 to 24, all give "". Code 40 returns the
            ' same word as split codes 82 and 83 in ConvertSplitCode, so the two mappings overlap
            ' in wording but not in code values.
            Select Case fcCode
                Case "7"
                    returnValue = "Standart Servis (hazırlık işleri)"
                Case "8"
                    returnValue = "Parça Dep. adına yapılan işlemler"
                Case "14"
                    returnValue = "Tekrarlanan arızalar (Wd4)"
                Case "25"
                    returnValue = "Dahili (Arıza Arama)"
                Case "33"
                    returnValue = "Ekspertiz * (E+, sigorta, müşteri)"
                Case "37"
                    returnValue = "Dahili (Kaporta ve Boya)"
                Case "39"
                    returnValue = "Dahili (Servis hediye)"
                Case "40"
                    returnValue = "Kampanya"
                Case "41"
                    returnValue = "Dahili (İyiniyet - Servis / İthalatçı / Üretici)"
                Case "44"
                    returnValue = "Dahili (Atölye - hata)"
                Case "45"
                    returnValue = "Servis sigortası"
                Case "47"
                    returnValue = "Tazminatla Karşılanamayan Hasarlar"
                Case "48"
                    returnValue = "Sayım Noksanları"
                Case "49"
                    returnValue = "Küçük Alet Demirbaş <770"
                Case "51"
                    returnValue = "Dahili (Borusan Oto araçları)"
                Case "54"
                    returnValue = "Alet Edavat >770"
                Case "55"
                    returnValue = "Ofis Demirbaşları >770"
                Case "56"
                    returnValue = "Satış * (Hediye - Aksesuar, oto kuaför vb.)"
                Case "57"
                    returnValue = "Yetkili Servis PDI"
                Case "58"
                    returnValue = "Yönetim tarafından onaylanan pazarlama masrafları (anahtarlık, katalog, broşür vs.)"
                Case "66"
                    returnValue = "Müşteri İlişkileri"
                Case "98"
                    returnValue = "Kullanılmış Oto"
            End Select

            Return returnValue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes one TBAGLANTI row stamped with the current time. Modul and IrsEtaRefNo are put into
    ''' the SQL text as numbers, and the text values are bound as parameters with Nothing stored as
    ''' "". It opens this instance's own connection, so it does not join any transaction running on
    ''' another instance.
    ''' </summary>
    Sub InsertLog(ByVal IrsGuid As String, ByVal IrsEtaRefNo As Integer, ByVal PcAdi As String, ByVal PcMac As String, ByVal PcIp As String,
                  ByVal Modul As TfonCommon.Tfon.Enums.Moduller, ByVal KartKod As String, ByVal Aciklama As String)
        Try
            ' Closing first makes the Open below succeed whatever state an earlier call left the
            ' connection in.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            ' The check above means Open always starts from a closed connection. If Baglan had a
            ' transaction opened by AktarTemp or AktarIrsaliye on this same instance, closing it
            ' ends that transaction. InsertLog must therefore not be called on an instance that is
            ' in the middle of a posting; AktarIrsaliye logs through a separate instance, bm.
            Baglan.Open()
            ' A new command per call, bound to Baglan with no transaction. The insert therefore
            ' commits on its own as soon as ExecuteNonQuery returns.
            Dim CmBaglan As New SqlCommand
            CmBaglan.Connection = Baglan

            ' SirketName is joined into the text because a table name cannot be passed as a
            ' parameter; only values can be bound. The two numeric values are joined as well, and
            ' the remaining seven columns take parameters. The statement's text therefore varies
            ' only by database name, module number and reference number.
            CmBaglan.CommandText = "INSERT INTO " & SirketName & "..TBAGLANTI(TBAGTAR,TBAGMODUL, TBAGIRSHEADERID, TBAGIRSREFNO, TBAGKARTKOD, TBAGPCADI, TBAGPCMAC, TBAGPCIP, TBAGACIKLAMA) VALUES
                                     (@TBAGTAR," & Modul & ",@IrsGuid," & IrsEtaRefNo & ",@KartKod,@PcAdi,@PcMac,@PcIp,@Aciklama)"
            ' The timestamp comes from the client clock at the moment of logging, not from the
            ' server. It goes in as the text Con.DateToSting produces, so the rows written for one
            ' posting carry the client times at which each card or note was logged, in call order.
            CmBaglan.Parameters.AddWithValue("@TBAGTAR", Con.DateToSting(DateTime.Now()))
            CmBaglan.Parameters.AddWithValue("@IrsGuid", If(IrsGuid, ""))
            CmBaglan.Parameters.AddWithValue("@KartKod", If(KartKod, ""))
            CmBaglan.Parameters.AddWithValue("@PcAdi", If(PcAdi, ""))
            CmBaglan.Parameters.AddWithValue("@PcMac", If(PcMac, ""))
            CmBaglan.Parameters.AddWithValue("@PcIp", If(PcIp, ""))
            CmBaglan.Parameters.AddWithValue("@Aciklama", If(Aciklama, ""))
            ' The returned row count is not checked. Any SQL error propagates to the Catch and
            ' then to the caller. In AktarIrsaliye that caller sits inside its transaction Try, so
            ' a failed log write rolls the posting back and makes it return False.
            CmBaglan.ExecuteNonQuery()

        Catch ex As Exception
            Throw ex
        Finally
            ' Baglan is closed on both success and failure. After InsertLog this instance holds no
            ' open connection, and the next method's Open starts fresh.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Stages fetched invoices into TINVOICEDETAIL and TINVOICE in one transaction, so a failure
    ''' leaves none of the batch behind. An invoice whose HeaderId is already in TINVOICE is skipped
    ''' with all its details. An empty list commits an empty transaction.
    ''' </summary>
    Public Sub AktarTemp(_Invioce As List(Of INVOICE))
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            ' Baglan is opened fresh for the batch, which also drops any reader or transaction an
            ' earlier call on this instance left on it.
            Baglan.Open()
            Dim Cmd As New SqlCommand
            Cmd.Connection = Baglan
            ' While a local transaction is pending on Baglan, SqlClient rejects any command on
            ' that connection whose Transaction property is unset. Cmd is the only command used,
            ' and it carries _Tran for every statement, including the duplicate SELECT. That is
            ' why the SELECT also sees rows inserted earlier in the same batch.
            Dim _Tran As SqlTransaction = Baglan.BeginTransaction()
            Cmd.Transaction = _Tran
            Try
                For Each item As INVOICE In _Invioce
                    ' Cmd is reused for every statement, so the parameter collection is emptied
                    ' before each invoice's lookup. Otherwise the previous invoice's header
                    ' parameters, including its own @HeaderId, would still be attached.
                    Cmd.Parameters.Clear()
                    ' A Nothing HeaderId is looked up as "". The header row stores
                    ' TruncateString(HeaderId, 50), so this raw-value lookup matches only when
                    ' both agree: a HeaderId under 50 characters with no apostrophes. A longer
                    ' HeaderId, or one containing an apostrophe, never finds its stored copy, and
                    ' its invoice is staged again on each call.
                    Cmd.Parameters.AddWithValue("@HeaderId", If(item.HeaderId, ""))
                    ' Only TINVOICE is checked. The header row is the marker that an invoice was
                    ' staged, which is why it is inserted after its details within the same
                    ' transaction.
                    Cmd.CommandText = "SELECT COUNT(*) FROM " & SirketName & "..TINVOICE WHERE HeaderId=@HeaderId"
                    Dim Kontrol As Integer = Cmd.ExecuteScalar
                    ' The SELECT runs inside _Tran, so a header inserted earlier in this batch is
                    ' already visible. When two list entries share a HeaderId, only the first is
                    ' staged with its details; the second is skipped as if it had been committed
                    ' earlier. Two invoices that both lack a HeaderId share the key "" and collide
                    ' in the same way.
                    If Kontrol = 0 Then
                        ' For Each over Details throws when Details is Nothing, and the whole
                        ' batch then rolls back. An empty Details list stages a header with no
                        ' detail rows. AktarIrsaliye later fails at its first detail read for that
                        ' HeaderId and returns False.
                        For Each ItemDetail In item.Details
                            ' Parameters are cleared for each detail row because every detail
                            ' parameter is added again below under the same name. This also
                            ' removes the @HeaderId left from the lookup, which the detail insert
                            ' binds again.
                            Cmd.Parameters.Clear()
                            Cmd.CommandText = "INSERT INTO " & SirketName & "..TINVOICEDETAIL " +
                                                       "(AdviserName, AdvisorCode, AmountIncludingVAT, AmountIncludingVATACY, Area, BranchCode, CostPerUnit, " +
                                                       "CostPerUnitACY, CreationDate, Currency, CurrencyFactor, CustomerVendorNo, CustomerVendorType, DamageDocumentNo, DbName, " +
                                                       "DepartmentCode, DetailId, DiscountAmount, DiscountAmountACY, DiscountRate, DocumentLineNo, DocumentNo, FCCode, HeaderId, " +
                                                       "ImporterCompany, ImporterOrderNo, IntegrationKey, InvoiceMileage, IsCancel, IsEInvoice, IsGreyMarket, IsReverseRecord, " +
                                                       "IsTevkifat, IsWarrantySplit, ItemComment, ItemDescription, ItemNo, LineType, MakeCode, ModelCode, ModelDescription, " +
                                                       "ModelYear, NetAmount, NetAmountACY, OrderDate, OrderNo, OwnerName, OwnerNo, PartType, PickupDate, Plate, Portion, " +
                                                       "PostingDate, PricePerUnit, PricePerUnitACY, Quantity, ReasonForVat, SplitCode, SplitGroup, SplitGroupText, " +
                                                       "TotalCost, TotalCostACY, TotalPrice, TotalPriceACY, UnitOfMeasureCode, UserID, VIN, VatRatio, VehicleMakeCode, VehicleRegistrationDate) VALUES " +
                                                       "(@AdviserName, @AdvisorCode, @AmountIncludingVAT, @AmountIncludingVATACY, @Area, @BranchCode, @CostPerUnit, " +
                                                       "@CostPerUnitACY, @CreationDate, @Currency, @CurrencyFactor, @CustomerVendorNo, @CustomerVendorType, @DamageDocumentNo, @DbName, " +
                                                       "@DepartmentCode, @DetailId, @DiscountAmount, @DiscountAmountACY, @DiscountRate, @DocumentLineNo, @DocumentNo, @FCCode, @HeaderId, " +
                                                       "@ImporterCompany, @ImporterOrderNo, @IntegrationKey, @InvoiceMileage, @IsCancel, @IsEInvoice, @IsGreyMarket, @IsReverseRecord, " +
                                                       "@IsTevkifat, @IsWarrantySplit, @ItemComment, @ItemDescription, @ItemNo, @LineType, @MakeCode, @ModelCode, @ModelDescription, " +
                                                       "@ModelYear, @NetAmount, @NetAmountACY, @OrderDate, @OrderNo, @OwnerName, @OwnerNo, @PartType, @PickupDate, @Plate, @Portion, " +
                                                       "@PostingDate, @PricePerUnit, @PricePerUnitACY, @Quantity, @ReasonForVat, @SplitCode, @SplitGroup, @SplitGroupText, " +
                                                       "@TotalCost, @TotalCostACY, @TotalPrice, @TotalPriceACY, @UnitOfMeasureCode, @UserID, @VIN, @VatRatio, @VehicleMakeCode, @VehicleRegistrationDate)"
                            ' Every value goes in as text through AddText, and SQL Server converts
                            ' it to the column type. Decimals and dates must therefore be in a
                            ' form the server parses, as produced by Con.DecimalToSting and
                            ' Con.DateToSting. Text lengths are capped per column by
                            ' TruncateString.
                            AddText(Cmd, "@AdviserName", TruncateString(ItemDetail.AdviserName, 100))
                            AddText(Cmd, "@AdvisorCode", TruncateString(ItemDetail.AdvisorCode, 50))
                            AddText(Cmd, "@AmountIncludingVAT", Con.DecimalToSting(ItemDetail.AmountIncludingVAT))
                            AddText(Cmd, "@AmountIncludingVATACY", Con.DecimalToSting(ItemDetail.AmountIncludingVATACY))
                            AddText(Cmd, "@Area", TruncateString(ItemDetail.Area, 255))
                            AddText(Cmd, "@BranchCode", TruncateString(ItemDetail.BranchCode, 50))
                            AddText(Cmd, "@CostPerUnit", Con.DecimalToSting(ItemDetail.CostPerUnit))
                            AddText(Cmd, "@CostPerUnitACY", Con.DecimalToSting(ItemDetail.CostPerUnitACY))
                            AddText(Cmd, "@CreationDate", Con.DateToSting(ItemDetail.CreationDate))
                            AddText(Cmd, "@Currency", TruncateString(ItemDetail.Currency, 50))
                            AddText(Cmd, "@CurrencyFactor", Con.DecimalToSting(ItemDetail.CurrencyFactor))
                            AddText(Cmd, "@CustomerVendorNo", TruncateString(ItemDetail.CustomerVendorNo, 100))
                            ' CustomerVendorType, like the other values passed without
                            ' TruncateString (DocumentLineNo, the flags, mileage, Portion,
                            ' Quantity and VatRatio), is not length-capped and keeps any
                            ' apostrophes. It reaches SQL as the Convert.ToString text of whatever
                            ' type the model gives it.
                            AddText(Cmd, "@CustomerVendorType", ItemDetail.CustomerVendorType)
                            AddText(Cmd, "@DamageDocumentNo", TruncateString(ItemDetail.DamageDocumentNo, 100))
                            AddText(Cmd, "@DbName", TruncateString(ItemDetail.DbName, 255))
                            AddText(Cmd, "@DepartmentCode", TruncateString(ItemDetail.DepartmentCode, 100))
                            ' DetailId values of 100 characters or more keep only their first 99,
                            ' per TruncateString. Two details whose ids differ only after that
                            ' point are stored with the same DetailId.
                            AddText(Cmd, "@DetailId", TruncateString(ItemDetail.DetailId, 100))
                            AddText(Cmd, "@DiscountAmount", Con.DecimalToSting(ItemDetail.DiscountAmount))
                            AddText(Cmd, "@DiscountAmountACY", Con.DecimalToSting(ItemDetail.DiscountAmountACY))
                            AddText(Cmd, "@DiscountRate", Con.DecimalToSting(ItemDetail.DiscountRate))
                            ' The list methods fill DocumentLineNo through CInt. AktarIrsaliye
                            ' orders the detail rows by this column, so the order of lines on the
                            ' delivery note follows it, not the order of the service's array.
                            AddText(Cmd, "@DocumentLineNo", ItemDetail.DocumentLineNo)
                            AddText(Cmd, "@DocumentNo", TruncateString(ItemDetail.DocumentNo, 100))
                            AddText(Cmd, "@FCCode", TruncateString(ItemDetail.FCCode, 50))
                            ' The detail copy of HeaderId is capped at 100 while the header copy
                            ' below is capped at 50. AktarIrsaliye selects details by the HeaderId
                            ' it is given, so header and details agree only for HeaderIds shorter
                            ' than 50 characters.
                            AddText(Cmd, "@HeaderId", TruncateString(ItemDetail.HeaderId, 100))
                            AddText(Cmd, "@ImporterCompany", TruncateString(ItemDetail.ImporterCompany, 255))
                            AddText(Cmd, "@ImporterOrderNo", TruncateString(ItemDetail.ImporterOrderNo, 100))
                            AddText(Cmd, "@IntegrationKey", TruncateString(ItemDetail.IntegrationKey, 100))
                            AddText(Cmd, "@InvoiceMileage", ItemDetail.InvoiceMileage)
                            ' The flags are stored from their "True"/"False" text. AktarIrsaliye
                            ' later reads IsEInvoice and IsTevkifat back with CBool, and IsCancel
                            ' goes straight into the note header's cancel flag.
                            AddText(Cmd, "@IsCancel", ItemDetail.IsCancel)
                            AddText(Cmd, "@IsEInvoice", ItemDetail.IsEInvoice)
                            AddText(Cmd, "@IsGreyMarket", ItemDetail.IsGreyMarket)
                            AddText(Cmd, "@IsReverseRecord", ItemDetail.IsReverseRecord)
                            AddText(Cmd, "@IsTevkifat", ItemDetail.IsTevkifat)
                            AddText(Cmd, "@IsWarrantySplit", ItemDetail.IsWarrantySplit)
                            AddText(Cmd, "@ItemComment", TruncateString(ItemDetail.ItemComment, 500))
                            AddText(Cmd, "@ItemDescription", TruncateString(ItemDetail.ItemDescription, 500))
                            AddText(Cmd, "@ItemNo", TruncateString(ItemDetail.ItemNo, 100))
                            AddText(Cmd, "@LineType", ItemDetail.LineType)
                            AddText(Cmd, "@MakeCode", TruncateString(ItemDetail.MakeCode, 50))
                            AddText(Cmd, "@ModelCode", TruncateString(ItemDetail.ModelCode, 50))
                            AddText(Cmd, "@ModelDescription", TruncateString(ItemDetail.ModelDescription, 500))
                            AddText(Cmd, "@ModelYear", TruncateString(ItemDetail.ModelYear, 50))
                            AddText(Cmd, "@NetAmount", Con.DecimalToSting(ItemDetail.NetAmount))
                            AddText(Cmd, "@NetAmountACY", Con.DecimalToSting(ItemDetail.NetAmountACY))
                            AddText(Cmd, "@OrderDate", Con.DateToSting(ItemDetail.OrderDate))
                            AddText(Cmd, "@OrderNo", TruncateString(ItemDetail.OrderNo, 100))
                            AddText(Cmd, "@OwnerName", TruncateString(ItemDetail.OwnerName, 255))
                            AddText(Cmd, "@OwnerNo", TruncateString(ItemDetail.OwnerNo, 100))
                            AddText(Cmd, "@PartType", TruncateString(ItemDetail.PartType, 50))
                            ' For parts-sales invoices PickupDate holds the time the list was
                            ' fetched, because ParcaSatisFaturaListesi fills it with Now().
                            ' AktarIrsaliye shows it as description item 7.
                            AddText(Cmd, "@PickupDate", Con.DateToSting(ItemDetail.PickupDate))
                            AddText(Cmd, "@Plate", TruncateString(ItemDetail.Plate, 50))
                            AddText(Cmd, "@Portion", ItemDetail.Portion)
                            AddText(Cmd, "@PostingDate", Con.DateToSting(ItemDetail.PostingDate))
                            AddText(Cmd, "@PricePerUnit", Con.DecimalToSting(ItemDetail.PricePerUnit))
                            AddText(Cmd, "@PricePerUnitACY", Con.DecimalToSting(ItemDetail.PricePerUnitACY))
                            ' The list methods round Quantity to a whole number with CInt, half to
                            ' even: 2.5 is staged as 2 and 3.5 as 4. The note lines later take
                            ' this stored value as IRSHARMIKTAR.
                            AddText(Cmd, "@Quantity", ItemDetail.Quantity)
                            AddText(Cmd, "@ReasonForVat", TruncateString(ItemDetail.ReasonForVat, 255))
                            AddText(Cmd, "@SplitCode", TruncateString(ItemDetail.SplitCode, 50))
                            AddText(Cmd, "@SplitGroup", TruncateString(ItemDetail.SplitGroup, 50))
                            AddText(Cmd, "@SplitGroupText", TruncateString(ItemDetail.SplitGroupText, 500))
                            AddText(Cmd, "@TotalCost", Con.DecimalToSting(ItemDetail.TotalCost))
                            AddText(Cmd, "@TotalCostACY", Con.DecimalToSting(ItemDetail.TotalCostACY))
                            AddText(Cmd, "@TotalPrice", Con.DecimalToSting(ItemDetail.TotalPrice))
                            AddText(Cmd, "@TotalPriceACY", Con.DecimalToSting(ItemDetail.TotalPriceACY))
                            AddText(Cmd, "@UnitOfMeasureCode", TruncateString(ItemDetail.UnitOfMeasureCode, 50))
                            AddText(Cmd, "@UserID", TruncateString(ItemDetail.UserID, 100))
                            AddText(Cmd, "@VIN", TruncateString(ItemDetail.VIN, 50))
                            ' VatRatio is a whole number through the same CInt rounding and is
                            ' stored as the service sent it. The mapping of 6 to 20 happens only
                            ' when AktarIrsaliye builds the note, so TINVOICEDETAIL still holds 6
                            ' for such lines.
                            AddText(Cmd, "@VatRatio", ItemDetail.VatRatio)
                            AddText(Cmd, "@VehicleMakeCode", TruncateString(ItemDetail.VehicleMakeCode, 50))
                            AddText(Cmd, "@VehicleRegistrationDate", Con.DateToSting(ItemDetail.VehicleRegistrationDate))
                            Cmd.ExecuteNonQuery()
                        Next

                        ' Cleared so that no detail parameter is still bound when the header
                        ' parameters are added. Several names, such as @Area, @BranchCode and
                        ' @HeaderId, are used by both inserts.
                        Cmd.Parameters.Clear()
                        Cmd.CommandText = "INSERT INTO " & SirketName & "..TINVOICE (Area, BranchCode, CancelledDocumentNo, CreatedBy, CreatedDate, DetailRowCount, DocumentNo, Explanation, " +
                                                      "FiCancelDocumentNo, FiCancelMessage, FiDocumentNo, FiMessage, FiStatus, HeaderId, IntegrationKey, IsCancel, IsDelivered, IsEInvoice, " +
                                                      "IsMainRecord, IsReverseRecord, ItemRegisterNo, ModifiedBy, ModifiedDate, SourceCode) VALUES " +
                                                      "(@Area, @BranchCode, @CancelledDocumentNo, @CreatedBy, @CreatedDate, @DetailRowCount, @DocumentNo, @Explanation, " +
                                                      "@FiCancelDocumentNo, @FiCancelMessage, @FiDocumentNo, @FiMessage, @FiStatus, @HeaderId, @IntegrationKey, @IsCancel, @IsDelivered, @IsEInvoice, " +
                                                      "@IsMainRecord, @IsReverseRecord, @ItemRegisterNo, @ModifiedBy, @ModifiedDate, @SourceCode)"
                        ' Header text columns are mostly capped at 50, with Explanation,
                        ' FiCancelMessage and FiMessage at 500 and ModifiedBy at 100. For Area,
                        ' DocumentNo and IntegrationKey these caps differ from the detail insert,
                        ' so long values are cut at different points in the two tables.
                        AddText(Cmd, "@Area", TruncateString(item.Area, 50))
                        AddText(Cmd, "@BranchCode", TruncateString(item.BranchCode, 50))
                        AddText(Cmd, "@CancelledDocumentNo", TruncateString(item.CancelledDocumentNo, 50))
                        AddText(Cmd, "@CreatedBy", TruncateString(item.CreatedBy, 50))
                        AddText(Cmd, "@CreatedDate", Con.DateToSting(item.CreatedDate))
                        ' DetailRowCount is the header's own count from the service. The list
                        ' methods staged exactly that many details, so the stored count matches
                        ' the detail rows written for this HeaderId.
                        AddText(Cmd, "@DetailRowCount", item.DetailRowCount)
                        AddText(Cmd, "@DocumentNo", TruncateString(item.DocumentNo, 50))
                        AddText(Cmd, "@Explanation", TruncateString(item.Explanation, 500))
                        AddText(Cmd, "@FiCancelDocumentNo", TruncateString(item.FiCancelDocumentNo, 50))
                        AddText(Cmd, "@FiCancelMessage", TruncateString(item.FiCancelMessage, 500))
                        AddText(Cmd, "@FiDocumentNo", TruncateString(item.FiDocumentNo, 50))
                        AddText(Cmd, "@FiMessage", TruncateString(item.FiMessage, 500))
                        ' FiStatus is stored as the service sent it. The list methods return only
                        ' rows with FiStatus 1, so an invoice staged with any other value never
                        ' appears among the pending ones.
                        AddText(Cmd, "@FiStatus", item.FiStatus)
                        AddText(Cmd, "@HeaderId", TruncateString(item.HeaderId, 50))
                        AddText(Cmd, "@IntegrationKey", TruncateString(item.IntegrationKey, 50))
                        AddText(Cmd, "@IsCancel", item.IsCancel)
                        AddText(Cmd, "@IsDelivered", item.IsDelivered)
                        AddText(Cmd, "@IsEInvoice", item.IsEInvoice)
                        AddText(Cmd, "@IsMainRecord", item.IsMainRecord)
                        AddText(Cmd, "@IsReverseRecord", item.IsReverseRecord)
                        AddText(Cmd, "@ItemRegisterNo", item.ItemRegisterNo)
                        AddText(Cmd, "@ModifiedBy", TruncateString(item.ModifiedBy, 100))
                        AddText(Cmd, "@ModifiedDate", Con.DateToSting(item.ModifiedDate))
                        AddText(Cmd, "@SourceCode", TruncateString(item.SourceCode, 50))
                        ' The header insert is the last statement for an invoice. If it fails, the
                        ' rollback below undoes the details already inserted for it along with the
                        ' rest of the batch.
                        Cmd.ExecuteNonQuery()
                    End If
                Next
                ' Commit covers all invoices of the call together. An error on any one rolls back
                ' every invoice staged in this call.
                _Tran.Commit()
            Catch ex As Exception
                Hata(ex)
                Try
                    Hata(ex)
                    ' If Rollback itself throws, the Catch below logs that rollback error and
                    ' rethrows it. The caller then receives the rollback failure instead of the
                    ' original error, though the original is already in the log file.
                    _Tran.Rollback()
                    Throw
                Catch ex2 As Exception
                    Hata(ex2)
                    Throw
                End Try
            End Try
        Catch ex1 As Exception
            ' Errors raised before the transaction exists, such as a failed Open or
            ' BeginTransaction, reach only this handler and are logged and rethrown here.
            Hata(ex1)
            Throw
        Finally
            ' After a commit or rollback the connection is closed here, so AktarTemp never leaves
            ' Baglan open. The list methods differ: their query keeps it open until the next call.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Nothing is stored as "". Anything else goes through Convert.ToString, so booleans arrive as
    ''' "True" or "False" and numbers in the current culture.
    ''' </summary>
    Private Sub AddText(cmd As SqlCommand, name As String, value As Object)
        ' AddWithValue infers the SQL type from the .NET value, and the value here is always a
        ' String. Every parameter is therefore sent as nvarchar text, and SQL Server converts it
        ' to the target column type on insert.
        cmd.Parameters.AddWithValue(name, If(value Is Nothing, "", System.Convert.ToString(value)))
    End Sub
    ''' <summary>
    ''' Null or empty gives "". A value longer than maxLength keeps its first maxLength - 1
    ''' characters, so 120 characters with maxLength 100 give 99. A value of exactly maxLength is
    ''' kept whole. Apostrophes are removed after the cut, so the result can be shorter still.
    ''' </summary>
    Private Function TruncateString(value As String, maxLength As Integer) As String
        If String.IsNullOrEmpty(value) Then Return ""
        ' The length test runs before apostrophes are removed. A 100-character value with two
        ' apostrophes and maxLength 100 is kept whole, then comes back as 98 characters. With
        ' maxLength 1, any value of two or more characters comes back as "", because Substring(0,
        ' 0) is empty.
        Return If(value.Length > maxLength, value.Substring(0, maxLength - 1), value).Replace("'", "")
    End Function
    ''' <summary>
    ''' Fetches the branch's service invoices, stages the new ones, then returns the TINVOICE rows
    ''' with FiStatus 1 in the date range, newest first. The local query has no filter on invoice
    ''' kind, so rows staged by ParcaSatisFaturaListesi come back too. Errors are written to the log
    ''' file and rethrown.
    ''' </summary>
    Public Function ServisFaturaListesi(ByVal basTar As Date, ByVal bitTar As Date) As List(Of INVOICE)
        Try
            ' Login runs on every call, so credentials and branch are read from the stored
            ' settings each time. A changed password or branch takes effect on the next list call
            ' without a new instance.
            Login()
            Dim Response As New GetDataServiceInvoiceResponse
            Dim dataRequest As New DataRequest
            Dim sFaturalisteTemp As New List(Of INVOICE)
            Dim GetDataRequest As New GetDataServiceInvoice

            ' The branch code is the only filter sent to the service. basTar and bitTar are never
            ' sent; they filter only the local TINVOICE query below. Each call therefore fetches
            ' and stages whatever the service returns for the branch, regardless of the date
            ' range.
            dataRequest.BranchCode = ayarlar.BranchCode

            GetDataRequest.dataRequest = dataRequest
            GetDataRequest.userCredentialRequest = userrequest
            ' The call goes through kullanici, the instance's shared client. The credentials
            ' travel inside the request object itself rather than on the client.
            Response = kullanici.GetDataServiceInvoice(GetDataRequest)

            ' Data.Count > 0 guards the Data(0) reads below. When Data is empty nothing is staged,
            ' but the method still runs the local query and returns the invoices already pending
            ' from earlier calls.
            If Response.GetDataServiceInvoiceResult.Data.Count > 0 Then
                ' Staging goes through a separate instance with its own connection, so AktarTemp's
                ' open, close and transaction do not touch Baglan here.
                Dim _Man As New ManageInvoce

                sFaturalisteTemp.Clear()

                ' Only the first Data entry is read. Headers in any further entries are not
                ' staged.
                For i As Integer = 0 To Response.GetDataServiceInvoiceResult.Data(0).HeaderList.Length - 1
                    Dim D As FiDataHeaderResponseOfServiceInvoiceResponsedImvznxy = Response.GetDataServiceInvoiceResult.Data(0).HeaderList(i)
                    ' A new detail list per header, so each staged INVOICE owns its own list and
                    ' no details carry over from one header to the next.
                    Dim BufferDetails As New List(Of INVOICEDETAIL)

                    ' The loop runs to the header's DetailRowCount, not to Details.Length. Details
                    ' must hold at least that many rows, and any beyond it are not staged.
                    For i2 As Integer = 0 To D.DetailRowCount - 1
                        ' Numeric fields go through CDec and CInt. CInt rounds half to even, so a
                        ' Quantity of 2.5 becomes 2 and 3.5 becomes 4; DocumentLineNo, Portion and
                        ' VatRatio are rounded the same way. IntegrationKey is read through
                        ' ToString, so a detail whose IntegrationKey is Nothing throws here, and
                        ' the call fails before anything is staged.
                        BufferDetails.Add(New INVOICEDETAIL With {.AdviserName = D.Details(i2).AdviserName,
                                                            .AdvisorCode = D.Details(i2).AdvisorCode,
                                                            .AmountIncludingVAT = CDec(D.Details(i2).AmountIncludingVAT),
                                                            .AmountIncludingVATACY = CDec(D.Details(i2).AmountIncludingVATACY),
                                                            .Area = D.Details(i2).Area,
                                                            .BranchCode = D.Details(i2).BranchCode,
                                                            .CostPerUnit = CDec(D.Details(i2).CostPerUnit),
                                                            .CostPerUnitACY = CDec(D.Details(i2).CostPerUnitACY),
                                                            .CreationDate = D.Details(i2).CreationDate,
                                                            .Currency = D.Details(i2).Currency,
                                                            .CurrencyFactor = CDec(D.Details(i2).CurrencyFactor),
                                                            .CustomerVendorNo = D.Details(i2).CustomerVendorNo,
                                                            .CustomerVendorType = D.Details(i2).CustomerVendorType,
                                                            .DamageDocumentNo = D.Details(i2).DamageDocumentNo,
                                                            .DbName = D.Details(i2).DbName,
                                                            .DepartmentCode = D.Details(i2).DepartmentCode,
                                                            .DetailId = D.Details(i2).DetailId,
                                                            .DiscountAmount = CDec(D.Details(i2).DiscountAmount),
                                                            .DiscountAmountACY = CDec(D.Details(i2).DiscountAmountACY),
                                                            .DiscountRate = CDec(D.Details(i2).DiscountRate),
                                                            .DocumentLineNo = CInt(D.Details(i2).DocumentLineNo),
                                                            .DocumentNo = D.Details(i2).DocumentNo,
                                                            .FCCode = D.Details(i2).FCCode,
                                                            .HeaderId = D.Details(i2).HeaderId,
                                                            .ImporterCompany = D.Details(i2).ImporterCompany,
                                                            .ImporterOrderNo = D.Details(i2).ImporterOrderNo,
                                                            .IntegrationKey = D.Details(i2).IntegrationKey.ToString,
                                                            .InvoiceMileage = D.Details(i2).InvoiceMileage,
                                                            .IsCancel = D.Details(i2).IsCancel,
                                                            .IsEInvoice = D.Details(i2).IsEInvoice,
                                                            .IsGreyMarket = D.Details(i2).IsGreyMarket,
                                                            .IsReverseRecord = D.Details(i2).IsReverseRecord,
                                                            .IsTevkifat = D.Details(i2).IsTevkifat,
                                                            .IsWarrantySplit = D.Details(i2).IsWarrantySplit,
                                                            .ItemComment = D.Details(i2).ItemComment,
                                                            .ItemDescription = D.Details(i2).ItemDescription,
                                                            .ItemNo = D.Details(i2).ItemNo,
                                                            .LineType = D.Details(i2).LineType,
                                                            .MakeCode = D.Details(i2).MakeCode,
                                                            .ModelCode = D.Details(i2).ModelCode,
                                                            .ModelDescription = D.Details(i2).ModelDescription,
                                                            .ModelYear = D.Details(i2).ModelYear,
                                                            .NetAmount = CDec(D.Details(i2).NetAmount),
                                                            .NetAmountACY = CDec(D.Details(i2).NetAmountACY),
                                                            .OrderDate = D.Details(i2).OrderDate,
                                                            .OrderNo = D.Details(i2).OrderNo,
                                                            .OwnerName = D.Details(i2).OwnerName,
                                                            .OwnerNo = D.Details(i2).OwnerNo,
                                                            .PartType = D.Details(i2).PartType,
                                                            .PickupDate = D.Details(i2).PickupDate,
                                                            .Plate = D.Details(i2).Plate,
                                                            .Portion = CInt(D.Details(i2).Portion),
                                                            .PostingDate = D.Details(i2).PostingDate,
                                                            .PricePerUnit = CDec(D.Details(i2).PricePerUnit),
                                                            .PricePerUnitACY = CDec(D.Details(i2).PricePerUnitACY),
                                                            .Quantity = CInt(D.Details(i2).Quantity),
                                                            .ReasonForVat = D.Details(i2).ReasonForVat,
                                                            .SplitCode = D.Details(i2).SplitCode,
                                                            .SplitGroup = D.Details(i2).SplitGroup,
                                                            .SplitGroupText = D.Details(i2).SplitGroupText,
                                                            .TotalCost = CDec(D.Details(i2).TotalCost),
                                                            .TotalCostACY = CDec(D.Details(i2).TotalCostACY),
                                                            .TotalPrice = CDec(D.Details(i2).TotalPrice),
                                                            .TotalPriceACY = CDec(D.Details(i2).TotalPriceACY),
                                                            .UnitOfMeasureCode = D.Details(i2).UnitOfMeasureCode,
                                                            .UserID = D.Details(i2).UserID,
                                                            .VIN = D.Details(i2).VIN,
                                                            .VatRatio = CInt(D.Details(i2).VatRatio),
                                                            .VehicleMakeCode = D.Details(i2).VehicleMakeCode,
                                                            .VehicleRegistrationDate = D.Details(i2).VehicleRegistrationDate
                                                             })
                    Next

                    ' The header is built after its details so that Details can take the finished
                    ' BufferDetails list. IntegrationKey goes through ToString here too, so a
                    ' header whose IntegrationKey is Nothing fails the same way.
                    sFaturalisteTemp.Add(New INVOICE With {.Area = D.Area,
                                                            .BranchCode = D.BranchCode,
                                                            .CancelledDocumentNo = D.CancelledDocumentNo,
                                                            .CreatedBy = D.CreatedBy,
                                                            .CreatedDate = D.CreatedDate,
                                                            .DetailRowCount = D.DetailRowCount,
                                                            .DocumentNo = D.DocumentNo,
                                                            .Explanation = D.Explanation,
                                                            .FiCancelDocumentNo = D.FiCancelDocumentNo,
                                                            .FiCancelMessage = D.FiCancelMessage,
                                                            .FiDocumentNo = D.FiDocumentNo,
                                                            .FiMessage = D.FiMessage,
                                                            .FiStatus = D.FiStatus,
                                                            .HeaderId = D.HeaderId,
                                                            .IntegrationKey = D.IntegrationKey.ToString,
                                                            .IsCancel = D.IsCancel,
                                                            .IsDelivered = D.IsDelivered,
                                                            .IsEInvoice = D.IsEInvoice,
                                                            .IsMainRecord = D.IsMainRecord,
                                                            .IsReverseRecord = D.IsReverseRecord,
                                                            .ItemRegisterNo = D.ItemRegisterNo,
                                                            .ModifiedBy = D.ModifiedBy,
                                                            .ModifiedDate = D.ModifiedDate,
                                                            .SourceCode = D.SourceCode,
                                                            .Details = BufferDetails
                                                             })


                Next

                ' Staging runs before the local query, so invoices fetched in this call that
                ' arrive with FiStatus 1 are already in the returned list.
                _Man.AktarTemp(_Invioce:=sFaturalisteTemp)
            End If

            ' WhereTar stays empty when neither date is set, and the query then returns every
            ' pending row in the table.
            Dim WhereTar As String = ""
            ' Year 1 (an unset Date) or year 1900 means no bound on that side. The bounds are
            ' inclusive and go into the SQL as text from Con.DateToSting.
            If Not basTar.Year = 1 And Not basTar.Year = 1900 Then
                ' In VB, comparison binds tighter than Not, so each Not negates a whole year test.
                ' Any basTar in the year 1900, not only its first day, counts as no lower bound.
                ' The date text is joined into the SQL inside quotes rather than bound as a
                ' parameter.
                WhereTar += " AND CreatedDate >= '" & Con.DateToSting(basTar) & "'"
            End If
            If Not bitTar.Year = 1 And Not bitTar.Year = 1900 Then
                ' The upper bound is compared against the full CreatedDate value. Whether rows
                ' created later on the bitTar day are included depends on the time part that
                ' Con.DateToSting writes for bitTar.
                WhereTar += " AND CreatedDate <= '" & Con.DateToSting(bitTar) & "'"
            End If

            ' Baglan is reopened for the read. AktarTemp ran on a separate instance and has
            ' already committed, so the newly staged rows are visible here.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim _Command As New SqlCommand
            _Command.Connection = Baglan
            ' FiStatus 1 is the pending state listed here. AktarIrsaliye and
            ' AktarildiOlarakIsaretle set 4, which drops an invoice from this list. NOLOCK lets
            ' the read see rows another transaction has not yet committed.
            _Command.CommandText = "SELECT * FROM " & SirketName & "..TINVOICE WITH(NOLOCK) WHERE 1=1 AND FiStatus=1 " & If(WhereTar = "", "", WhereTar) & " ORDER BY CreatedDate desc"
            ' Fill on an already open connection leaves it open. Nothing in this method closes
            ' Baglan, so it stays open until the next method on this instance closes it on entry.
            Dim da As New SqlDataAdapter(_Command)
            Dim dt As New DataTable
            da.Fill(dt)

            Dim sFaturaListe As New List(Of INVOICE)
            ' Columns are read by name. If TINVOICE lacks any of these columns, the indexer throws
            ' ArgumentException, which Hata logs before the exception is rethrown to the caller.
            For i = 0 To dt.Rows.Count - 1
                ' DBNull becomes "", 0, False or 01.01.1900. The date reads the same whether the
                ' day or the month comes first.
                sFaturaListe.Add(New INVOICE _
                                  With {.Area = If(dt.Rows(i)("Area") Is DBNull.Value, "", dt.Rows(i)("Area").ToString),
                                          .BranchCode = If(dt.Rows(i)("BranchCode") Is DBNull.Value, "", dt.Rows(i)("BranchCode").ToString),
                                          .CancelledDocumentNo = If(dt.Rows(i)("CancelledDocumentNo") Is DBNull.Value, "", dt.Rows(i)("CancelledDocumentNo").ToString),
                                          .CreatedBy = If(dt.Rows(i)("CreatedBy") Is DBNull.Value, "", dt.Rows(i)("CreatedBy").ToString),
                                          .CreatedDate = If(dt.Rows(i)("CreatedDate") Is DBNull.Value, CDate("01.01.1900"), System.Convert.ToDateTime(dt.Rows(i)("CreatedDate"))),
                                          .DetailRowCount = If(dt.Rows(i)("DetailRowCount") Is DBNull.Value, 0, System.Convert.ToInt32(dt.Rows(i)("DetailRowCount"))),
                                          .DocumentNo = If(dt.Rows(i)("DocumentNo") Is DBNull.Value, "", dt.Rows(i)("DocumentNo").ToString),
                                          .Explanation = If(dt.Rows(i)("Explanation") Is DBNull.Value, "", dt.Rows(i)("Explanation").ToString),
                                          .FiCancelDocumentNo = If(dt.Rows(i)("FiCancelDocumentNo") Is DBNull.Value, "", dt.Rows(i)("FiCancelDocumentNo").ToString),
                                          .FiCancelMessage = If(dt.Rows(i)("FiCancelMessage") Is DBNull.Value, "", dt.Rows(i)("FiCancelMessage").ToString),
                                          .FiDocumentNo = If(dt.Rows(i)("FiDocumentNo") Is DBNull.Value, "", dt.Rows(i)("FiDocumentNo").ToString),
                                          .FiMessage = If(dt.Rows(i)("FiMessage") Is DBNull.Value, "", dt.Rows(i)("FiMessage").ToString),
                                          .FiStatus = If(dt.Rows(i)("FiStatus") Is DBNull.Value, 0, System.Convert.ToInt32(dt.Rows(i)("FiStatus"))),
                                          .HeaderId = If(dt.Rows(i)("HeaderId") Is DBNull.Value, "", dt.Rows(i)("HeaderId").ToString),
                                          .IntegrationKey = If(dt.Rows(i)("IntegrationKey") Is DBNull.Value, "", dt.Rows(i)("IntegrationKey").ToString),
                                          .IsCancel = If(dt.Rows(i)("IsCancel") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsCancel"))),
                                          .IsDelivered = If(dt.Rows(i)("IsDelivered") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsDelivered"))),
                                          .IsEInvoice = If(dt.Rows(i)("IsEInvoice") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsEInvoice"))),
                                          .IsMainRecord = If(dt.Rows(i)("IsMainRecord") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsMainRecord"))),
                                          .IsReverseRecord = If(dt.Rows(i)("IsReverseRecord") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsReverseRecord"))),
                                          .ItemRegisterNo = If(dt.Rows(i)("ItemRegisterNo") Is DBNull.Value, 0, System.Convert.ToInt32(dt.Rows(i)("ItemRegisterNo"))),
                                          .ModifiedBy = If(dt.Rows(i)("ModifiedBy") Is DBNull.Value, "", dt.Rows(i)("ModifiedBy").ToString),
                                          .ModifiedDate = If(dt.Rows(i)("ModifiedDate") Is DBNull.Value, CDate("01.01.1900"), System.Convert.ToDateTime(dt.Rows(i)("ModifiedDate"))),
                                          .SourceCode = If(dt.Rows(i)("SourceCode") Is DBNull.Value, "", dt.Rows(i)("SourceCode").ToString)
                                         })
            Next

            ' Only header fields are filled, and Details stays unset on the returned invoices. A
            ' caller that needs the lines must read them separately, as AktarIrsaliye does by
            ' HeaderId.
            Return sFaturaListe
        Catch ex As Exception
            ' The error is appended to the day's log file before Throw, without an argument,
            ' passes the same exception on with its original stack trace. If writing the log
            ' fails, Hata's own exception leaves instead.
            Hata(ex)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Same flow as ServisFaturaListesi for parts-sales invoices. It ends with the same local
    ''' query, so it returns every pending TINVOICE row in the range, not only parts sales.
    ''' </summary>
    Function ParcaSatisFaturaListesi(ByVal basTar As Date, ByVal bitTar As Date) As List(Of INVOICE)
        Try
            ' As in ServisFaturaListesi, Login refreshes userrequest and ayarlar.BranchCode before
            ' the request is built.
            Login()
            Dim Response As New GetDataPartsSalesInvoiceResponse
            Dim dataRequest As New DataRequest
            Dim sFaturalisteTemp As New List(Of INVOICE)

            Dim GetDataRequest As New GetDataPartsSalesInvoice

            dataRequest.BranchCode = ayarlar.BranchCode

            GetDataRequest.dataRequest = dataRequest
            GetDataRequest.userCredentialRequest = userrequest
            ' Only the operation differs from the service-invoice call. The same kind of
            ' DataRequest, carrying just the branch code, goes out with the same userrequest.
            Response = kullanici.GetDataPartsSalesInvoice(GetDataRequest)

            ' Same guard as in the service list: an empty Data stages nothing, but the pending
            ' rows already in TINVOICE are still returned.
            If Response.GetDataPartsSalesInvoiceResult.Data.Count > 0 Then
                Dim _Man As New ManageInvoce

                sFaturalisteTemp.Clear()

                For i As Integer = 0 To Response.GetDataPartsSalesInvoiceResult.Data(0).HeaderList.Length - 1
                    Dim D As FiDataHeaderResponseOfPartsSalesInvoiceResponsedImvznxy = Response.GetDataPartsSalesInvoiceResult.Data(0).HeaderList(i)
                    Dim BufferDetails As New List(Of INVOICEDETAIL)

                    ' As for service invoices, only the first Data entry's headers are read, and
                    ' the loop runs to each header's DetailRowCount rather than to Details.Length.
                    For i2 As Integer = 0 To D.DetailRowCount - 1
                        ' Fields not taken from the parts-sales response get fixed values: empty
                        ' text, 0, False, "0" for ReasonForVat, and Now() for PickupDate and
                        ' VehicleRegistrationDate. AktarIrsaliye therefore shows the fetch time as
                        ' description items 6 and 7 for these invoices, and their adviser,
                        ' importer order and owner items are empty. An empty CustomerVendorType is
                        ' replaced by 0.
                        BufferDetails.Add(New INVOICEDETAIL With {.AdviserName = "",
                                                            .AdvisorCode = "",
                                                            .AmountIncludingVAT = CDec(D.Details(i2).AmountIncludingVAT),
                                                            .AmountIncludingVATACY = CDec(D.Details(i2).AmountIncludingVATACY),
                                                            .Area = D.Details(i2).Area,
                                                            .BranchCode = D.Details(i2).BranchCode,
                                                            .CostPerUnit = CDec(D.Details(i2).CostPerUnit),
                                                            .CostPerUnitACY = CDec(D.Details(i2).CostPerUnitACY),
                                                            .CreationDate = D.Details(i2).CreationDate,
                                                            .Currency = D.Details(i2).Currency,
                                                            .CurrencyFactor = CDec(D.Details(i2).CurrencyFactor),
                                                            .CustomerVendorNo = D.Details(i2).CustomerVendorNo,
                                                            .CustomerVendorType = If(D.Details(i2).CustomerVendorType = "", 0, D.Details(i2).CustomerVendorType),
                                                            .DamageDocumentNo = "",
                                                            .DbName = D.Details(i2).DbName,
                                                            .DepartmentCode = D.Details(i2).DepartmentCode,
                                                            .DetailId = D.Details(i2).DetailId,
                                                            .DiscountAmount = CDec(D.Details(i2).DiscountAmount),
                                                            .DiscountAmountACY = CDec(D.Details(i2).DiscountAmountACY),
                                                            .DiscountRate = CDec(D.Details(i2).DiscountRate),
                                                            .DocumentLineNo = CInt(D.Details(i2).DocumentLineNo),
                                                            .DocumentNo = D.Details(i2).DocumentNo,
                                                            .FCCode = D.Details(i2).FCCode,
                                                            .HeaderId = D.Details(i2).HeaderId,
                                                            .ImporterCompany = "",
                                                            .ImporterOrderNo = "",
                                                            .IntegrationKey = D.Details(i2).IntegrationKey.ToString,
                                                            .InvoiceMileage = 0,
                                                            .IsCancel = D.Details(i2).IsCancel,
                                                            .IsEInvoice = D.Details(i2).IsEInvoice,
                                                            .IsGreyMarket = False,
                                                            .IsReverseRecord = D.Details(i2).IsReverseRecord,
                                                            .IsTevkifat = D.Details(i2).IsTevkifat,
                                                            .IsWarrantySplit = False,
                                                            .ItemComment = D.Details(i2).ItemComment,
                                                            .ItemDescription = D.Details(i2).ItemDescription,
                                                            .ItemNo = D.Details(i2).ItemNo,
                                                            .LineType = D.Details(i2).LineType,
                                                            .MakeCode = D.Details(i2).MakeCode,
                                                            .ModelCode = D.Details(i2).ModelCode,
                                                            .ModelDescription = "",
                                                            .ModelYear = D.Details(i2).ModelYear,
                                                            .NetAmount = CDec(D.Details(i2).NetAmount),
                                                            .NetAmountACY = CDec(D.Details(i2).NetAmountACY),
                                                            .OrderDate = D.Details(i2).OrderDate,
                                                            .OrderNo = D.Details(i2).OrderNo,
                                                            .OwnerName = "",
                                                            .OwnerNo = "",
                                                            .PartType = D.Details(i2).PartType,
                                                            .PickupDate = Now(),
                                                            .Plate = D.Details(i2).Plate,
                                                            .Portion = 0,
                                                            .PostingDate = D.Details(i2).PostingDate,
                                                            .PricePerUnit = CDec(D.Details(i2).PricePerUnit),
                                                            .PricePerUnitACY = CDec(D.Details(i2).PricePerUnitACY),
                                                            .Quantity = CInt(D.Details(i2).Quantity),
                                                            .ReasonForVat = "0",
                                                            .SplitCode = D.Details(i2).SplitCode,
                                                            .SplitGroup = D.Details(i2).SplitGroup,
                                                            .SplitGroupText = "",
                                                            .TotalCost = CDec(D.Details(i2).TotalCost),
                                                            .TotalCostACY = CDec(D.Details(i2).TotalCostACY),
                                                            .TotalPrice = CDec(D.Details(i2).TotalPrice),
                                                            .TotalPriceACY = CDec(D.Details(i2).TotalPriceACY),
                                                            .UnitOfMeasureCode = "",
                                                            .UserID = D.Details(i2).UserID,
                                                            .VIN = D.Details(i2).VIN,
                                                            .VatRatio = CInt(D.Details(i2).VatRatio),
                                                            .VehicleMakeCode = D.Details(i2).VehicleMakeCode,
                                                            .VehicleRegistrationDate = Now()
                                                             })
                    Next

                    ' The header mapping is field for field the same as for service invoices, so
                    ' staged headers of both kinds have the same shape in TINVOICE.
                    sFaturalisteTemp.Add(New INVOICE With {.Area = D.Area,
                                                            .BranchCode = D.BranchCode,
                                                            .CancelledDocumentNo = D.CancelledDocumentNo,
                                                            .CreatedBy = D.CreatedBy,
                                                            .CreatedDate = D.CreatedDate,
                                                            .DetailRowCount = D.DetailRowCount,
                                                            .DocumentNo = D.DocumentNo,
                                                            .Explanation = D.Explanation,
                                                            .FiCancelDocumentNo = D.FiCancelDocumentNo,
                                                            .FiCancelMessage = D.FiCancelMessage,
                                                            .FiDocumentNo = D.FiDocumentNo,
                                                            .FiMessage = D.FiMessage,
                                                            .FiStatus = D.FiStatus,
                                                            .HeaderId = D.HeaderId,
                                                            .IntegrationKey = D.IntegrationKey.ToString,
                                                            .IsCancel = D.IsCancel,
                                                            .IsDelivered = D.IsDelivered,
                                                            .IsEInvoice = D.IsEInvoice,
                                                            .IsMainRecord = D.IsMainRecord,
                                                            .IsReverseRecord = D.IsReverseRecord,
                                                            .ItemRegisterNo = D.ItemRegisterNo,
                                                            .ModifiedBy = D.ModifiedBy,
                                                            .ModifiedDate = D.ModifiedDate,
                                                            .SourceCode = D.SourceCode,
                                                            .Details = BufferDetails
                                                             })
                Next

                ' Staged through a fresh instance, as in the service list, so the transaction
                ' inside AktarTemp never touches this instance's Baglan.
                _Man.AktarTemp(_Invioce:=sFaturalisteTemp)
            End If
            Dim WhereTar As String = ""
            If Not basTar.Year = 1 And Not basTar.Year = 1900 Then
                WhereTar += " AND CreatedDate >= '" & Con.DateToSting(basTar) & "'"
            End If
            If Not bitTar.Year = 1 And Not bitTar.Year = 1900 Then
                WhereTar += " AND CreatedDate <= '" & Con.DateToSting(bitTar) & "'"
            End If

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim _Command As New SqlCommand
            _Command.Connection = Baglan
            ' This query is identical to the one in ServisFaturaListesi. A change to the pending
            ' filter, the date handling or the sort order has to be made in both methods, or their
            ' results drift apart.
            _Command.CommandText = "SELECT * FROM " & SirketName & "..TINVOICE WITH(NOLOCK) WHERE 1=1 AND FiStatus=1 " & If(WhereTar = "", "", WhereTar) & " ORDER BY CreatedDate desc"
            Dim da As New SqlDataAdapter(_Command)
            Dim dt As New DataTable
            ' As in the service list, Fill leaves Baglan open after the read.
            da.Fill(dt)

            Dim sFaturaListe As New List(Of INVOICE)
            For i = 0 To dt.Rows.Count - 1
                sFaturaListe.Add(New INVOICE _
                                  With {.Area = If(dt.Rows(i)("Area") Is DBNull.Value, "", dt.Rows(i)("Area").ToString),
                                          .BranchCode = If(dt.Rows(i)("BranchCode") Is DBNull.Value, "", dt.Rows(i)("BranchCode").ToString),
                                          .CancelledDocumentNo = If(dt.Rows(i)("CancelledDocumentNo") Is DBNull.Value, "", dt.Rows(i)("CancelledDocumentNo").ToString),
                                          .CreatedBy = If(dt.Rows(i)("CreatedBy") Is DBNull.Value, "", dt.Rows(i)("CreatedBy").ToString),
                                          .CreatedDate = If(dt.Rows(i)("CreatedDate") Is DBNull.Value, CDate("01.01.1900"), System.Convert.ToDateTime(dt.Rows(i)("CreatedDate"))),
                                          .DetailRowCount = If(dt.Rows(i)("DetailRowCount") Is DBNull.Value, 0, System.Convert.ToInt32(dt.Rows(i)("DetailRowCount"))),
                                          .DocumentNo = If(dt.Rows(i)("DocumentNo") Is DBNull.Value, "", dt.Rows(i)("DocumentNo").ToString),
                                          .Explanation = If(dt.Rows(i)("Explanation") Is DBNull.Value, "", dt.Rows(i)("Explanation").ToString),
                                          .FiCancelDocumentNo = If(dt.Rows(i)("FiCancelDocumentNo") Is DBNull.Value, "", dt.Rows(i)("FiCancelDocumentNo").ToString),
                                          .FiCancelMessage = If(dt.Rows(i)("FiCancelMessage") Is DBNull.Value, "", dt.Rows(i)("FiCancelMessage").ToString),
                                          .FiDocumentNo = If(dt.Rows(i)("FiDocumentNo") Is DBNull.Value, "", dt.Rows(i)("FiDocumentNo").ToString),
                                          .FiMessage = If(dt.Rows(i)("FiMessage") Is DBNull.Value, "", dt.Rows(i)("FiMessage").ToString),
                                          .FiStatus = If(dt.Rows(i)("FiStatus") Is DBNull.Value, 0, System.Convert.ToInt32(dt.Rows(i)("FiStatus"))),
                                          .HeaderId = If(dt.Rows(i)("HeaderId") Is DBNull.Value, "", dt.Rows(i)("HeaderId").ToString),
                                          .IntegrationKey = If(dt.Rows(i)("IntegrationKey") Is DBNull.Value, "", dt.Rows(i)("IntegrationKey").ToString),
                                          .IsCancel = If(dt.Rows(i)("IsCancel") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsCancel"))),
                                          .IsDelivered = If(dt.Rows(i)("IsDelivered") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsDelivered"))),
                                          .IsEInvoice = If(dt.Rows(i)("IsEInvoice") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsEInvoice"))),
                                          .IsMainRecord = If(dt.Rows(i)("IsMainRecord") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsMainRecord"))),
                                          .IsReverseRecord = If(dt.Rows(i)("IsReverseRecord") Is DBNull.Value, False, System.Convert.ToBoolean(dt.Rows(i)("IsReverseRecord"))),
                                          .ItemRegisterNo = If(dt.Rows(i)("ItemRegisterNo") Is DBNull.Value, 0, System.Convert.ToInt32(dt.Rows(i)("ItemRegisterNo"))),
                                          .ModifiedBy = If(dt.Rows(i)("ModifiedBy") Is DBNull.Value, "", dt.Rows(i)("ModifiedBy").ToString),
                                          .ModifiedDate = If(dt.Rows(i)("ModifiedDate") Is DBNull.Value, CDate("01.01.1900"), System.Convert.ToDateTime(dt.Rows(i)("ModifiedDate"))),
                                          .SourceCode = If(dt.Rows(i)("SourceCode") Is DBNull.Value, "", dt.Rows(i)("SourceCode").ToString)
                                         })
            Next

            Return sFaturaListe
        Catch ex As Exception
            Hata(ex)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Posts one staged invoice as a delivery note of type fistip, all inside one transaction on
    ''' Baglan. The steps run in this order: duplicate check, customer lookup or creation, stock and
    ''' service card creation, line building, header building, CreateIrsaliye, then FiStatus 4. It
    ''' reads ayarlar.BranchCode and userrequest but never calls Login, so Login or one of the list
    ''' methods must already have run on this instance. Errors inside the transaction are rolled
    ''' back, shown through Msg and turned into False rather than thrown.
    ''' </summary>
    Function AktarIrsaliye(ByVal HeaderId As String, DocumentNo As String, IrsAciklama As String, ByVal fistip As Integer) As Boolean
        Try
            ' One command carries every statement of the posting and is handed to each manager.
            ' Everything they write through it therefore shares the transaction assigned to it
            ' below.
            Dim CmGonder As New SqlCommand

            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            ' Reopening also ends any transaction an earlier call left on Baglan, so each posting
            ' starts with none.
            Baglan.Open()
            CmGonder.Connection = Baglan
            ' The managers receive CmGonder, which gets Tran assigned below.
            Dim ManIrsaliye As New Tfon.Data.Eta.Manage.ManageIrsaliye(CmGonder, MasterName, KulKod, KulSevNo)
            Dim ManIslemler As New Tfon.Data.Eta.Manage.ManageIslemler(CmGonder, MasterName, KulKod)
            ' bm is a separate ManageInvoce with its own connection. Every InsertLog call below
            ' therefore runs outside Tran, and its TBAGLANTI row stays even when Tran is rolled
            ' back.
            Dim bm As New ManageInvoce
            ' BilgiMerkezi supplies the PC name, MAC and IP address stamped onto every TBAGLANTI
            ' row this posting writes.
            Dim BilgiMerkezi As New Bilgiler
            ' Stays empty and is handed to the note header as its IRSTOPLAM list.
            Dim IrsaliyeListGrup As New List(Of Tfon.Data.Eta.Models.ModelIrsaliyeGrup.IRSFISTOPLAM)

            Dim Tran As SqlTransaction
            ' Tran must be assigned to CmGonder before any statement runs. SqlClient rejects
            ' commands on a connection with a pending local transaction when their Transaction
            ' property is unset.
            Tran = Baglan.BeginTransaction()
            CmGonder.Transaction = Tran

            Try
                CmGonder.Parameters.Clear()
                ' A Nothing HeaderId is looked up as "", so it matches only log rows that were
                ' written with an empty HeaderId.
                CmGonder.Parameters.AddWithValue("@HeaderId", If(HeaderId, ""))
                ' Only the delivery note row in TBAGLANTI for this HeaderId counts as already
                ' posted. The customer, stock and service card rows that InsertLog writes before
                ' the delivery note itself exists do not count.
                CmGonder.CommandText = "SELECT COUNT(*) FROM " & SirketName & "..TBAGLANTI WHERE TBAGIRSHEADERID=@HeaderId AND TBAGMODUL=" & Enums.Moduller.MODUL_IRSALIYE
                Dim kont As Integer = CmGonder.ExecuteScalar
                ' The duplicate path still commits, because the UPDATE to FiStatus 4 runs inside
                ' Tran. Without the commit the invoice would stay in the pending list. @HeaderId
                ' is cleared only after the UPDATE, since that statement still binds it.
                If kont > 0 Then
                    ' The notice uses the DocumentNo argument. Elsewhere the posting takes its
                    ' document number from the staged detail row, not from this parameter.
                    Msg.Mesaj(DocumentNo & " Nolu Fatura Daha Önce Aktarılmış ...", True)
                    CmGonder.CommandText = "UPDATE " & SirketName & "..TINVOICE SET FiStatus=4 WHERE HeaderId=@HeaderId"
                    CmGonder.ExecuteNonQuery()
                    CmGonder.Parameters.Clear()
                    Tran.Commit()
                    Return False
                End If

                Dim IrsGenelToplam As Decimal = 0
                Dim IrsGenelToplamNakit As Decimal = 0
                Dim IrsKdvHaricToplam As Decimal = 0
                Dim IrsKdvMatrahToplam As Decimal = 0
                Dim IrsKdvToplam As Decimal = 0
                Dim IrsAraToplam As Decimal = 0
                Dim IrsGenelToplamTL As Decimal = 0
                Dim GuncelTelNo As String = ""
                Dim GuncelMail As String = ""
                Dim GuncelCariAd As String = ""
                Dim KartTipi As Integer = 0
                Dim ToplamDoviz As Decimal = 0
                ' GuncelAdres and GuncelAdres2 are filled only in the card-creation branch. The
                ' note header reads Cust.Data(0).Address directly, uncut.
                Dim GuncelAdres As String = ""
                Dim GuncelAdres2 As String = ""
                Dim VergiNo As String = ""
                Dim TcknNo As String = ""
                ' IrsFisList receives exactly one header at the end. CreateIrsaliye is therefore
                ' handed a one-element list, and only its first result is checked.
                Dim IrsFisList As New List(Of Tfon.Data.Eta.Models.ModelIrsaliyeGrup.IRSFIS)
                Dim IrsHarList As New List(Of Tfon.Data.Eta.Models.ModelIrsaliyeGrup.IRSHAR)
                Dim AciklamalarList As New List(Of Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR)
                Dim CustReq As New CustomerDataRequest
                Dim Cust As New GetCustomerDataResponse
                Dim CustInfo As New CustomerDataResponse
                ' Details come in DocumentLineNo order, and row 0 supplies every invoice-level
                ' value used below. A HeaderId with no detail rows fails at dt2(0), which lands in
                ' the rollback path and returns False.
                CmGonder.CommandText = "SELECT * FROM " & SirketName & "..TINVOICEDETAIL WITH(NOLOCK) WHERE HeaderId=@HeaderId ORDER BY DocumentLineNo ASC"
                ' The adapter fills through CmGonder, which carries Tran, so this read runs inside
                ' the posting's transaction as SqlClient requires.
                Dim da As New SqlDataAdapter(CmGonder)
                Dim dt2 As New DataTable
                ' Fill leaves Baglan open, which the posting needs, since every later statement
                ' runs on the same connection and transaction.
                da.Fill(dt2)
                ' Clearing here lets the following statements bind their own parameters without
                ' clashing with @HeaderId.
                CmGonder.Parameters.Clear()

                ' The "DAHİLİ" customer gets a fixed tax number. That number is then mapped to a
                ' fixed card code and title below, before any CARKART search.
                If dt2(0)("CustomerVendorNo") = "DAHİLİ" Then
                    VergiNo = "5860112203"
                End If

                ' The service is called for the "DAHİLİ" number too. Whatever it returns still
                ' supplies the address, city, district and tax office on the note header, while
                ' the tax number set above is kept.
                CustReq.CustomerNo = dt2(0)("CustomerVendorNo")
                CustReq.BranchCode = ayarlar.BranchCode
                ' The customer is looked up by the customer number of row 0 and the branch from
                ' ayarlar.
                Cust = kullanici.GetCustomerData(CustReq, userrequest)

                ' The first non-empty phone wins, in the order Phone, MobilePhoneNo, HomePhoneNo,
                ' HomeMobilePhoneNo. Mail falls back from Mail to HomeMail. GuncelTelNo and
                ' GuncelMail start empty, so the first line of each chain always assigns.
                If Not Cust.Data Is Nothing Then
                    ' Cust.Data(0) is read whenever Data is not Nothing, so an empty Data array
                    ' throws here. Each field is read with ToString, so a phone or mail field that
                    ' is Nothing also throws; the posting then rolls back and returns False.
                    If GuncelTelNo = "" Then GuncelTelNo = Cust.Data(0).Phone.ToString
                    If GuncelTelNo = "" Then GuncelTelNo = Cust.Data(0).MobilePhoneNo.ToString
                    If GuncelTelNo = "" Then GuncelTelNo = Cust.Data(0).HomePhoneNo.ToString
                    If GuncelTelNo = "" Then GuncelTelNo = Cust.Data(0).HomeMobilePhoneNo.ToString

                    If GuncelMail = "" Then GuncelMail = Cust.Data(0).Mail.ToString
                    If GuncelMail = "" Then GuncelMail = Cust.Data(0).HomeMail.ToString

                    ' A 10-character TaxIdentityNo goes to VergiNo, unless VergiNo was already set
                    ' by the "DAHİLİ" case above. An 11-character one goes to TcknNo. Any other
                    ' length leaves both empty, which sends the customer to card creation.
                    If Cust.Data(0).TaxIdentityNo.Length = 10 Then If VergiNo = "" Then VergiNo = Cust.Data(0).TaxIdentityNo

                    ' This check is independent of the one above. A 10-character value sets
                    ' VergiNo, an 11-character one sets TcknNo even when VergiNo is already set
                    ' for "DAHİLİ", and a 9- or 12-character one sets neither.
                    If Cust.Data(0).TaxIdentityNo.Length = 11 Then TcknNo = Cust.Data(0).TaxIdentityNo

                    ' GuncelCariAd is still empty here, so the name always comes from the customer
                    ' data at this point. For the fixed tax number it is replaced by the preset
                    ' title further down.
                    If GuncelCariAd = "" Then
                        ' Names of 79 characters or more are cut to 79.
                        GuncelCariAd = If(Cust.Data(0).CustomerVendorName.ToString.Length >= 79, Cust.Data(0).CustomerVendorName.ToString.Substring(0, 79), Cust.Data(0).CustomerVendorName)
                    End If

                End If

                ' The lookup order is tax number first, then national ID. A customer with neither
                ' goes straight to card creation. When the lookup finds no row, ExecuteScalar
                ' gives Nothing, which VB compares equal to "", so the creation branch runs.
                Dim CariKod2 As String = ""
                If VergiNo <> "" Then
                    ' This fixed tax number skips the CARKART search and takes a preset card code
                    ' and title. Any other tax number is looked up by CARVERHESNO.
                    If VergiNo = "5860112203" Then
                        CariKod2 = "120 0002"
                        GuncelCariAd = "KÖPRÜLÜ OTO SERVİS TİCARET LTD. ŞTİ"
                    End If

                    If CariKod2 = "" Then
                        CmGonder.Parameters.AddWithValue("@VergiNo", VergiNo)
                        CmGonder.CommandText = "SELECT TOP 1 CARKOD FROM " & SirketName & "..CARKART WHERE CARVERHESNO=@VergiNo"
                        CariKod2 = CmGonder.ExecuteScalar
                        CmGonder.Parameters.Clear()
                    End If
                Else
                    If TcknNo <> "" Then
                        CmGonder.Parameters.AddWithValue("@TcknNo", TcknNo)
                        ' The national-ID path takes the card code from KIMLIKLER.KIMKOD. Card
                        ' creation below writes an identity row with KIMKOD set to the new code
                        ' and KIMMERNISNO to TcknNo, so a customer created once is found by the
                        ' same TcknNo on later postings. The tax path finds its cards through
                        ' CARVERHESNO in the same way.
                        CmGonder.CommandText = "SELECT TOP 1 KIMKOD FROM " & SirketName & "..KIMLIKLER WHERE KIMMERNISNO=@TcknNo"
                        CariKod2 = CmGonder.ExecuteScalar
                        CmGonder.Parameters.Clear()
                    End If
                End If

                '+++++++++++++++++++++++++++++++++ CARI KARTI YOKSA OLUŞTURALIM ++++++++++++++++++++++++++++++++++++++++++++++
                If CariKod2 = "" Then
                    ' The next customer code is the largest numeric remainder of the codes
                    ' starting with 120, plus one. The number goes back out without zero padding:
                    ' a highest code of "120 0457" gives "120 458". Every CARKOD starting with 120
                    ' must leave an integer once '120 ' is removed, or the CONVERT fails and the
                    ' whole posting rolls back.
                    CmGonder.CommandText = "DECLARE @CARKOD VARCHAR(40)=(SELECT MAX(CONVERT(INT,REPLACE(CARKOD,'120 ','')))+1 AS CARKOD FROM " & SirketName & "..CARKART  WHERE CARKOD LIKE '120%')
                                            SELECT '120 ' +@CARKOD"
                    CariKod2 = CmGonder.ExecuteScalar

                    If CariKod2 = "" Then Return False

                    Dim CariListGrup As New List(Of Tfon.Data.Eta.Models.ModelCariGrup.CARKART)
                    Dim AdresListGrup As New List(Of Tfon.Data.Eta.Models.ModelCariGrup.ADRESLER)
                    Dim KimlikListGrup As New List(Of Tfon.Data.Eta.Models.ModelCariGrup.KIMLIKLER)
                    ' Built on CmGonder like the other managers. The card, with its address and
                    ' identity rows, is therefore written inside Tran and disappears on rollback.
                    Dim ManageCari As New Tfon.Data.Eta.Manage.ManageCari(CmGonder, MasterName, KulKod)

                    ' Addresses over 80 characters are split into two 80-character fields: 130
                    ' characters become 80 and 50, and 200 become 80 and 80, with the last 40
                    ' dropped. The note header below still receives the whole, uncut address.
                    If Cust.Data IsNot Nothing AndAlso Cust.Data(0).Address.Length > 80 Then
                        GuncelAdres = Cust.Data(0).Address.Substring(0, 80)
                        GuncelAdres2 = Cust.Data(0).Address.Substring(80, Math.Min(80, Cust.Data(0).Address.Length - 80))
                    Else
                        ' An address of 80 characters or fewer is kept whole in ADRADRES1, with
                        ' ADRADRES2 left empty. Without customer data both are empty.
                        GuncelAdres = If(Cust.Data Is Nothing, "", Cust.Data(0).Address)
                    End If

                    ' The identity row is written even when TcknNo is empty, with KIMMERNISNO then
                    ' "".
                    KimlikListGrup.Add(New Tfon.Data.Eta.Models.ModelCariGrup.KIMLIKLER With {
                                       .KIMMODUL = 2,
                                       .KIMKONU = 1,
                                       .KIMKOD = CariKod2,
                                       .KIMITEMNO = 1,
                                       .KIMMERNISNO = TcknNo
                                       })

                    ' Phone and mail come from the fallback chains above, the country is fixed,
                    ' and city and district are empty when the lookup returned no data.
                    AdresListGrup.Add(New Tfon.Data.Eta.Models.ModelCariGrup.ADRESLER With {
                    .ADRMODUL = 2,
                    .ADRITEMNO = 1,
                    .ADRTIP = 1,
                    .ADRKOD1 = CariKod2,
                    .ADRADRES1 = GuncelAdres,
                    .ADRADRES2 = GuncelAdres2,
                    .ADRULKE = "TÜRKİYE",
                    .ADRIL = If(Cust.Data Is Nothing, "", Cust.Data(0).City),
                    .ADRILCE = If(Cust.Data Is Nothing, "", Cust.Data(0).District),
                    .ADRTEL1 = GuncelTelNo,
                    .ADREMAIL1 = GuncelMail
                    })

                    ' The card code also serves as accounting code and extra field 1. Address
                    ' number 1 is used for correspondence, invoice and delivery, matching
                    ' ADRITEMNO 1 above and IRSFISADRESNO 1 on the note. The e-invoice flag
                    ' follows the customer's EInvoice value.
                    CariListGrup.Add(New Tfon.Data.Eta.Models.ModelCariGrup.CARKART With {
                                          .CARKOD = CariKod2,
                                          .CARUNVAN = GuncelCariAd,
                                          .CARVERHESNO = VergiNo,
                                          .CARVERDAIRE = If(Cust.Data Is Nothing, "", Cust.Data(0).TaxOffice),
                                          .CAREFATFLAG = If(Cust.Data IsNot Nothing AndAlso Cust.Data(0).EInvoice = True, 1, 0),
                                          .CARSEVNO = KulSevNo,
                                          .CARCALFLAG = Tfon.Enums.Eta.CalFlag.BASILI,
                                          .CARYAZADRNO = 1,
                                          .CARFATADRNO = 1,
                                          .CARIRSADRNO = 1,
                                          .CARMUHKODU = CariKod2,
                                          .CAREKCHAR1 = CariKod2,
                                          .CARMUHTIPI = 3,
                                          .LISTADRESLER = AdresListGrup,
                                          .LISTKIMLIKLER = KimlikListGrup
                                          })

                    ' Logged under the invoice's HeaderId. Through the separate connection of bm
                    ' this row survives a rollback, but the duplicate check at the top ignores it.
                    ManageCari.InsertCari(CariListGrup)
                    bm.InsertLog(IrsGuid:=HeaderId, IrsEtaRefNo:=0, PcAdi:=BilgiMerkezi.PC_ADI,
                                     PcMac:=BilgiMerkezi.MACID, PcIp:=BilgiMerkezi.IPADRES,
                                     Modul:=Enums.Moduller.MODUL_CARI, KartKod:=CariKod2, Aciklama:="Cari Kartı Oluşturuldu.")
                End If
                '+++++++++++++++++++++++++++++++++ CARI KARTI YOKSA OLUŞTURALIM ++++++++++++++++++++++++++++++++++++++++++++++

                For i = 0 To dt2.Rows.Count - 1
                    ' LineType 2 is handled as a stock line (KartTipi 1) and LineType 1 as a
                    ' service line (KartTipi 2). KartTipi is not reset per row. A line of any
                    ' other type takes the previous row's KartTipi, or 0 when it is the first row.
                    If dt2(i)("LineType") = 2 Then
                        ' KartTipi is set before the card check, so a line whose stock card
                        ' already exists still gets KartTipi 1.
                        KartTipi = 1

                        '+++++++++++++++++++++++++++++++++ STOK KARTI YOKSA OLUŞTURALIM ++++++++++++++++++++++++++++++++++++++++++++++
                        CmGonder.Parameters.AddWithValue("@ItemNo", dt2(i)("ItemNo").ToString)
                        ' The count runs inside Tran, so a stock card created for an earlier line
                        ' of this invoice is already visible. Two lines with the same ItemNo
                        ' therefore create the card only once.
                        CmGonder.CommandText = "SELECT COUNT(*) FROM " & SirketName & "..STKKART WITH(NOLOCK) WHERE STKKOD=@ItemNo"
                        Dim KontrolStok As Integer = CmGonder.ExecuteScalar
                        CmGonder.Parameters.Clear()

                        If KontrolStok = 0 Then
                            Dim StokListGrup As New List(Of Tfon.Data.Eta.Models.ModelStokGrup.STKKART)
                            ' Built on CmGonder as well, so the stock card and its link rows
                            ' belong to Tran and are undone together on rollback.
                            Dim ManageStok As New Tfon.Data.Eta.Manage.ManageStok(CmGonder, MasterName, KulKod)

                            ' Item descriptions of 79 characters or more are cut to 79, here as on
                            ' the service cards and the note lines.
                            StokListGrup.Add(New Tfon.Data.Eta.Models.ModelStokGrup.STKKART With {
                                   .STKKOD = dt2(i)("ItemNo"),
                                   .STKCINSI = If(dt2(i)("ItemDescription").ToString.Length >= 79, dt2(i)("ItemDescription").ToString.Substring(0, 79), dt2(i)("ItemDescription").ToString),
                                   .STKCALFLAG = Enums.Eta.CalFlag.BASILI,
                                   .STKOZKOD4 = "PARÇA",
                                   .STKSEVNO = KulSevNo
                                   })
                            ManageStok.CreateStok(StokListGrup)
                            ' The log rows take HeaderId from the detail row rather than from the
                            ' parameter. The detail rows were selected by that parameter, so the
                            ' two match under the query's comparison.
                            bm.InsertLog(IrsGuid:=dt2(i)("HeaderId"), IrsEtaRefNo:=0, PcAdi:=BilgiMerkezi.PC_ADI,
                                     PcMac:=BilgiMerkezi.MACID, PcIp:=BilgiMerkezi.IPADRES,
                                     Modul:=Enums.Moduller.MODUL_STOK, KartKod:=dt2(i)("ItemNo"), Aciklama:="Stok Kartı Oluşturuldu.")

                            CmGonder.Parameters.Clear()
                            CmGonder.Parameters.AddWithValue("@ItemNo", dt2(i)("ItemNo").ToString)
                            ' Existing STKMUHBAGLANTI rows for this code are deleted first, so the
                            ' new stock card ends with exactly one link row, item 1. @ItemNo is
                            ' kept until after the INSERT, because both statements bind it.
                            CmGonder.CommandText = "DELETE FROM " & SirketName & "..STKMUHBAGLANTI WHERE SMBSTKKOD=@ItemNo"
                            CmGonder.ExecuteNonQuery()

                            ' The group code depends only on the item number. Codes starting with
                            ' "99" get the DIŞARDAN LR group and all others the plain group.
                            CmGonder.CommandText = "INSERT INTO " & SirketName & "..STKMUHBAGLANTI(SMBSTKKOD,SMBITEMNO,SMBDEPKOD,SMBGRPKOD,SMBFTNO,SMBMUHKOD1,SMBMUHKOD2,SMBMUHKOD3,SMBMUHKDVYUZ,SMBMUHTEVKOD) 
                                VALUES(@ItemNo,1,'','" & If(dt2(i)("ItemNo").ToString.StartsWith("99"), "BMW-PARÇA DIŞARDAN LR", "BMW-PARÇA") & "',0,'','','',0,'')"
                            ' Every link row gets item number 1, an empty depot, zero for SMBFTNO
                            ' and empty account codes. Only the group text varies, by item number
                            ' prefix.
                            CmGonder.ExecuteNonQuery()
                            CmGonder.Parameters.Clear()
                            bm.InsertLog(IrsGuid:=dt2(i)("HeaderId"), IrsEtaRefNo:=0, PcAdi:=BilgiMerkezi.PC_ADI,
                                     PcMac:=BilgiMerkezi.MACID, PcIp:=BilgiMerkezi.IPADRES,
                                     Modul:=Enums.Moduller.MODUL_MUHASEBE_BAGLANTI, KartKod:=dt2(i)("ItemNo"), Aciklama:="Stok Kartı Muhasebe Bağlantısı Oluşturuldu.")
                        End If
                        '+++++++++++++++++++++++++++++++++ STOK KARTI YOKSA OLUŞTURALIM ++++++++++++++++++++++++++++++++++++++++++++++
                    ElseIf dt2(i)("LineType") = 1 Then
                        ' As in the stock path, KartTipi is set before the card check, so existing
                        ' service cards still give KartTipi 2.
                        KartTipi = 2

                        '+++++++++++++++++++++++++++++++++ HIZMET KARTI YOKSA OLUŞTURALIM ++++++++++++++++++++++++++++++++++++++++++++++
                        CmGonder.Parameters.AddWithValue("@ItemNo", dt2(i)("ItemNo").ToString)
                        ' This check also runs inside Tran, so repeated service codes within one
                        ' invoice create a single card.
                        CmGonder.CommandText = "SELECT COUNT(*) FROM " & SirketName & "..HIZMET WITH(NOLOCK) WHERE HIZKOD=@ItemNo"
                        Dim Kontrol As Integer = CmGonder.ExecuteScalar
                        CmGonder.Parameters.Clear()

                        ' Service cards are created with a fixed accounting code, and both log
                        ' rows are written under the line's HeaderId.
                        If Kontrol = 0 Then
                            Dim HizmetListGrup As New List(Of Tfon.Data.Eta.Models.ModelHizmetGrup.HIZMET)
                            Dim ManageHizmet As New Tfon.Data.Eta.Manage.ManageHizmet(CmGonder, MasterName, KulKod)

                            HizmetListGrup.Add(New Tfon.Data.Eta.Models.ModelHizmetGrup.HIZMET With {
                                   .HIZKOD = dt2(i)("ItemNo"),
                                   .HIZADI = If(dt2(i)("ItemDescription").ToString.Length >= 79, dt2(i)("ItemDescription").ToString.Substring(0, 79), dt2(i)("ItemDescription").ToString),
                                   .HIZMUHKOD = "600 04 01 01"
                                   })
                            ' The service card's name is the item description cut to 79
                            ' characters, and it carries the fixed account code set above.
                            ' InsertHizmet writes through CmGonder inside Tran.
                            ManageHizmet.InsertHizmet(HizmetListGrup)
                            bm.InsertLog(IrsGuid:=dt2(i)("HeaderId"), IrsEtaRefNo:=0, PcAdi:=BilgiMerkezi.PC_ADI,
                                     PcMac:=BilgiMerkezi.MACID, PcIp:=BilgiMerkezi.IPADRES,
                                     Modul:=Enums.Moduller.MODUL_HIZMET, KartKod:=dt2(i)("ItemNo"), Aciklama:="Hizmet Kartı Oluşturuldu.")

                            ' Unlike the stock path, no STKMUHBAGLANTI statement runs for
                            ' services. The account code sits on the card as HIZMUHKOD, and this
                            ' second log row records the link under MODUL_MUHASEBE_BAGLANTI.
                            bm.InsertLog(IrsGuid:=dt2(i)("HeaderId"), IrsEtaRefNo:=0, PcAdi:=BilgiMerkezi.PC_ADI,
                                     PcMac:=BilgiMerkezi.MACID, PcIp:=BilgiMerkezi.IPADRES,
                                     Modul:=Enums.Moduller.MODUL_MUHASEBE_BAGLANTI, KartKod:=dt2(i)("ItemNo"), Aciklama:="Hizmet Kartı Muhasebe Bağlantısı Oluşturuldu.")
                        End If
                        '+++++++++++++++++++++++++++++++++ HIZMET KARTI YOKSA OLUŞTURALIM ++++++++++++++++++++++++++++++++++++++++++++++
                    End If

                    ' Running totals, read by what they add rather than by their names.
                    ' IrsKdvHaricToplam and IrsKdvToplam both add NetAmountACY. IrsKdvMatrahToplam
                    ' adds the VAT part, AmountIncludingVATACY minus NetAmountACY. IrsAraToplam
                    ' adds AmountIncludingVATACY, and IrsGenelToplamTL adds the plain
                    ' AmountIncludingVAT. Example line with net 100 and 120 including VAT: 100,
                    ' 20, 100 and 120 respectively.
                    IrsGenelToplam = IrsGenelToplam + CDec(dt2(i)("TotalPriceACY"))
                    IrsGenelToplamNakit = IrsGenelToplamNakit + CDec(dt2(i)("DiscountAmountACY"))
                    IrsKdvHaricToplam = IrsKdvHaricToplam + CDec(dt2(i)("NetAmountACY"))
                    IrsKdvMatrahToplam = IrsKdvMatrahToplam + CDec(dt2(i)("AmountIncludingVATACY") - dt2(i)("NetAmountACY"))
                    IrsKdvToplam = IrsKdvToplam + CDec(dt2(i)("NetAmountACY"))
                    IrsAraToplam = IrsAraToplam + CDec(dt2(i)("AmountIncludingVATACY"))
                    IrsGenelToplamTL = IrsGenelToplamTL + CDec(dt2(i)("AmountIncludingVAT"))

                    ' Amounts ending in ACY fill the main amount fields, and the plain amounts
                    ' fill the DOV fields. The VAT ratio 6 is written as 20 and any other ratio
                    ' unchanged. The net price applies the discount rate: 250 at 10 percent gives
                    ' 225. IRSHARKDVTUTAR is the amount including VAT minus the net amount.
                    ' Tevkifat lines get the text "603" and the ratio 70. Lines reference
                    ' CariKod2, so the customer card has to be settled before this loop.
                    IrsHarList.Add(New Tfon.Data.Eta.Models.ModelIrsaliyeGrup.IRSHAR With {
                                              .IRSHARTAR = dt2(i)("PostingDate"),
                                              .IRSHARCARKOD = CariKod2,
                                              .IRSHARSTKKOD = dt2(i)("ItemNo"),
                                              .IRSHARSTKCINS = If(dt2(i)("ItemDescription").ToString.Length >= 79, dt2(i)("ItemDescription").ToString.Substring(0, 79), dt2(i)("ItemDescription").ToString),
                                              .IRSHARSTKBRM = "ADET",
                                              .IRSHARMIKTAR = dt2(i)("Quantity"),
                                              .IRSHARFIYAT = dt2(i)("PricePerUnitACY"),
                                              .IRSHARTUTAR = dt2(i)("TotalPriceACY"),
                                              .IRSHARDOVTUTAR = dt2(i)("TotalPrice"),
                                              .IRSHARKDVYUZ = If(CDec(dt2(i)("VatRatio")) = 6, 20, CDec(dt2(i)("VatRatio"))),
                                              .IRSHARISKYUZ1 = dt2(i)("DiscountRate"),
                                              .IRSHARISKYTUT1 = dt2(i)("DiscountAmountACY"),
                                              .IRSHARTOPLAMIND = dt2(i)("DiscountAmountACY"),
                                              .IRSHARKDVMATRAH = dt2(i)("NetAmountACY"),
                                              .IRSHARKDVTUTAR = (dt2(i)("AmountIncludingVATACY") - dt2(i)("NetAmountACY")),
                                              .IRSHARTOPLAMTUT = dt2(i)("AmountIncludingVATACY"),
                                              .IRSHARNETTUTAR = dt2(i)("NetAmountACY"),
                                              .IRSHARNETFIYAT = dt2(i)("PricePerUnitACY") * (1 - (dt2(i)("DiscountRate") / 100)),
                                              .IRSHARDOVFIYAT = dt2(i)("PricePerUnit"),
                                              .IRSHARDOVKOD = dt2(i)("Currency"),
                                              .IRSHARDOVKUR = dt2(i)("CurrencyFactor"),
                                              .IRSHAREFATFLAG = If(CBool(dt2(i)("IsEInvoice")), 1, 0),
                                              .IRSHAREKCHAR1 = If(CBool(dt2(i)("IsTevkifat")), "603", ""),
                                              .IRSHAREKORAN1 = If(CBool(dt2(i)("IsTevkifat")), 70, 0),
                                              .IRSHARKODTIP = KartTipi
                                              })
                Next

                ' This is given Islemler.Command rather than CmGonder, so its reads are not run
                ' through Tran.
                Dim fTip As New Tfon.Data.Eta.Manage.ManageFisTip(Islemler.Command, fistip, Enums.Moduller.MODUL_IRSALIYE, MasterName)
                Dim par As TfonCommon.Tfon.Data.Eta.Models.MdlFisTip.IrsaliyeGenel = fTip.ParamFisTip().IrsaliyeGenel
                Dim sir As TfonCommon.Tfon.Data.Eta.Models.MdlFisTip.Irsaliye = fTip.ParamFisTip().Irsaliye

                ' Description lines for the note, numbered 1 and 3 to 16, all taken from detail
                ' row 0.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                              .ACIKMODUL = 6,
                                              .ACIKKONU = 1,
                                              .ACIKTIP = 2,
                                              .ACIKKOD = "",
                                              .ACIKREFNO = 0,
                                              .ACIKITEMNO = 1,
                                              .ACIKDETAY = dt2(0)("Plate")
                                               })

                ' Make and model codes are joined with no separator, then a space before the model
                ' description. Make "X", model "123" and description "ABC" give "X123 ABC".
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                               .ACIKMODUL = 6,
                                               .ACIKKONU = 1,
                                               .ACIKTIP = 2,
                                               .ACIKKOD = "",
                                               .ACIKREFNO = 0,
                                               .ACIKITEMNO = 3,
                                               .ACIKDETAY = dt2(0)("VehicleMakeCode") & dt2(0)("ModelCode") & " " & dt2(0)("ModelDescription")
                                                })

                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                               .ACIKMODUL = 6,
                                               .ACIKKONU = 1,
                                               .ACIKTIP = 2,
                                               .ACIKKOD = "",
                                               .ACIKREFNO = 0,
                                               .ACIKITEMNO = 4,
                                               .ACIKDETAY = dt2(0)("OrderDate")
                                                })

                ' Item 5 is the phone chosen by the fallback chain; it is empty when the customer
                ' lookup returned no data.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                        .ACIKMODUL = 6,
                                        .ACIKKONU = 1,
                                        .ACIKTIP = 2,
                                        .ACIKKOD = "",
                                        .ACIKREFNO = 0,
                                        .ACIKITEMNO = 5,
                                        .ACIKDETAY = GuncelTelNo
                                        })

                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                          .ACIKMODUL = 6,
                                          .ACIKKONU = 1,
                                          .ACIKTIP = 2,
                                          .ACIKKOD = "",
                                          .ACIKREFNO = 0,
                                          .ACIKITEMNO = 6,
                                          .ACIKDETAY = dt2(0)("VehicleRegistrationDate")
                                          })

                ' For parts-sales invoices this is the fetch time staged by
                ' ParcaSatisFaturaListesi, and item 6 likewise shows that time as the registration
                ' date.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                          .ACIKMODUL = 6,
                                          .ACIKKONU = 1,
                                          .ACIKTIP = 2,
                                          .ACIKKOD = "",
                                          .ACIKREFNO = 0,
                                          .ACIKITEMNO = 7,
                                          .ACIKDETAY = dt2(0)("PickupDate")
                                          })

                ' Mileage is shown without decimals, with grouping from the current culture:
                ' 123456 becomes "123,456" or "123.456".
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                          .ACIKMODUL = 6,
                                          .ACIKKONU = 1,
                                          .ACIKTIP = 2,
                                          .ACIKKOD = "",
                                          .ACIKREFNO = 0,
                                          .ACIKITEMNO = 8,
                                          .ACIKDETAY = CDec(dt2(0)("InvoiceMileage")).ToString("n0")
                                          })

                ' AdviserName is staged as "" for parts-sales invoices, so item 9 is empty for
                ' them.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 9,
                                         .ACIKDETAY = dt2(0)("AdviserName")
                                         })

                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 10,
                                         .ACIKDETAY = dt2(0)("VIN")
                                         })

                ' ImporterOrderNo is likewise "" for parts-sales invoices, so item 11 is empty for
                ' them.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 11,
                                         .ACIKDETAY = dt2(0)("ImporterOrderNo")
                                         })

                ' OrderNo and SplitCode are joined with one space: "A100" and "14" give "A100 14".
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 12,
                                         .ACIKDETAY = dt2(0)("OrderNo") & " " & dt2(0)("SplitCode")
                                         })

                ' The customer number is shown with a "KOP" prefix, added only when it is not
                ' already there.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 13,
                                         .ACIKDETAY = If(dt2(0)("CustomerVendorNo").ToString.StartsWith("KOP") = True, dt2(0)("CustomerVendorNo"), "KOP" & dt2(0)("CustomerVendorNo"))
                                         })

                ' Item 14 takes DocumentNo from detail row 0, not from the DocumentNo argument.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 14,
                                         .ACIKDETAY = dt2(0)("DocumentNo")
                                         })

                ' OwnerName is "" for parts-sales invoices, so item 15 is empty for them.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 15,
                                         .ACIKDETAY = dt2(0)("OwnerName")
                                         })

                ' IrsAciklama feeds item 16 only for split codes 14 and 15, cut to 79 characters.
                ' It also fills the header's three text fields for codes 14, 15, 21 and 96, cut
                ' into 80-character pieces: 200 characters become 80, 80 and 40, and anything past
                ' 240 is dropped. If evaluates only the chosen branch, so a Nothing IrsAciklama
                ' throws only when the split code selects it.
                AciklamalarList.Add(New Tfon.Data.Eta.Models.ModelAciklamalarGrup.ACIKLAMALAR With {
                                         .ACIKMODUL = 6,
                                         .ACIKKONU = 1,
                                         .ACIKTIP = 2,
                                         .ACIKKOD = "",
                                         .ACIKREFNO = 0,
                                         .ACIKITEMNO = 16,
                                         .ACIKDETAY = If(dt2(0)("SplitCode") = "14" Or dt2(0)("SplitCode") = "15", If(IrsAciklama.Length >= 79, IrsAciklama.Substring(0, 79), IrsAciklama), "")
                                         })

                ' The stored IsTevkifat text must read as a Boolean ("True" or "False"). Other
                ' text throws and rolls the posting back.
                Dim _TevkifatFlag As Boolean = dt2(0)("IsTevkifat").ToString.Trim
                ' The header takes every per-invoice value from detail row 0: date, time,
                ' currency, rate, VAT ratio, cancel flag and split code. Totals map by content.
                ' KDVMATRAHI and ARATOPLAM get the net sum, KDVTUTARI the VAT sum, GENTOPLAM the
                ' sum including VAT, and GENDOVTOP the non-ACY sum including VAT.
                IrsFisList.Add(New Tfon.Data.Eta.Models.ModelIrsaliyeGrup.IRSFIS With {
                                              .IRSFISREFNO = 0,
                                              .IRSFISKAYNAK = 6,
                                              .IRSFISTAR = dt2(0)("PostingDate"),
                                              .IRSFISTIPI = fistip,
                                              .IRSFISCARKOD = CariKod2,
                                              .IRSFISCARUNVAN = GuncelCariAd,
                                              .IRSFISADRESNO = 1,
                                              .IRSFISFATKONT = 1,
                                              .IRSFISTEVKIFATFLAG = If(_TevkifatFlag = True, 1, 0),
                                              .IRSFISACIKLAMA1 = If(dt2(0)("SplitCode") = "14" Or dt2(0)("SplitCode") = "15" Or dt2(0)("SplitCode") = "21" Or dt2(0)("SplitCode") = "96", If(IrsAciklama.Length > 80, IrsAciklama.Substring(0, 80), IrsAciklama), ""),
                                              .IRSFISACIKLAMA2 = If(dt2(0)("SplitCode") = "14" Or dt2(0)("SplitCode") = "15" Or dt2(0)("SplitCode") = "21" Or dt2(0)("SplitCode") = "96", If(IrsAciklama.Length > 80, IrsAciklama.Substring(80, Math.Min(80, IrsAciklama.Length - 80)), ""), ""),
                                              .IRSFISACIKLAMA3 = If(dt2(0)("SplitCode") = "14" Or dt2(0)("SplitCode") = "15" Or dt2(0)("SplitCode") = "21" Or dt2(0)("SplitCode") = "96", If(IrsAciklama.Length > 160, IrsAciklama.Substring(160, Math.Min(80, IrsAciklama.Length - 160)), ""), ""),
                                              .IRSFISADRES1 = If(Cust.Data Is Nothing, "", Cust.Data(0).Address),
                                              .IRSFISULKE = "TÜRKİYE",
                                              .IRSFISIL = If(Cust.Data Is Nothing, "", Cust.Data(0).City),
                                              .IRSFISILCE = If(Cust.Data Is Nothing, "", Cust.Data(0).District),
                                              .IRSFISVERDAIRE = If(Cust.Data Is Nothing, "", Cust.Data(0).TaxOffice),
                                              .IRSFISVERHESNO = VergiNo,
                                              .IRSFISTCKIMLIKNO = TcknNo,
                                              .IRSFISSAAT = CDate(dt2(0)("PostingDate")).ToString("HH:mm"),
                                              .IRSFISHAZKOD = Islemler.KulKod,
                                              .IRSFISKDVORANI = If(CDec(dt2(0)("VatRatio")) = 6, 20, CDec(dt2(0)("VatRatio"))),
                                              .IRSFISMALTOP = IrsGenelToplam,
                                              .IRSFISBRUTTOPLAM = IrsGenelToplam,
                                              .IRSFISKDVMATRAHI = IrsKdvHaricToplam,
                                              .IRSFISKDVTUTARI = IrsKdvMatrahToplam,
                                              .IRSFISARATOPLAM = IrsKdvToplam,
                                              .IRSFISGENTOPLAM = IrsAraToplam,
                                              .IRSFISGENDOVTOP = IrsGenelToplamTL,
                                              .IRSFISDOVTAR = dt2(0)("PostingDate"),
                                              .IRSFISDOVKOD = dt2(0)("Currency"),
                                              .IRSFISDOVTUR = "BORUSAN",
                                              .IRSFISDOVKUR = dt2(0)("CurrencyFactor"),
                                              .IRSFISIPTALFLAG = dt2(0)("IsCancel"),
                                              .IRSFISSEVNO = KulSevNo,
                                              .IRSHAREKET = IrsHarList,
                                              .IRSTOPLAM = IrsaliyeListGrup,
                                              .IRSACIKLAMALAR = AciklamalarList
                                              })

                Dim GelenIrsaliyeList As New List(Of Tfon.Data.Eta.Manage.ManageIrsaliye.Result)

                ' CreateIrsaliye writes through CmGonder inside Tran. An empty result list makes
                ' GelenIrsaliyeList(0) throw, which rolls back the whole posting, including the
                ' customer, stock and service cards created above.
                GelenIrsaliyeList = ManIrsaliye.CreateIrsaliye(SirketName, IrsFisList)
                ' Only the first result is checked. When RefNo is positive, the note is logged
                ' with that RefNo and the invoice moves to FiStatus 4. Otherwise the transaction
                ' still commits and the method returns True, but the invoice stays pending.
                If GelenIrsaliyeList(0).RefNo > 0 Then
                    ' This row commits at once on bm's connection, before Tran does. If anything
                    ' fails between here and the commit, the row stays while the note is rolled
                    ' back, and the next call for this HeaderId takes the duplicate path.
                    bm.InsertLog(IrsGuid:=HeaderId, IrsEtaRefNo:=GelenIrsaliyeList(0).RefNo, PcAdi:=BilgiMerkezi.PC_ADI,
                                 PcMac:=BilgiMerkezi.MACID, PcIp:=BilgiMerkezi.IPADRES,
                                 Modul:=Enums.Moduller.MODUL_IRSALIYE, KartKod:="", Aciklama:="İrsaliye Fişi Oluşturuldu.")

                    CmGonder.Parameters.Clear()
                    ' Parameters were cleared after the detail read, so @HeaderId has to be bound
                    ' again for this UPDATE.
                    CmGonder.Parameters.AddWithValue("@HeaderId", If(HeaderId, ""))
                    CmGonder.CommandText = "UPDATE " & SirketName & "..TINVOICE SET FiStatus=4 WHERE HeaderId=@HeaderId"
                    ' The UPDATE runs in Tran and commits with the note, so the note and FiStatus
                    ' 4 become visible together.
                    CmGonder.ExecuteNonQuery()
                    CmGonder.Parameters.Clear()
                End If

                ' The commit makes the created cards, link rows, note and status change durable in
                ' one step.
                Tran.Commit()
                Return True
            Catch ex As Exception
                ' A failing rollback is ignored, so the message shows the original error.
                Try
                    ' Rollback undoes everything written through CmGonder: cards, link rows, the
                    ' note and the status update.
                    Tran.Rollback()
                Catch ex_Roll As Exception
                End Try

                ' The connection is closed here so the next method starts from a fresh Open.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Msg.Hata(ex)
                Return False
            End Try
        Catch ex As Exception
            ' Errors thrown before the inner Try, such as a failed Open, BeginTransaction or
            ' manager construction, are rethrown to the caller instead of becoming False.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Marks an invoice as transferred without posting anything, matching both HeaderId and
    ''' DocumentNo. It returns True even when no row matched. Any error gives False and is not
    ''' logged.
    ''' </summary>
    Function AktarildiOlarakIsaretle(ByVal HeaderId As String, DocumentNo As String) As Boolean
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            ' Opened fresh, which also ends any transaction an earlier call left on this
            ' instance's connection.
            Baglan.Open()
            Dim CmGonder As New SqlCommand
            CmGonder.Connection = Baglan

            ' Both values must match, so a correct HeaderId paired with a different DocumentNo
            ' updates nothing. Nothing arguments are compared as "".
            CmGonder.CommandText = "UPDATE " & SirketName & "..TINVOICE SET FiStatus=4 WHERE HeaderId=@HeaderId AND DocumentNo=@DocumentNo"
            CmGonder.Parameters.AddWithValue("@HeaderId", If(HeaderId, ""))
            CmGonder.Parameters.AddWithValue("@DocumentNo", If(DocumentNo, ""))
            ' Runs without a transaction and commits at once. Baglan stays open after return until
            ' the next method closes it on entry.
            CmGonder.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            ' The connection is left in whatever state the error left it; the next method on this
            ' instance closes and reopens it.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Appends the error to a per-day file named yyyy_MM_dd.tfon in a log folder under
    ''' Application.StartupPath, creating the folder on first use. Each entry holds the time, the
    ''' machine name, the message and the stack trace. A failure to write is rethrown to the caller.
    ''' </summary>
    Public Sub Hata(ByVal ex2 As Exception)
        Try
            ' A missing folder is created on any call, so a folder removed while the program runs
            ' is recreated at the next error.
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\BorusanServicesLog") = True Then
            Else
                My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "\BorusanServicesLog")
            End If

            Dim day = Now.ToString("yyyy_MM_dd")
            ' Each entry holds the time as day.month.year and hours:minutes:seconds, then " - "
            ' and the machine name, then the message and the stack trace, each on its own line. An
            ' exception without a stack trace leaves that line empty.
            Dim strHata = Now.ToString("dd.MM.yyyy HH:mm:ss") & " - " & My.Computer.Name & vbNewLine & ex2.Message & vbNewLine & ex2.StackTrace & vbNewLine
            ' WriteAllText with append True adds the entry to the end of the day's file and
            ' creates the file on the first error of that day.
            My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\BorusanServicesLog\" & Now.ToString("yyyy_MM_dd") & ".tfon", strHata, True)
        Catch ex As Exception
            ' A write failure, such as a folder the process cannot write to, reaches the caller.
            ' The list methods then report the logging error rather than their own.
            Throw ex
        End Try
    End Sub
End Class
End Namespace
