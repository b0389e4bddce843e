''' <summary>The parameters live in HKEY_CURRENT_USER\Software\JK\(program) or, global ones, \Software\JK\Wspolne.</summary>
Public Module JK_Rejestry

    Private Function Klucz(ByVal _Globalny As Boolean) As RegistryKey
        Dim _Program As String = If(Reflection.Assembly.GetEntryAssembly()?.GetName().Name, "JK")
        Return Registry.CurrentUser.CreateSubKey("Software\JK\" & If(_Globalny, "Wspolne", _Program))
    End Function

    ''' <summary>The saved value, else the default registered with AddNew, else "".</summary>
    Public Function Rejestr_Odczytaj(ByVal _Nazwa As String, ByVal _Globalny As Boolean) As String
        Using K As RegistryKey = Klucz(_Globalny)
            Dim _Wartosc As Object = K.GetValue(_Nazwa)
            If _Wartosc IsNot Nothing Then Return _Wartosc.ToString
        End Using
        Dim _Parametr = MyApp_Par_Dodatkowe.Znajdz(_Nazwa)
        Return If(_Parametr Is Nothing, "", _Parametr.Wartosc_Domyslna)
    End Function

    Public Sub Rejestr_Zapisz(ByVal _Nazwa As String, ByVal _Wartosc As String, ByVal _Globalny As Boolean)
        Using K As RegistryKey = Klucz(_Globalny)
            K.SetValue(_Nazwa, _Wartosc)
        End Using
    End Sub

    Public Function Rejestr_Czy_jest(ByVal _Nazwa As String, ByVal _Globalny As Boolean) As Boolean
        Using K As RegistryKey = Klucz(_Globalny)
            Return K.GetValue(_Nazwa) IsNot Nothing
        End Using
    End Function

    ''' <summary>Optima's folder from the parameter; the program's own folder when that does not exist.</summary>
    Public Function Rejestr_Odczytaj_Sciezka_Optima() As String
        Dim _Sciezka As String = Rejestr_Odczytaj("Ścieżka do programu Optima", False).Trim
        If _Sciezka <> "" AndAlso Directory.Exists(_Sciezka) Then Return _Sciezka
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

End Module
