''' <summary>
''' SQL on the program's connections. The trailing Boolean of each call picks the connection:
''' True the configuration database, False the company's (Connection_Baza); an Integer above 0 is
''' the command timeout in seconds. Errors go to the log (_Bledy_Do_Logu) and to a message box
''' (_Bledy_Do_Komunikatu); the call then returns an empty result.
''' </summary>
Public Module Module_JK_Tabele

    ''' <summary>The command that runs on Connection_Baza; the program may assign a new one.</summary>
    Public Tabela_WykonajPolecenie_Baza_Command As SqlCommand

    Friend Sub Blad(ByVal ex As Exception, ByVal _SQL As String)
        If _Bledy_Do_Logu Then Module_LOG.LOG_Zapisz_do_LOGu("#C" & ex.Message & " [" & _SQL & "]", "", "Ścieżka do plików LOG")
        If _Bledy_Do_Komunikatu Then MessageBox.Show(ex.Message & vbCrLf & _SQL, "Błąd SQL", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Function Polecenie(ByVal _SQL As String, ByVal _Konfiguracja As Boolean, ByVal _Czas As Integer, ByVal ParamArray _Parametry As Object()) As SqlCommand
        Dim C As SqlCommand
        If _Konfiguracja Then
            C = New SqlCommand With {.Connection = Connection_Konfiguracja}
        Else
            If Tabela_WykonajPolecenie_Baza_Command Is Nothing OrElse Tabela_WykonajPolecenie_Baza_Command.Connection IsNot Connection_Baza Then
                Tabela_WykonajPolecenie_Baza_Command = New SqlCommand With {.Connection = Connection_Baza}
            End If
            C = Tabela_WykonajPolecenie_Baza_Command
        End If
        If C.Connection.State <> ConnectionState.Open Then C.Connection.Open()
        C.CommandText = _SQL
        C.CommandType = CommandType.Text
        If _Czas > 0 Then C.CommandTimeout = _Czas
        C.Parameters.Clear()
        For i As Integer = 0 To _Parametry.Length - 1
            C.Parameters.AddWithValue("@p" & i, _Parametry(i))
        Next
        Return C
    End Function

    ''' <summary>Runs a statement; the number of rows it changed, -1 on error.</summary>
    Public Function Tabela_WykonajPolecenie(ByVal _SQL As String, ByVal _Konfiguracja As Boolean, ByVal _Czas As Integer) As Integer
        Try
            Return Polecenie(_SQL, _Konfiguracja, _Czas).ExecuteNonQuery()
        Catch ex As Exception
            Blad(ex, _SQL)
            Return -1
        End Try
    End Function

    Private Function Tabela(ByVal C As SqlCommand) As DataTable
        Dim _DT As New DataTable
        Using A As New SqlDataAdapter(C)
            A.Fill(_DT)
        End Using
        Return _DT
    End Function

    ''' <summary>The rows a query returns; an empty table on error.</summary>
    Public Function Tabela_WykonajPolecenie_ExecuteReader(ByVal _SQL As String, ByVal _Konfiguracja As Boolean, ByVal _Czas As Integer) As DataTable
        Try
            Return Tabela(Polecenie(_SQL, _Konfiguracja, _Czas))
        Catch ex As Exception
            Blad(ex, _SQL)
            Return New DataTable
        End Try
    End Function

    Public Function Tabela_Select(ByVal _Kolumny As String, ByVal _Tabela As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Konfiguracja As Boolean, ByVal _Czas As Integer) As DataTable
        Dim _SQL As String = "SELECT " & _Kolumny & " FROM " & _Tabela
        If _Warunek.Trim <> "" Then _SQL &= " WHERE " & _Warunek
        If _Sortowanie.Trim <> "" Then _SQL &= " ORDER BY " & _Sortowanie
        Return Tabela_WykonajPolecenie_ExecuteReader(_SQL, _Konfiguracja, _Czas)
    End Function

    ''' <summary>Inserts one row; returns its _Kolumna_Wyniku (the new id), -1 on error.</summary>
    Public Function Tabela_Insert(ByVal _Tabela As String, ByVal _Kolumny As String, ByVal _Wartosci As String, ByVal _Kolumna_ID As String, ByVal _Kolumna_Wyniku As String, ByVal _Konfiguracja As Boolean, ByVal _Czas As Integer) As Integer
        Dim _SQL As String = "INSERT INTO " & _Tabela & " (" & _Kolumny & ") VALUES (" & _Wartosci & "); " &
                             "SELECT " & _Kolumna_Wyniku & " FROM " & _Tabela & " WHERE " & _Kolumna_ID & " = SCOPE_IDENTITY()"
        Try
            Return CInt(Polecenie(_SQL, _Konfiguracja, _Czas).ExecuteScalar())
        Catch ex As Exception
            Blad(ex, _SQL)
            Return -1
        End Try
    End Function

    Private Function Liczba(ByVal _SQL As String, ByVal _Konfiguracja As Boolean, ByVal ParamArray _Parametry As Object()) As Integer
        Try
            Return CInt(Polecenie(_SQL, _Konfiguracja, 0, _Parametry).ExecuteScalar())
        Catch ex As Exception
            Blad(ex, _SQL)
            Return -1
        End Try
    End Function

    ''' <summary>Whether a table or view exists; the name may be [schema].[name].</summary>
    Public Function Tabele_Czy_Jest_Obiekt(ByVal _Nazwa As String, ByVal _Konfiguracja As Boolean) As Boolean
        Dim _Czesci As String() = _Nazwa.Replace("[", "").Replace("]", "").Split("."c)
        Dim _Schemat As String = If(_Czesci.Length > 1, _Czesci(_Czesci.Length - 2), "dbo")
        Return Liczba("SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = @p1", _Konfiguracja, _Schemat, _Czesci.Last) > 0
    End Function

    ''' <summary>Creates the table, with its IDENTITY key column, in the company database when it is missing.</summary>
    Public Sub Tabela_Dodaj_Jak_Nie_Ma(ByVal _Schemat As String, ByVal _Baza As String, ByVal _Tabela As String, ByVal _Kolumna_ID As String)
        If Tabele_Czy_Jest_Obiekt(_Schemat & "." & _Tabela, False) Then Exit Sub
        Tabela_WykonajPolecenie("CREATE TABLE [" & _Schemat & "].[" & _Tabela & "] ([" & _Kolumna_ID & "] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY)", False, 0)
    End Sub

    Private Function Jest_Kolumna(ByVal _Schemat As String, ByVal _Tabela As String, ByVal _Kolumna As String) As Boolean
        Return Liczba("SELECT COUNT(*) FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = @p1 AND COLUMN_NAME = @p2", False, _Schemat, _Tabela, _Kolumna) <> 0
    End Function

    ''' <summary>Adds the column when it is missing: its type, NULL or NOT NULL, and a default when one is given.</summary>
    Public Sub Tabela_Kolumna_Dodaj_Jak_Nie_Ma(ByVal _Schemat As String, ByVal _Baza As String, ByVal _Tabela As String, ByVal _Kolumna As String, ByVal _Typ As String, ByVal _Null As Boolean, ByVal _Domyslna As String)
        If Jest_Kolumna(_Schemat, _Tabela, _Kolumna) Then Exit Sub
        Dim _SQL As String = "ALTER TABLE [" & _Schemat & "].[" & _Tabela & "] ADD [" & _Kolumna & "] " & _Typ & If(_Null, " NULL", " NOT NULL")
        If _Domyslna <> "" OrElse Not _Null Then
            _SQL &= " DEFAULT (" & If(IsNumeric(_Domyslna), _Domyslna, "N'" & _Domyslna.Replace("'", "''") & "'") & ")"
        End If
        Tabela_WykonajPolecenie(_SQL, False, 0)
    End Sub

    ''' <summary>Adds a computed column (… AS formula) when it is missing.</summary>
    Public Sub Tabela_Kolumna_Dodaj_Jak_Nie_Ma(ByVal _Schemat As String, ByVal _Baza As String, ByVal _Tabela As String, ByVal _Kolumna As String, ByVal _Typ As String, ByVal _Formula As String)
        If Jest_Kolumna(_Schemat, _Tabela, _Kolumna) Then Exit Sub
        Tabela_WykonajPolecenie("ALTER TABLE [" & _Schemat & "].[" & _Tabela & "] ADD [" & _Kolumna & "] AS " & _Formula, False, 0)
    End Sub

    ''' <summary>Records this run of the program in dbo.JK_STAT of the company database.</summary>
    Public Sub Tabeal_STAT()
        Tabela_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_STAT", "STAT_ID")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_STAT", "STAT_Program", "[nvarchar](100)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_STAT", "STAT_Wersja", "[nvarchar](50)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_STAT", "STAT_Uzytkownik", "[nvarchar](100)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_STAT", "STAT_Data", "[nvarchar](50)", True, "")
        Dim _Program As Reflection.AssemblyName = If(Reflection.Assembly.GetEntryAssembly(), Reflection.Assembly.GetExecutingAssembly()).GetName()
        Try
            Polecenie("INSERT INTO dbo.JK_STAT (STAT_Program, STAT_Wersja, STAT_Uzytkownik, STAT_Data) VALUES (@p0, @p1, @p2, convert(nvarchar(20), getdate(), 120))", False, 0,
                      _Program.Name, _Program.Version.ToString, Environment.UserName).ExecuteNonQuery()
        Catch ex As Exception
            Blad(ex, "Tabeal_STAT")
        End Try
    End Sub

End Module
