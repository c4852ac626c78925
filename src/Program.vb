''' <summary>
''' The start: sets the ERP session values from App.config, then runs the transfer form, or the
''' settings form when the program is started with one argument (for example "ayarlar").
''' </summary>
Module Program

    Sub Main(args As String())
        Ayarla()
        Application.EnableVisualStyles()
        Application.Run(AnaForm(args))
    End Sub

    Sub Ayarla()
        ' Under Mono a blocking web service call from the form's thread can wait on a completion
        ' posted back to that same thread; without the forms' synchronization context it cannot.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Dim ayar = Configuration.ConfigurationManager.AppSettings
        TfonCommon.Islemler.Command.Connection = New SqlClient.SqlConnection(Configuration.ConfigurationManager.ConnectionStrings("Tfon").ConnectionString)
        TfonCommon.Islemler.ApplicationName = ayar("ApplicationName")
        TfonCommon.Islemler.SirketName = ayar("SirketName")
        TfonCommon.Islemler.MasterName = ayar("MasterName")
        TfonCommon.Islemler.KulKod = ayar("KulKod")
        TfonCommon.Islemler.KulSevNo = ayar("KulSevNo")
        TfonCommon.Islemler.LayoutPath = ayar("LayoutPath")
    End Sub

    Function AnaForm(args As String()) As Form
        If args.Length = 1 Then Return New FrmKullaniciBilgileri
        Return New FrmIrsaliyeAktar
    End Function

End Module
