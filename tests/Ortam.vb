''' <summary>
''' Test base: the session values come from App.config through the program's own start, as
''' Sub Main sets them.
''' </summary>
Public MustInherit Class Ortam

    Shared Sub New()
        Program.Ayarla()
    End Sub

End Class
