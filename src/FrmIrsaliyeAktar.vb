' Lists invoices for a date range through the `manage` object and lets the user either transfer
' selected rows as waybills under a chosen slip type or mark them as transferred. Load sets the
' range to the current month, reads user settings and starts a timer that reruns the listing at
' the interval those settings give. Both action handlers walk the selected grid rows and call
' `manage` once per row. They count successes and failures, report the totals and then relist. The
' action buttons stay enabled only while at least one row is selected.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports TfonCommon
Imports TfonCommon.Tfon
Imports TfonIrsaliyeForms
Imports TelreDor

Public Class FrmIrsaliyeAktar

    Public kullanici As New SNorsano.VirtualInterfaceClient
    Private Msg As New Editors.Messages(Islemler.ApplicationName)
    Private Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)

    Private manage As New NorsanoLibrary.Manage.ManageInvoce
    Private userrequest As New SNorsano.UserCredentialRequest

    Private faturamodel As New List(Of NorsanoLibrary.Data.Model.INVOICE)


    ''' <summary>
    ''' Replaced in Load by the values read through `FrmKullaniciBilgileri.AyarOku`, so the timer
    ''' interval always comes from the stored settings.
    ''' </summary>
    Private ayarlar As New FrmKullaniciBilgileri.GirisBilgileri()
    Private Con As New Tfon.Convert
    Private WithEvents timer As System.Timers.Timer

    Private Sub FrmFaturaAktar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim SaveRestore As New Editors.SaveRestore(Islemler.LayoutPath, Islemler.KulKod)
            Dim LGrid As New Views.Grid(GridViewFatList)

            SaveRestore.EventObject(GridViewFatList, Me.Name)
            LGrid.ListeAyar(50, True)

            ' The default range covers the whole current month, from day 1 through `DaysInMonth`,
            ' e.g. 1 to 28 or 29 for February.
            Dim ilkTarih As Date = New Date(Now.Year, Now.Month, 1)
            Dim sonTarih As Date = New Date(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month))

            Dim f As New FrmKullaniciBilgileri
            ayarlar = f.AyarOku

            txtBasTar.EditValue = ilkTarih
            txtBitTar.EditValue = sonTarih

            ' Nothing is selected yet, so both actions start disabled and
            ' `GridViewFatList_SelectionChanged` turns them on.
            btnAktar.Enabled = False
            btnAktarildi.Enabled = False

            timer = New System.Timers.Timer()
            ' Setting `SynchronizingObject` to the form raises `Elapsed` on the UI thread, which
            ' `AktarListele` needs because it assigns the grid's data source.
            timer.SynchronizingObject = Me
            timer.Interval = ayarlar.OtoAktarimZamanlamasi
            timer.Start()
            AddHandler timer.Elapsed, AddressOf TimerElapsed

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TimerElapsed(sender As Object, e As System.Timers.ElapsedEventArgs)
        Try
            ' Timer çalıştığında yap
            timer.Stop()

            AktarListele()

            timer.Start()

        Catch ex As Exception
            Msg.Hata(ex)
            ' It restarts on the error path as well, so one failed refresh does not end automatic
            ' listing.
            timer.Start()
        End Try
    End Sub

    Private Sub btnListele_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListele.ItemClick
        Try
            AktarListele()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Public Sub AktarListele()
        Try

            ' Both queries read the same two date editors, and `CDate` throws if an editor is
            ' empty, which `Msg.Hata` then reports.
            Dim serviceList As List(Of NorsanoLibrary.Data.Model.INVOICE) = manage.ServisFaturaListesi(CDate(txtBasTar.EditValue), CDate(txtBitTar.EditValue))
            GridControl1.DataSource = serviceList

            Dim partSalesList As List(Of NorsanoLibrary.Data.Model.INVOICE) = manage.ParcaSatisFaturaListesi(CDate(txtBasTar.EditValue), CDate(txtBitTar.EditValue))
            GridControl1.DataSource = partSalesList

        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub btnAktar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAktar.ItemClick
        Try
            Dim success As Integer = 0
            Dim error_count As Integer = 0

            Dim frmtip As New FrmIrsFisTipList
            Dim fisTipNo As Integer = 0

            If frmtip.ShowDialog = DialogResult.OK Then
                ' Only the first row returned by the slip-type dialog is used. Cancelling the
                ' dialog stops the transfer before any row is touched.
                fisTipNo = frmtip.Result(0).FisTipNo
            Else
                Msg.Mesaj("Lütfen Fiş Tipi Seçiniz ...", True)
                Exit Sub
            End If

            ' For an Integer, `Nothing` means 0, so a slip type numbered 0 skips the whole
            ' transfer, including the relist.
            If fisTipNo <> Nothing Then
                Dim selectedRowHandles() As Integer = GridViewFatList.GetSelectedRows
                For Each rowHandle As Integer In selectedRowHandles
                    ' A null cell makes `ToString` throw. The outer catch then reports it, and
                    ' rows after that one are not processed.
                    Dim HeaderId As String = GridViewFatList.GetRowCellValue(rowHandle, "HeaderId").ToString.Trim
                    Dim DocumentNo As String = GridViewFatList.GetRowCellValue(rowHandle, "DocumentNo").ToString.Trim
                    Dim Explanation As String = GridViewFatList.GetRowCellValue(rowHandle, "Explanation").ToString.Trim

                    ' Each row is transferred on its own. A failure shows that document number and
                    ' the loop goes on, so with 3 rows and 1 failure the user sees one error
                    ' message and then totals of 2 and 1.
                    Dim Result As Boolean = manage.AktarIrsaliye(HeaderId, DocumentNo, Explanation, fisTipNo)
                    If Result = True Then
                        success += 1
                    Else
                        error_count += 1
                        Msg.Mesaj("Aktarılamayan Irsaliye : " & DocumentNo & "", True)
                    End If
                Next
                ' The summary appears only if at least one row succeeded. When all rows fail, only
                ' the per-row messages are shown.
                If success > 0 Then
                    Msg.Mesaj("İrsaliye Aktarımı Tamamlandı ..." & vbNewLine & "Aktarılan İrsaliye Sayısı : " & success & vbNewLine & "Aktarılamayan İrsaliye Sayısı : " & error_count & "", False)
                End If
                ' Relisting refreshes the grid with the current date range after the transfer.
                AktarListele()
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub GridViewFatList_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridViewFatList.SelectionChanged
        Try
            ' This keeps both action buttons in step with the selection, so neither handler can
            ' run without selected rows.
            If GridViewFatList.SelectedRowsCount > 0 Then
                btnAktar.Enabled = True
                btnAktarildi.Enabled = True
            Else
                btnAktar.Enabled = False
                btnAktarildi.Enabled = False
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnAktarildi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAktarildi.ItemClick
        Try
            ' Any answer other than OK leaves every row unchanged.
            If Msg.Sor("İrsaliyeler Aktarıldı Olarak İşaretlensin Mi ?", False) <> DialogResult.OK Then
                Exit Sub
            End If

            Dim success As Integer = 0
            Dim error_count As Integer = 0

            Dim selectedRowHandles() As Integer = GridViewFatList.GetSelectedRows
            For Each rowHandle As Integer In selectedRowHandles

                Dim HeaderId As String = GridViewFatList.GetRowCellValue(rowHandle, "HeaderId").ToString.Trim
                Dim DocumentNo As String = GridViewFatList.GetRowCellValue(rowHandle, "DocumentNo").ToString.Trim

                ' Marking needs only the header id and document number, and it counts and reports
                ' failures the same way as the transfer.
                Dim Result As Boolean = manage.AktarildiOlarakIsaretle(HeaderId, DocumentNo)
                If Result = True Then
                    success += 1
                Else
                    error_count += 1
                    Msg.Mesaj("Aktarıldı Olarak İşaretlenemeyen İrsaliye : " & DocumentNo & "", True)
                End If
            Next
            If success > 0 Then
                Msg.Mesaj("İrsaliye Aktarıldı Olarak İşaretleme İşlemi Tamamlandı ..." & vbNewLine & "Aktarıldı Olarak İşaretlenen İrsaliye Sayısı : " & success & vbNewLine & "Aktarıldı Olarak İşaretlenemeyen İrsaliye Sayısı : " & error_count & "", False)
            End If
            AktarListele()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
