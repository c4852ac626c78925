''' <summary>
''' Checks ManageInvoce's Convert methods on sample codes: each known code maps to its Turkish text.
''' The unmatched inputs tried (a lowercase area letter, a zero-padded main area, a name in place of
''' a code, and Nothing) each give an empty string.
''' </summary>
Public Class ConvertTests
    Inherits Ortam

    <Fact>
    Public Sub CodesMapToTheirTextsAndUnknownCodesToEmpty()
        Dim manage As New ManageInvoce
        Assert.Equal("Garanti (Üretici Firma Garantisi)", manage.ConvertSplitCode("21"))
        Assert.Equal("", manage.ConvertSplitCode("99"))
        Assert.Equal("Servis Satış Hareketi (Çıkış)", manage.ConvertArea("S"))
        Assert.Equal("", manage.ConvertArea("s"))
        Assert.Equal("Parça", manage.ConvertMainArea("1"))
        Assert.Equal("", manage.ConvertMainArea("01"))
        Assert.Equal("", manage.ConvertMainArea("Servis"))
        Assert.Equal("Boya", manage.ConvertPartType("1"))
        Assert.Equal("", manage.ConvertPartType("4"))
        Assert.Equal("Garanti", manage.ConvertSplitGroup("3"))
        Assert.Equal("", manage.ConvertSplitGroup("1"))
        Assert.Equal("Kampanya", manage.ConvertFcCode("40"))
        Assert.Equal("", manage.ConvertFcCode(Nothing))
    End Sub

End Class
