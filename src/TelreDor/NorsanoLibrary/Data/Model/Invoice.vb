Namespace NorsanoLibrary.Data.Model
''' <summary>
''' This class holds the data for one invoice in the ERP integration and checks none of the rules
''' described in its property notes. Details is Nothing until it is assigned. DetailRowCount is
''' stored separately, so nothing keeps it equal to Details.Count. FiStatus accepts any Integer,
''' even though only the values 0 to 4 are described. IsCancel and IsReverseRecord are independent
''' flags, so a record can carry both or neither. If CreatedDate or ModifiedDate is never set, it
''' holds DateTime.MinValue. ItemRegisterNo defaults to 0. In both cases a default value cannot be
''' told apart from a real one.
''' </summary>
Public Class INVOICE

    ''' <summary>
    ''' Şubeye göre (Region) Bölge Kodu.
    ''' </summary>
    ''' <returns></returns>
    Public Property Area As String

    ''' <summary>
    ''' Koza'daki Tanımlanmışlara göre Şube Tanımlama Kodu.(ORS-ESK gibi)
    ''' </summary>
    ''' <returns></returns>
    Public Property BranchCode As String

    ''' <summary>
    ''' İptal Faturasında kesilen İptal Faturasının Evrak No'su
    ''' </summary>
    ''' <returns></returns>
    Public Property CancelledDocumentNo As String

    ''' <summary>
    ''' Faturayı Oluşturan Kişi Adı.
    ''' </summary>
    ''' <returns></returns>
    Public Property CreatedBy As String

    ''' <summary>
    ''' Entegrasyon veri tabanı "INVOICETMP" tablosuna eklendiği  Tarih ve Saat bilgisi.
    ''' </summary>
    ''' <returns></returns>
    Public Property CreatedDate As DateTime

    ''' <summary>
    ''' Evrak (Fatura ve İrsaliye) için cins sayısı.
    ''' </summary>
    ''' <returns></returns>
    Public Property DetailRowCount As Integer

    ''' <summary>
    ''' Her Fatura için (RECORD_TYPE_NO), Stok Bilgisi 001-Düz Fatura Stoğu, 015-Kasa Fişi Hizmeti. INVOICEDETAIL modeli için
    ''' </summary>
    ''' <returns></returns>
    Public Property Details As Generic.List(Of INVOICEDETAIL)


    ''' <summary>
    ''' Faturayı Oluşturan Bilgisayarın No'su. (C1 , C19 gibi)
    ''' </summary>
    ''' <returns></returns>
    Public Property DocumentNo As String

    ''' <summary>
    ''' Evrak içi (Fi Notu Vbs.) .
    ''' </summary>
    ''' <returns></returns>
    Public Property Explanation As String

    ''' <summary>
    ''' Kozda kesilen İptal Faturasının Evrak NO'su
    ''' </summary>
    ''' <returns></returns>
    Public Property FiCancelDocumentNo As String


    ''' <summary>
    ''' Kozdaki Faturanın Durum Mesajı.
    ''' </summary>
    ''' <returns></returns>
    Public Property FiCancelMessage As String

    ''' <summary>
    ''' Kozda oluşturulan Evrak No bilgisi. (FINNC-000000299 gibi)
    ''' </summary>
    ''' <returns></returns>
    Public Property FiDocumentNo As String


    ''' <summary>
    ''' Kozdaki Faturanın Durum Mesajı.
    ''' </summary>
    ''' <returns></returns>
    Public Property FiMessage As String

    ''' <summary>
    ''' { 0 ,1 ,2 ,3 ,4 } olarak belirlenmiş koza integrasyonun işlem durumu için kullanılan durum bilgisi.
    ''' </summary>
    ''' <returns></returns>
    Public Property FiStatus As Integer

    ''' <summary>
    ''' Kozda oluşturulan Evrak ID' bilgisi.
    ''' </summary>
    ''' <returns></returns>
    Public Property HeaderId As String

    ''' <summary>
    '''  Veritabanındaki INVOICETMP tablosundaki her evrak için oluşturulan UNIQUE Anahtar bilgisi.
    ''' </summary>
    ''' <returns></returns>
    Public Property IntegrationKey As String

    ''' <summary>
    ''' İptal Evrağı ise değeri true olarak değiştirilerek KOZ entegrasyon olduğu bilgisi İptal Evrak olarak gönderilir.
    ''' </summary>
    ''' <returns></returns>
    Public Property IsCancel As Boolean

    ''' <summary>
    ''' Teslimat elekronik fatura yollandı bilgisini tutar.
    ''' </summary>
    ''' <returns></returns>
    Public Property IsDelivered As Boolean

    ''' <summary>
    ''' E-Fatura ise , Satış İnternete göre yapılmış ise , "IsEInvoice = True" oluyor.
    ''' </summary>
    ''' <returns></returns>
    Public Property IsEInvoice As Boolean

    ''' <summary>
    ''' KOZ ana kayıt olduğunu belirtir.
    ''' </summary>
    ''' <returns></returns>
    Public Property IsMainRecord As Boolean

    ''' <summary>
    ''' KOZ iade ise bu kısmı true olarak gönderir.
    ''' </summary>
    ''' <returns></returns>
    Public Property IsReverseRecord As Boolean


    ''' <summary>
    ''' KOZ "ItemRegisterNo" bilgisini , Bu kısmı doldurur.
    ''' </summary>
    ''' <returns></returns>
    Public Property ItemRegisterNo As Integer

    ''' <summary>
    ''' KOZdaki Evrağı Değiştiren Kullanıcı
    ''' </summary>
    ''' <returns></returns>
    Public Property ModifiedBy As String

    ''' <summary>
    ''' KOZdaki Evrağın Değiştirilme Tarihi ve Saati. ( 2023/10/03 12:56 )
    ''' </summary>
    ''' <returns></returns>
    Public Property ModifiedDate As DateTime

    ''' <summary>
    ''' SSIL-> Satış İrsaliye Satış, Diğer tarafından SLSIVC yada SLSIVR. ( SLSIVC ise Fatura SLSIVR ise İade (Reverse) Kısmına girer.
    ''' </summary>
    ''' <returns></returns>
    Public Property SourceCode As String

End Class
End Namespace
