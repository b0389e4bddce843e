Imports JK_Bibliotekax_4.Module_JK_Tabele

Public Class Module_JK_TabeleTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, but Polacz connects only once per run because it
    ''' is guarded by a shared flag, so every test here uses the same test database.
    ''' </summary>
    Public Sub New()
        Polacz()
    End Sub

    <Fact>
    Public Sub Insert_Select_i_Update_na_danych()
        ' The Jak_Nie_Ma calls create the table or column only when it is missing, so repeating
        ' this set-up against the shared database is harmless.
        Tabela_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Dane", "T_ID")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Dane", "T_Nazwa", "[nvarchar](100)", True, "")
        ' T_Ile is declared with a default of 0, and the second insert leaves it out, so the check
        ' that reads that row back expects 0.
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Dane", "T_Ile", "[int]", False, "0")
        ' Tabela_Insert returns the value of the column named in its fifth argument for the new
        ' row. Here that is the key T_ID, so two inserts in a row differ by exactly one.
        Dim _Id1 As Integer = Tabela_Insert("dbo.JK_Test_Dane", "T_Nazwa, T_Ile", "N'Zażółć gęślą jaźń', 5", "T_ID", "T_ID", False, 0)
        Dim _Id2 As Integer = Tabela_Insert("dbo.JK_Test_Dane", "T_Nazwa", "N'Łódź'", "T_ID", "T_ID", False, 0)
        Assert.True(_Id1 > 0)
        Assert.Equal(_Id1 + 1, _Id2)

        Dim _DT As DataTable = Tabela_Select("T_ID, T_Nazwa, T_Ile", "dbo.JK_Test_Dane", "T_ID = " & _Id2, "T_ID", False, 0)
        Assert.Equal("Łódź", _DT.Rows(0).Item("T_Nazwa"))
        Assert.Equal(0, _DT.Rows(0).Item("T_Ile"))
        ' T_ID must come back typed as Integer, so callers can compare it without converting.
        Assert.Equal(GetType(Integer), _DT.Columns("T_ID").DataType)
        ' top(1) ordered by T_ID picks the row from the first insert, which shows that Polish text
        ' round-trips through the concatenation and convert.
        Dim _DT2 As DataTable = Tabela_WykonajPolecenie_ExecuteReader("SELECT top(1) T_Nazwa + ' / ' + convert(nvarchar(10), T_Ile) AS Opis FROM dbo.JK_Test_Dane ORDER BY T_ID", False, 0)
        Assert.Equal("Zażółć gęślą jaźń / 5", _DT2.Rows(0).Item("Opis"))

        ' Tabela_WykonajPolecenie returns the affected row count: 2 when both ids match and 0 when
        ' no row matches.
        Assert.Equal(2, Tabela_WykonajPolecenie("update dbo.JK_Test_Dane set T_Ile = T_Ile + 1 where T_ID in (" & _Id1 & ", " & _Id2 & ")", False, 0))
        Assert.Equal(0, Tabela_WykonajPolecenie("update dbo.JK_Test_Dane set T_Ile = 1 where T_ID = -1", False, 0))
    End Sub

    <Fact>
    Public Sub Kolumna_wyliczana_i_powtorne_dodanie()
        Tabela_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Filtr", "F_ID")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Filtr", "F_Filtr", "[nvarchar](4000)", True, "")
        ' The six-argument overload adds a computed column. It takes the text after the last '=',
        ' trims it and converts it to int, or gives -9999 when there is no '='. For example, 'a =
        ' 1 and TrN_TrNID = 42 ' yields ' 42 ', which becomes 42.
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Filtr", "F_Filtr_ID", "[int]", "(case when charindex('=',[F_Filtr])>(0) then CONVERT([int],LTRIM(rtrim(reverse(substring(reverse([F_Filtr]),(1),charindex('=',reverse([F_Filtr]))-(1)))))) else (-9999) end)")
        Dim _Kolumny As Integer = Tabela_WykonajPolecenie_ExecuteReader("SELECT * FROM dbo.JK_Test_Filtr", False, 0).Columns.Count
        ' Adding the existing columns again, even with a different definition "(-1)", must leave
        ' the table untouched, so it keeps its 3 columns: ID, filter and computed.
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Filtr", "F_Filtr", "[nvarchar](4000)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", "", "JK_Test_Filtr", "F_Filtr_ID", "[int]", "(-1)")
        Assert.Equal(3, _Kolumny)
        Assert.Equal(_Kolumny, Tabela_WykonajPolecenie_ExecuteReader("SELECT * FROM dbo.JK_Test_Filtr", False, 0).Columns.Count)

        ' Naming the computed column as the value to return makes Insert give back the derived
        ' number rather than the key.
        Dim _Id As Integer = Tabela_Insert("dbo.JK_Test_Filtr", "F_Filtr", "N'a = 1 and TrN_TrNID = 42 '", "F_ID", "F_Filtr_ID", False, 0)
        Assert.Equal(42, _Id)
        Assert.Equal(-9999, Tabela_Insert("dbo.JK_Test_Filtr", "F_Filtr", "N'bez filtra'", "F_ID", "F_Filtr_ID", False, 0))
        Assert.True(Tabele_Czy_Jest_Obiekt("[dbo].[JK_Test_Filtr]", False))
        Assert.False(Tabele_Czy_Jest_Obiekt("[dbo].[JK_Nie_Ma]", False))
    End Sub

    <Fact>
    Public Sub Blad_polecenia_trafia_do_logu_a_nastepne_dziala()
        ' A unique empty folder lets the test find the log as the only file in it.
        Dim _Folder As String = Path.Combine(Path.GetTempPath(), "jk_log_" & Guid.NewGuid.ToString("N"))
        Module_LOG.LOG_Ustaw_Sciezke_Do_Pliku(_Folder)
        ' A failing command returns -1 instead of throwing, and it writes a log line marked with
        ' #C.
        Assert.Equal(-1, Tabela_WykonajPolecenie("update dbo.JK_Tabeli_Nie_Ma set X = 1", False, 0))
        ' A failing query gives an empty table, and the next query still runs normally.
        Assert.Equal(0, Tabela_WykonajPolecenie_ExecuteReader("select * from dbo.JK_Tabeli_Nie_Ma", False, 0).Rows.Count)
        Assert.Equal(1, Tabela_WykonajPolecenie_ExecuteReader("select 1", False, 0).Rows.Count)
        Dim _Log As String = File.ReadAllText(Directory.GetFiles(_Folder).Single())
        Assert.Contains("#C", _Log)
        Assert.Contains("JK_Tabeli_Nie_Ma", _Log)
    End Sub

    <Fact>
    Public Sub Parametr_czyta_domyslna_az_do_zapisu()
        ' The unique name ensures no stored value exists yet, so only the registered default can
        ' be read.
        Dim _Nazwa As String = "Parametr testowy " & Guid.NewGuid.ToString("N")
        ' AddNew registers the parameter with a default value. Reading returns that default while
        ' Rejestr_Czy_jest stays False, until Rejestr_Zapisz stores a real value.
        JK_Module1.MyApp_Par_Dodatkowe.AddNew(False, _Nazwa, "domyślna", "Testy")
        Assert.Equal("domyślna", JK_Rejestry.Rejestr_Odczytaj(_Nazwa, False))
        Assert.False(JK_Rejestry.Rejestr_Czy_jest(_Nazwa, False))
        JK_Rejestry.Rejestr_Zapisz(_Nazwa, "zapisana", False)
        Assert.Equal("zapisana", JK_Rejestry.Rejestr_Odczytaj(_Nazwa, False))
    End Sub

End Class
