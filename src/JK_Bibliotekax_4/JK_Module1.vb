Imports JK_Bibliotekax_4.JK_Struktury.MyApp_Par_Dodatkowe_Class.Par_Dodatkowy

Public Module JK_Module1

    ''' <summary>
    ''' The shared parameter list, from which JK_Form_Konfiguracja builds its tabs and fields.
    ''' </summary>
    Public MyApp_Par_Dodatkowe As New JK_Struktury.MyApp_Par_Dodatkowe_Class

    Public _Bledy_Do_Logu As Boolean = True
    Public _Bledy_Do_Komunikatu As Boolean = False
    Public _Sprawdzac_Wersje As Boolean = False

    Public _Serwer As String = ""
    Public _Serwer_Baza As String = ""
    Public _Serwer_Baza_Konfiguracyjna As String = ""
    Public _Serwer_User As String = ""
    Public _Serwer_Haslo As String = ""
    Public _Serwer_Integrated_Security As Boolean = False
    Public _Moduly_Optima As String = ""

    ''' <summary>The default Optima operator and password (parameters of the group "Optima").</summary>
    Public __OPT_Operator As String = ""
    Public __OPT_Haslo As String = ""

    ''' <summary>The company's database; Connection_Konfiguracja is Optima's configuration database.</summary>
    Public Connection_Baza As SqlConnection
    ''' <summary>
    ''' Stays Nothing unless Ustal_Connection was called with _Konfiguracja set to True.
    ''' </summary>
    Public Connection_Konfiguracja As SqlConnection

    ''' <summary>
    ''' Ustal_Connection calls this on every run, before the settings dialog and the registry reads.
    ''' </summary>
    Private Sub Zarejestruj_Parametry_Serwera()
        MyApp_Par_Dodatkowe.AddNew(False, "Serwer SQL", "localhost", "Serwer SQL")
        MyApp_Par_Dodatkowe.AddNew(False, "Baza danych firmy", "CDN_Firma_DEMO", "Serwer SQL")
        MyApp_Par_Dodatkowe.AddNew(False, "Baza konfiguracyjna", "CDN_KNF_Konfiguracja", "Serwer SQL")
        MyApp_Par_Dodatkowe.AddNew(False, "Użytkownik SQL", "sa", "Serwer SQL")
        MyApp_Par_Dodatkowe.AddNew(False, "Hasło SQL", "", "Serwer SQL")
        MyApp_Par_Dodatkowe.AddNew(False, "Zintegrowane zabezpieczenia <Tak/Nie>", "Nie", "Serwer SQL",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox, New String() {"Tak", "Nie"})
        MyApp_Par_Dodatkowe.AddNew(False, "Operator Optima", "ADMIN", "Optima")
        MyApp_Par_Dodatkowe.AddNew(False, "Hasło operatora Optima", "", "Optima")
        MyApp_Par_Dodatkowe.AddNew(False, "Ścieżka do programu Optima", "", "Optima")
    End Sub

    ''' <summary>
    ''' For example, with _Serwer "localhost", _Baza "CDN_Firma_DEMO" and integrated security on,
    ''' this gives "Data Source=localhost;Initial Catalog=CDN_Firma_DEMO;Integrated Security=True".
    ''' Otherwise user id and password are appended.
    ''' </summary>
    Private Function Connection_String(ByVal _Baza As String) As String
        Return "Data Source=" & _Serwer & ";Initial Catalog=" & _Baza & ";" &
               If(_Serwer_Integrated_Security, "Integrated Security=True", "user id=" & _Serwer_User & ";password=" & _Serwer_Haslo)
    End Function

    ''' <summary>
    ''' Reads the server settings, opens the company connection (and, with _Konfiguracja, the
    ''' configuration database's) and sets the form's Tag to True or False. When no connection can
    ''' be made, the Konfiguracja dialog lets the user correct the settings, and it tries once more.
    ''' </summary>
    Public Sub Ustal_Connection(ByVal _Formatka As Form, ByVal _Pokaz_Konfiguracje As Boolean, ByVal _Moduly As String, ByVal _Konfiguracja As Boolean)
        Zarejestruj_Parametry_Serwera()
        _Moduly_Optima = _Moduly
        ' At most two attempts are made. If the first connection fails, the second attempt always
        ' shows the settings dialog before reading the values again.
        For _Proba As Integer = 1 To 2
            If _Pokaz_Konfiguracje OrElse _Proba = 2 Then
                Dim F As New JK_Form_Konfiguracja
                F.ShowDialog()
            End If
            _Serwer = Rejestr_Odczytaj("Serwer SQL", False).Trim
            _Serwer_Baza = Rejestr_Odczytaj("Baza danych firmy", False).Trim
            _Serwer_Baza_Konfiguracyjna = Rejestr_Odczytaj("Baza konfiguracyjna", False).Trim
            _Serwer_User = Rejestr_Odczytaj("Użytkownik SQL", False).Trim
            ' The password is read untrimmed, while the other server values are trimmed.
            _Serwer_Haslo = Rejestr_Odczytaj("Hasło SQL", False)
            _Serwer_Integrated_Security = Rejestr_Odczytaj("Zintegrowane zabezpieczenia <Tak/Nie>", False).Trim.ToUpper = "TAK"
            __OPT_Operator = Rejestr_Odczytaj("Operator Optima", False)
            __OPT_Haslo = Rejestr_Odczytaj("Hasło operatora Optima", False)
            Try
                Connection_Baza = New SqlConnection(Connection_String(_Serwer_Baza))
                Connection_Baza.Open()
                If _Konfiguracja Then
                    Connection_Konfiguracja = New SqlConnection(Connection_String(_Serwer_Baza_Konfiguracyjna))
                    Connection_Konfiguracja.Open()
                End If
                ' This command is bound to the company connection only after every requested
                ' connection has opened.
                Tabela_WykonajPolecenie_Baza_Command = New SqlCommand With {.Connection = Connection_Baza, .CommandType = CommandType.Text}
                ' Callers read the form's Tag to learn whether the connections are ready.
                _Formatka.Tag = True
                Exit Sub
            Catch ex As Exception
                ' The failure is reported with the server and database names, and then the loop
                ' moves on to the next attempt.
                Module_JK_Tabele.Blad(ex, "Ustal_Connection: " & _Serwer & " / " & _Serwer_Baza)
            End Try
        Next
        ' Reached only after both attempts have failed.
        _Formatka.Tag = False
    End Sub

End Module
