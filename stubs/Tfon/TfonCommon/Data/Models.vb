' Stand-in for TfonCommon.Tfon.Data.Eta.Models: ERP rows; each property is the table column of the same name.
Namespace TfonCommon.Tfon.Data.Eta.Models
    Public Class ModelCariGrup
        Public Class CARKART
            Public Property CARKOD As String = ""
            Public Property CARUNVAN As String = ""
            Public Property CARVERHESNO As String = ""
            Public Property CARVERDAIRE As String = ""
            Public Property CAREFATFLAG As Integer
            Public Property CARSEVNO As Integer
            Public Property CARCALFLAG As Integer
            Public Property CARYAZADRNO As Integer
            Public Property CARFATADRNO As Integer
            Public Property CARIRSADRNO As Integer
            Public Property CARMUHKODU As String = ""
            Public Property CAREKCHAR1 As String = ""
            Public Property CARMUHTIPI As Integer
            Public Property LISTADRESLER As New List(Of ADRESLER)
            Public Property LISTKIMLIKLER As New List(Of KIMLIKLER)
        End Class

        Public Class ADRESLER
            Public Property ADRMODUL As Integer
            Public Property ADRKOD1 As String = ""
            Public Property ADRITEMNO As Integer
            Public Property ADRTIP As Integer
            Public Property ADRADRES1 As String = ""
            Public Property ADRADRES2 As String = ""
            Public Property ADRULKE As String = ""
            Public Property ADRIL As String = ""
            Public Property ADRILCE As String = ""
            Public Property ADRTEL1 As String = ""
            Public Property ADREMAIL1 As String = ""
        End Class

        Public Class KIMLIKLER
            Public Property KIMMODUL As Integer
            Public Property KIMKONU As Integer
            Public Property KIMKOD As String = ""
            Public Property KIMITEMNO As Integer
            Public Property KIMMERNISNO As String = ""
        End Class
    End Class

    Public Class ModelStokGrup
        Public Class STKKART
            Public Property STKKOD As String = ""
            Public Property STKCINSI As String = ""
            Public Property STKCALFLAG As Integer
            Public Property STKOZKOD4 As String = ""
            Public Property STKSEVNO As Integer
        End Class
    End Class

    Public Class ModelHizmetGrup
        Public Class HIZMET
            Public Property HIZKOD As String = ""
            Public Property HIZADI As String = ""
            Public Property HIZMUHKOD As String = ""
        End Class
    End Class

    Public Class ModelIrsaliyeGrup
        ''' <summary>Delivery-note header; IRSFISREFNO and IRSFISFISNO are given by CreateIrsaliye.</summary>
        Public Class IRSFIS
            Public Property IRSFISREFNO As Integer
            Public Property IRSFISFISNO As Integer
            Public Property IRSFISKAYNAK As Integer
            Public Property IRSFISTAR As Date
            Public Property IRSFISTIPI As Integer
            Public Property IRSFISCARKOD As String = ""
            Public Property IRSFISCARUNVAN As String = ""
            Public Property IRSFISADRESNO As Integer
            Public Property IRSFISFATKONT As Integer
            Public Property IRSFISTEVKIFATFLAG As Integer
            Public Property IRSFISACIKLAMA1 As String = ""
            Public Property IRSFISACIKLAMA2 As String = ""
            Public Property IRSFISACIKLAMA3 As String = ""
            Public Property IRSFISADRES1 As String = ""
            Public Property IRSFISULKE As String = ""
            Public Property IRSFISIL As String = ""
            Public Property IRSFISILCE As String = ""
            Public Property IRSFISVERDAIRE As String = ""
            Public Property IRSFISVERHESNO As String = ""
            Public Property IRSFISTCKIMLIKNO As String = ""
            Public Property IRSFISSAAT As String = ""
            Public Property IRSFISHAZKOD As String = ""
            Public Property IRSFISKDVORANI As Decimal
            Public Property IRSFISMALTOP As Decimal
            Public Property IRSFISBRUTTOPLAM As Decimal
            Public Property IRSFISKDVMATRAHI As Decimal
            Public Property IRSFISKDVTUTARI As Decimal
            Public Property IRSFISARATOPLAM As Decimal
            Public Property IRSFISGENTOPLAM As Decimal
            Public Property IRSFISGENDOVTOP As Decimal
            Public Property IRSFISDOVTAR As Date
            Public Property IRSFISDOVKOD As String = ""
            Public Property IRSFISDOVTUR As String = ""
            Public Property IRSFISDOVKUR As Decimal
            Public Property IRSFISIPTALFLAG As Boolean
            Public Property IRSFISSEVNO As Integer
            Public Property IRSHAREKET As New List(Of IRSHAR)
            Public Property IRSTOPLAM As New List(Of IRSFISTOPLAM)
            Public Property IRSACIKLAMALAR As New List(Of ModelAciklamalarGrup.ACIKLAMALAR)
        End Class

        ''' <summary>Delivery-note line; IRSHARREFNO and IRSHARSIRANO are given by CreateIrsaliye.</summary>
        Public Class IRSHAR
            Public Property IRSHARREFNO As Integer
            Public Property IRSHARSIRANO As Integer
            Public Property IRSHARTAR As Date
            Public Property IRSHARCARKOD As String = ""
            Public Property IRSHARSTKKOD As String = ""
            Public Property IRSHARSTKCINS As String = ""
            Public Property IRSHARSTKBRM As String = ""
            Public Property IRSHARMIKTAR As Decimal
            Public Property IRSHARFIYAT As Decimal
            Public Property IRSHARTUTAR As Decimal
            Public Property IRSHARDOVTUTAR As Decimal
            Public Property IRSHARKDVYUZ As Decimal
            Public Property IRSHARISKYUZ1 As Decimal
            Public Property IRSHARISKYTUT1 As Decimal
            Public Property IRSHARTOPLAMIND As Decimal
            Public Property IRSHARKDVMATRAH As Decimal
            Public Property IRSHARKDVTUTAR As Decimal
            Public Property IRSHARTOPLAMTUT As Decimal
            Public Property IRSHARNETTUTAR As Decimal
            Public Property IRSHARNETFIYAT As Decimal
            Public Property IRSHARDOVFIYAT As Decimal
            Public Property IRSHARDOVKOD As String = ""
            Public Property IRSHARDOVKUR As Decimal
            Public Property IRSHAREFATFLAG As Integer
            Public Property IRSHAREKCHAR1 As String = ""
            Public Property IRSHAREKORAN1 As Decimal
            Public Property IRSHARKODTIP As Integer
        End Class

        ''' <summary>VAT total of a delivery note for one VAT rate.</summary>
        Public Class IRSFISTOPLAM
            Public Property IRSTOPREFNO As Integer
            Public Property IRSTOPKDVYUZ As Decimal
            Public Property IRSTOPMATRAH As Decimal
            Public Property IRSTOPKDVTUTAR As Decimal
        End Class
    End Class

    Public Class ModelAciklamalarGrup
        ''' <summary>Description line of a record of any module; ACIKREFNO is the record's RefNo.</summary>
        Public Class ACIKLAMALAR
            Public Property ACIKMODUL As Integer
            Public Property ACIKKONU As Integer
            Public Property ACIKTIP As Integer
            Public Property ACIKKOD As String = ""
            Public Property ACIKREFNO As Integer
            Public Property ACIKITEMNO As Integer
            Public Property ACIKDETAY As String = ""
        End Class
    End Class

    ''' <summary>A slip type's row from the master database's FISTIP table.</summary>
    Public Class MdlFisTip
        Public Class FisTip
            Public Property IrsaliyeGenel As IrsaliyeGenel
            Public Property Irsaliye As Irsaliye
        End Class

        Public Class IrsaliyeGenel
            Public Property FisTipNo As Integer
            Public Property FisTipAdi As String = ""
        End Class

        ''' <summary>IrsTuru: 1 outgoing (sales), 2 incoming (purchase).</summary>
        Public Class Irsaliye
            Public Property IrsTuru As Integer
        End Class
    End Class
End Namespace
