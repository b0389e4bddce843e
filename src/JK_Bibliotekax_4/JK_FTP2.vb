''' <summary>
''' STAND-IN for the maker's licence server, which cannot be had: it always refuses. The
''' licence it hands back is empty, so the licence branch of a program ends as unlicensed.
''' </summary>
Public Module JK_FTP2

    Public Function FTP_Odczytaj_Licencje_Aplikacji(ByVal _NIP As String, ByVal _Aplikacja As String) As String
        Return ""
    End Function

End Module
