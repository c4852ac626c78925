' Stand-in for TfonCommon.Tfon.Enums: ERP module numbers (as stored in TBAGLANTI and the ERP's MODUL columns) and card flags.
Namespace TfonCommon.Tfon.Enums
    Public Enum Moduller
        MODUL_STOK = 1
        MODUL_CARI = 2
        MODUL_HIZMET = 3
        MODUL_IRSALIYE = 6
        MODUL_MUHASEBE_BAGLANTI = 9
    End Enum
End Namespace

Namespace TfonCommon.Tfon.Enums.Eta
    Public Enum CalFlag
        BASILI = 1
    End Enum
End Namespace
