''' <summary>
''' The licence. This project holds no licence: it runs as the demo version, and nothing here
''' makes it a full one.
''' </summary>
Public Module Module_JK_Licencja

    Public ReadOnly _Czy_Wersja_Demo As Boolean = True
    ''' <summary>The licensed options as bits, the first option the highest bit; none for the demo.</summary>
    Public ReadOnly _Licencja_WersjaNr As Integer = 0
    Public ReadOnly _Licencja_Text As String = "wersja demonstracyjna"
    Public ReadOnly _Licencja_Asysta As String = "brak"

    ''' <summary>Whether option _Pozycja (1 = the highest of _Ile_Pozycji bits) is licensed.</summary>
    Public Function JK_Licencja_Oddaj_Opcje(ByVal _Pozycja As Integer, ByVal _Ile_Pozycji As Integer) As Boolean
        Return ((_Licencja_WersjaNr >> (_Ile_Pozycji - _Pozycja)) And 1) = 1
    End Function

    ''' <summary>The fields of a licence text from the licence server, separated by ";".</summary>
    Public Function Przetlumacz_Licencje_Tablica_Danych(ByVal _Tekst As String) As String()
        Return _Tekst.Split(";"c).Select(Function(x) x.Trim).ToArray()
    End Function

End Module
