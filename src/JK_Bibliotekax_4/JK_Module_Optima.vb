Public Module JK_Module_Optima

    ''' <summary>
    ''' Logs in to Optima and hands the login back in _Login; True on success. _Dane_Logowania
    ''' holds the operator, password and company; Nothing takes the default operator and
    ''' password (__OPT_Operator, __OPT_Haslo) and the company database. Optima runs from its
    ''' folder (_Katalog_Optima, Nothing: Rejestr_Odczytaj_Sciezka_Optima); it is locked for this
    ''' program unless _Bez_Blokady. A failure goes to the log, and to a message box with _Komunikat.
    ''' </summary>
    Public Function JK_CDN_Logowanie_OPT(ByVal _Moduly As String, ByVal _Dane_Logowania As String(), ByVal _Aplikacja As CDNBase.Application, ByRef _Login As Object,
                                         ByVal _Komunikat As Boolean, ByVal _Katalog_Optima As String, ByVal _Bez_Blokady As Boolean) As Boolean
        If _Dane_Logowania Is Nothing Then _Dane_Logowania = New String() {__OPT_Operator, __OPT_Haslo, _Serwer_Baza}
        Try
            Environment.CurrentDirectory = If(_Katalog_Optima, Rejestr_Odczytaj_Sciezka_Optima())
            If Not _Bez_Blokady Then _Aplikacja.LockApp(256, 5000)
            _Login = _Aplikacja.Login(_Dane_Logowania(0), _Dane_Logowania(1), _Dane_Logowania(2), If(_Moduly <> "", _Moduly, _Moduly_Optima))
            Return True
        Catch ex As Exception
            LOG_Zapisz_do_LOGu("#CBłąd logowania do Optimy (" & _Dane_Logowania(0) & ", " & _Dane_Logowania(2) & "): " & ex.Message, "", "Ścieżka do plików LOG")
            If _Komunikat Then MessageBox.Show(ex.Message, "Logowanie do Optimy", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

End Module
