''' <summary>The start, settings and Kapat jobs, through the forms as the program's start creates them.</summary>
Public Class FormTests
    Inherits Ortam

    <Fact>
    Public Sub StartOpensTheTransferFormOnTheCurrentMonthWithActionsDisabled()
        IniYaz()
        Dim f = CType(Ac(), FrmIrsaliyeAktar)
        Try
            Assert.Equal("İrsaliye Aktar", f.Text)
            ' For example, in a 28-day February the range runs from the 1st to the 28th.
            Assert.Equal(New Date(Now.Year, Now.Month, 1), CDate(f.txtBasTar.EditValue))
            Assert.Equal(New Date(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month)), CDate(f.txtBitTar.EditValue))
            Assert.False(f.btnAktar.Enabled)
            Assert.False(f.btnAktarildi.Enabled)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsShowTheIniWarnOnEmptyFieldsAskAndWriteAllFive()
        ' The interval is written as 60000 so that the fifth box can be checked below.
        IniYaz(aralik:="60000")
        Dim f = CType(Ac("ayarlar"), FrmKullaniciBilgileri)
        Try
            Assert.Equal({"bayi3301", "Servis.3301", "12", "3301", "60000"},
                         {f.txtUsername.Text, f.txtPassword.Text, f.txtApplicationId.Text, f.txtBranchCode.Text, f.txtOtoAktarim.Text})
            For Each t In {f.txtUsername, f.txtPassword, f.txtApplicationId, f.txtBranchCode, f.txtOtoAktarim}
                t.Text = ""
            Next
            ' With every box empty, exactly one message appears and it names Username, so the
            ' checks stop at the first empty field.
            Dim metinler = Kutular.Calistir(Sub() f.btnKaydet.PerformClick())
            Assert.Contains("Username", metinler.Single())

            f.txtUsername.Text = "yeni"
            f.txtPassword.Text = "sifre"
            f.txtApplicationId.Text = "7"
            f.txtBranchCode.Text = "4401"
            ' Only the auto-transfer box is empty now. Its warning appears, and the file still
            ' holds 60000, so nothing was written.
            metinler = Kutular.Calistir(Sub() f.btnKaydet.PerformClick())
            Assert.Contains("Oto. Aktarım", metinler.Single())
            Assert.Contains("60000", File.ReadAllText(IniYolu))

            f.txtOtoAktarim.Text = "1000"
            ' The two OK answers cover the two message boxes this save shows.
            metinler = Kutular.Calistir(Sub() f.btnKaydet.PerformClick(), DialogResult.OK, DialogResult.OK)
            Assert.Equal(2, metinler.Count)
            ' The password line is left out because the file never holds the typed text. Reading
            ' the file back still yields it.
            Assert.Equal({"[GirisBilgileri]", "Username=yeni", "ApplicationId=7", "BranchCode=4401", "OtoAktarimZamanlamasi=1000"}, File.ReadAllLines(IniYolu).Where(Function(s) Not s.StartsWith("Password=")))
            Assert.DoesNotContain("sifre", File.ReadAllText(IniYolu))
            Dim okunan = New FrmKullaniciBilgileri().AyarOku()
            Assert.Equal({"1000", "sifre"}, {okunan.OtoAktarimZamanlamasi.ToString(), okunan.Password})

            f.txtOtoAktarim.Text = "2000"
            ' Editing after the save and then pressing Kapat brings up one message box. Answering
            ' Cancel keeps the form open.
            metinler = Kutular.Calistir(Sub() f.btnKapat.PerformClick(), DialogResult.Cancel)
            Assert.Single(metinler)
            Assert.False(f.IsDisposed)
            Kutular.Calistir(Sub() f.btnKaydet.PerformClick(), DialogResult.OK, DialogResult.OK)
            ' Once the change is saved, Kapat closes the form without asking.
            Assert.Empty(Kutular.Calistir(Sub() f.btnKapat.PerformClick()))
            Assert.True(f.IsDisposed)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub KapatAndEscapeCloseEitherForm()
        IniYaz()
        ' No arguments opens the transfer form, and "ayarlar" opens the settings form.
        For Each args In {New String() {}, New String() {"ayarlar"}}
            Dim f = Ac(args)
            ' btnKapat is not public on either form, so it is read through reflection.
            Dim kapat = CType(f.GetType().GetProperty("btnKapat", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DevExpress.XtraBars.BarButtonItem)
            kapat.PerformClick()
            Assert.True(f.IsDisposed)

            f = Ac(args)
            Dim odak As Control = If(f.ActiveControl, f)
            ' &H100 is WM_KEYDOWN. Escape goes to the focused control, or to the form when nothing
            ' has focus.
            odak.PreProcessMessage(Message.Create(odak.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero))
            Assert.True(f.IsDisposed)
        Next
    End Sub

End Class
