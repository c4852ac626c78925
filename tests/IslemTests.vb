''' <summary>Listele, selection, Aktar, Aktarıldı and auto refresh, through FrmIrsaliyeAktar as the start creates it.</summary>
<Collection("Veritabani")>
Public Class IslemTests
    Inherits Ortam

    Public Sub New()
        Temizle()
    End Sub

    Shared Function Listele(Optional sifre As String = "Servis.3301", Optional aralik As String = "0") As FrmIrsaliyeAktar
        IniYaz(sifre, aralik)
        Dim f = CType(Program.AnaForm({}), FrmIrsaliyeAktar)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Shared Function Belgeler(f As FrmIrsaliyeAktar) As List(Of String)
        Return Enumerable.Range(0, f.GridViewFatList.RowCount).Select(Function(i) CStr(f.GridViewFatList.GetRowCellValue(i, "DocumentNo"))).OrderBy(Function(s) s).ToList()
    End Function

    <Fact>
    Public Sub ListeleStagesBothKindsOnceAndListsThePendingRows()
        Dim f = Listele()
        Try
            Assert.Empty(Kutular.Calistir(Sub() f.btnListele.PerformClick()))
            Kutular.Calistir(Sub() f.btnListele.PerformClick())

            Assert.Equal({"PF3301000815", "SF3301002401", "SF3301002402"}, Belgeler(f))
            Assert.Equal(3, Sorgu("SELECT COUNT(*) FROM {db}..TINVOICE").Rows(0)(0))
        Finally
            f.Dispose()
        End Try
    End Sub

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
            Dim metinler = Kutular.Calistir(Sub() f.btnAktar.PerformClick())

            Assert.Equal(1, metinler.Count)
            Assert.Contains("Aktarılan İrsaliye Sayısı : 1", metinler(0))
            Assert.Equal({"PF3301000815", "SF3301002402"}, Belgeler(f))
            Dim fis = Sorgu("SELECT IRSFISREFNO, IRSFISCARKOD, IRSFISVERHESNO, IRSFISTIPI FROM {db}..IRSFIS").Rows.Cast(Of DataRow).Single()
            Assert.Equal("4567891230", fis(2))
            Assert.Equal(1, CInt(fis(3)))
            Assert.Equal(fis(1), Sorgu("SELECT CARKOD FROM {db}..CARKART WHERE CARVERHESNO=@p0", "4567891230").Rows(0)(0))
            Assert.Equal(3, Sorgu("SELECT COUNT(*) FROM {db}..IRSHAR WHERE IRSHARREFNO=@p0", fis(0)).Rows(0)(0))
            Assert.Equal(4, Sorgu("SELECT FiStatus FROM {db}..TINVOICE WHERE DocumentNo=@p0", "SF3301002401").Rows(0)(0))
            Assert.Equal(1, Sorgu("SELECT COUNT(*) FROM {db}..TBAGLANTI WHERE TBAGMODUL=6 AND TBAGIRSREFNO=@p0", fis(0)).Rows(0)(0))
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
