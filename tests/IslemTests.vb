''' <summary>Listele, selection, Aktar, Aktarıldı and auto refresh, through FrmIrsaliyeAktar as the start creates it.</summary>
<Collection("Veritabani")>
Public Class IslemTests
    Inherits Ortam

    ''' <summary>
    ''' Every test starts from emptied tables through Temizle. The session values are already set by
    ''' the Ortam shared constructor, which runs before this instance constructor.
    ''' </summary>
    Public Sub New()
        Temizle()
    End Sub

    ''' <summary>
    ''' The ini is written before the form opens, so the form starts with these credentials and this
    ''' auto-refresh interval. The default "0" is the interval that the auto-refresh test expects to
    ''' list nothing.
    ''' </summary>
    Shared Function Listele(Optional sifre As String = "Servis.3301", Optional aralik As String = "0") As FrmIrsaliyeAktar
        IniYaz(sifre, aralik)
        Return CType(Ac(), FrmIrsaliyeAktar)
    End Function

    ''' <summary>
    ''' Sorting the DocumentNo values lets the assertions compare lists without depending on the
    ''' grid's row order.
    ''' </summary>
    Shared Function Belgeler(f As FrmIrsaliyeAktar) As List(Of String)
        Return Enumerable.Range(0, f.GridViewFatList.RowCount).Select(Function(i) CStr(f.GridViewFatList.GetRowCellValue(i, "DocumentNo"))).OrderBy(Function(s) s).ToList()
    End Function

    <Fact>
    Public Sub ListeleStagesBothKindsOnceAndListsThePendingRows()
        Dim f = Listele()
        Try
            ' Calistir returns the texts of the message boxes it answered, so the first click must
            ' raise none. The second click checks that listing again stages nothing twice:
            ' TINVOICE still holds 3 rows afterwards.
            Assert.Empty(Kutular.Calistir(Sub() f.btnListele.PerformClick()))
            Kutular.Calistir(Sub() f.btnListele.PerformClick())

            Assert.Equal({"PF3301000815", "SF3301002401", "SF3301002402"}, Belgeler(f))
            Assert.Equal(3, Sorgu("SELECT COUNT(*) FROM {db}..TINVOICE").Rows(0)(0))
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only rows whose DocumentNo is named get selected; other rows keep their state, and names
    ''' with no matching row are ignored.
    ''' </summary>
    Shared Sub Sec(f As FrmIrsaliyeAktar, ParamArray belgeler() As String)
        For i = 0 To f.GridViewFatList.RowCount - 1
            If belgeler.Contains(CStr(f.GridViewFatList.GetRowCellValue(i, "DocumentNo"))) Then f.GridViewFatList.SelectRow(i)
        Next
    End Sub

    <Fact>
    Public Sub AktarPostsTheCheckedInvoiceAsADeliveryNote()
        Dim f = Listele()
        Try
            Kutular.Calistir(Sub() f.btnListele.PerformClick())
            Sec(f, "SF3301002401")
            ' One invoice of the three is selected, so Aktar should raise exactly one box, which
            ' holds the transferred count.
            Dim metinler = Kutular.Calistir(Sub() f.btnAktar.PerformClick())

            Assert.Equal(1, metinler.Count)
            Assert.Contains("Aktarılan İrsaliye Sayısı : 1", metinler(0))
            ' The transferred document must drop out of the grid, so the form lists again after
            ' the transfer.
            Assert.Equal({"PF3301000815", "SF3301002402"}, Belgeler(f))
            ' Single() fails the test if the transfer wrote no delivery-note header or more than
            ' one.
            Dim fis = Sorgu("SELECT IRSFISREFNO, IRSFISCARKOD, IRSFISVERHESNO, IRSFISTIPI FROM {db}..IRSFIS").Rows.Cast(Of DataRow).Single()
            Assert.Equal("4567891230", fis(2))
            Assert.Equal(1, CInt(fis(3)))
            ' The header's card code must be the CARKART card that carries the invoice's tax
            ' account number. The header gets 3 lines, the invoice gets FiStatus 4 (the same value
            ' marking sets), and one TBAGLANTI row is written with module 6, the value
            ' MODUL_IRSALIYE is stored as.
            Assert.Equal(fis(1), Sorgu("SELECT CARKOD FROM {db}..CARKART WHERE CARVERHESNO=@p0", "4567891230").Rows(0)(0))
            Assert.Equal(3, Sorgu("SELECT COUNT(*) FROM {db}..IRSHAR WHERE IRSHARREFNO=@p0", fis(0)).Rows(0)(0))
            Assert.Equal(4, Sorgu("SELECT FiStatus FROM {db}..TINVOICE WHERE DocumentNo=@p0", "SF3301002401").Rows(0)(0))
            Assert.Equal(1, Sorgu("SELECT COUNT(*) FROM {db}..TBAGLANTI WHERE TBAGMODUL=6 AND TBAGIRSREFNO=@p0", fis(0)).Rows(0)(0))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CheckingRowsEnablesBothActionsAndUncheckingAllDisablesThem()
        Dim f = Listele()
        Try
            Kutular.Calistir(Sub() f.btnListele.PerformClick())
            ' Both buttons stay enabled while at least one row is selected. They are disabled
            ' together only when the last selected row is unselected.
            f.GridViewFatList.SelectRow(0)
            f.GridViewFatList.SelectRow(1)
            Assert.True(f.btnAktar.Enabled AndAlso f.btnAktarildi.Enabled)
            f.GridViewFatList.UnselectRow(0)
            Assert.True(f.btnAktar.Enabled AndAlso f.btnAktarildi.Enabled)
            f.GridViewFatList.UnselectRow(1)
            Assert.False(f.btnAktar.Enabled OrElse f.btnAktarildi.Enabled)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AktarildiAsksThenMarksTheCheckedRowsAndListsAgain()
        Dim f = Listele()
        Try
            Kutular.Calistir(Sub() f.btnListele.PerformClick())
            Sec(f, "SF3301002401", "PF3301000815")
            ' Answering Cancel to the confirmation leaves exactly one box shown, and the grid
            ' keeps all 3 rows.
            Assert.Single(Kutular.Calistir(Sub() f.btnAktarildi.PerformClick(), DialogResult.Cancel))
            Assert.Equal(3, f.GridViewFatList.RowCount)

            ' With OK a second box reports the count, and the two marked rows leave the list.
            ' IRSFIS stays empty because marking writes no delivery note.
            Dim metinler = Kutular.Calistir(Sub() f.btnAktarildi.PerformClick(), DialogResult.OK)
            Assert.Equal(2, metinler.Count)
            Assert.Contains("İşaretlenen İrsaliye Sayısı : 2", metinler(1))
            Assert.Equal({"SF3301002402"}, Belgeler(f))
            Assert.Equal(0, Sorgu("SELECT COUNT(*) FROM {db}..IRSFIS").Rows(0)(0))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AutoRefreshListsAtTheIniIntervalAndNotAtZero()
        ' With "0" the grid must stay empty for the whole wait. With "200" all 3 rows must appear
        ' within it.
        For Each aralik In {"0", "200"}
            Dim f = Listele(aralik:=aralik)
            Try
                ' The loop exits as soon as any row appears, so the "200" case usually ends early,
                ' while the "0" case always waits the full 3 seconds. DoEvents lets work posted to
                ' the form run during the wait.
                Dim bitis = Now.AddSeconds(3)
                While f.GridViewFatList.RowCount = 0 AndAlso Now < bitis
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                End While
                Assert.Equal(If(aralik = "0", 0, 3), f.GridViewFatList.RowCount)
            Finally
                ' The program ends with its form; here the timer is stopped so it lists no more.
                CType(f.GetType().GetProperty("timer", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Timers.Timer)?.Stop()
                ' The timer is stopped before disposing, so no listing reaches a disposed form.
                f.Dispose()
            End Try
        Next
    End Sub

    <Fact>
    Public Sub WrongCredentialsReachTheUserAndTheLogFile()
        Dim f = Listele("yanlis")
        Try
            Dim mesaj = "Kullanıcı adı, şifre veya uygulama numarası hatalı."
            ' Split returns one more piece than there are occurrences of the message, and a
            ' missing log gives 1, the same as a file with no occurrences. For example, a file
            ' with two entries splits into 3 pieces. The before/after difference is therefore the
            ' number of new entries.
            Dim kayit = Function() If(File.Exists(LogDosyasi()), Split(File.ReadAllText(LogDosyasi()), mesaj).Length, 1)
            Dim once = kayit()
            ' A wrong password must show exactly this one message box, and the grid must stay
            ' empty.
            Assert.Equal({mesaj}, Kutular.Calistir(Sub() f.btnListele.PerformClick()))
            Assert.Equal(once + 1, kayit())
            Assert.Equal(0, f.GridViewFatList.RowCount)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
