' Stand-in for TfonCommon.Islemler: the ERP session values, set by the program's start.
Namespace TfonCommon
    Public Module Islemler
        ''' <summary>The command whose connection string the forms and managers copy.</summary>
        Public Command As New SqlCommand
        Public ApplicationName As String = ""
        Public LayoutPath As String = ""
        Public KulKod As String = ""
        Public KulSevNo As Integer
        ''' <summary>The ERP company database.</summary>
        Public SirketName As String = ""
        ''' <summary>The ERP master database (slip types).</summary>
        Public MasterName As String = ""
    End Module
End Namespace
