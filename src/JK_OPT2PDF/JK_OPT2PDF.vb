Imports JK_OPT2PDF.pl.garlato
Imports System.IO
Imports System.Data.SqlClient
Imports Ionic.Zip
Imports JK_Bibliotekax_4
Imports JK_Bibliotekax_4.JK_Module1
Imports JK_Bibliotekax_4.Module_JK_Tabele
Imports JK_Bibliotekax_4.Module_JK_Licencja
Imports JK_Bibliotekax_4.Module_JK_Funkcje
Imports JK_Bibliotekax_4.Module_Form_Status
Imports JK_Bibliotekax_4.Module_LOG
Imports JK_Bibliotekax_4.Module_JK_Poczta
Imports JK_Bibliotekax_4.JK_Rejestry
Imports JK_Bibliotekax_4.JK_Module_Optima
Imports JK_Bibliotekax_4.JK_Struktury.MyApp_Par_Dodatkowe_Class.Par_Dodatkowy

Namespace Global.JK_OPT2PDF
''' <summary>
''' Renders ERP documents to files through the CDN COM objects, then optionally zips them with a
''' password, emails them and uploads them to FTP, recording each job in dbo.JK_OPT2PDF. The
''' constructor registers configuration entries and opens the database connection. Load reads that
''' configuration, splits the '#'-separated command line, checks the licence bits and calls Generuj
''' once per document filter. Generuj writes the job row, calls Wydruk_OPT2PDF once per print ID,
''' and then runs the zip, mail and FTP steps. State passes between these calls through
''' _Pliki_Wynikowe, _Zalogowano and the _PRAID/_PODID/_TrnID fields, and the process always ends
''' through Environment.Exit.
''' </summary>
Public Class JK_OPT2PDF

    ''' <summary>
    ''' Accumulated text of the current balloon; Pokaz_Balon appends to it and clears it on
    ''' "WYCZYSC", so each balloon shows every message since the last clear, not just the newest
    ''' one.
    ''' </summary>
    Dim Log_Wiersz As String = "Przetwarzam zadanie:"


#Region "Menu glowne"
    Public JK_OPT_Sesja
    Public JK_OPT_Login
    ''' <summary>
    ''' Created when the form is constructed; the login calls in Generuj and Wydruk_OPT2PDF pass a
    ''' fresh CDNBase.Application instead, and the resulting login is kept in JK_OPT_Login.
    ''' </summary>
    Public JK_OPT_Application As CDNBase.Application = New CDNBase.ApplicationClass
#End Region

    ''' <summary>
    ''' Filled by Generuj for each record, either from command-line fields 3-5 or from the stored
    ''' __OPT_ values when field 3 is JK_OPT2PDF; the company falls back to _Domyslny_akronim_firmy.
    ''' </summary>
    Public _OPT_Operator As String = ""
    Public _OPT_Haslo As String = ""
    Public _OPT_Firma As String = ""
    ''' <summary>
    ''' The _Domyslny_* fields hold configuration read in Load under the same description texts the
    ''' constructor registers. Several hold SQL text that is executed later, and a non-empty
    ''' command-line field overrides the matching one.
    ''' </summary>
    Public _Domyslny_OD As String = ""
    Public _Domyslny_Temat As String = ""
    Public _Domyslna_Wiadomosc As String = ""
    Public _Domyslne_Okno_Postepu As String = ""
    Public _Filtr_Wiele_Pozycji As String = ""
    Public _Domyslny_Filtr_Wiele_Pozycji As String = ""
    Public _Domyslny_akronim_firmy As String = ""
    Public _Domyslna_Sciezka_PDF As String = ""
    Public _Domyslna_Nazwa_Pliku As String = ""
    Public _Domyslny_Rodzaj_Wydruku As String = ""
    Public _Domyslny_Wydruk_Standardowy As String = ""
    Public _Domyslny_ID_Wydruku As String = ""
    Public _Domylnie_Kompresowac As String = ""
    Public _Domyslne_Haslo_Zip As String = ""

    Public _Domyslnie_Wysylac As String = ""
    Public _Domyslny_Aders_DO As String = ""
    Public _Domyslny_Aders_UDO As String = ""
    Public _Sciezka_Pliku_LOG As String = ""
    ''' <summary>
    ''' Set in Load from the "Loguj wszystkie działania" entry; when True, every message shown by
    ''' Pokaz_Balon is also written to the log file, not only errors.
    ''' </summary>
    Public _Loguj_Wszystko As Boolean = True

    ''' <summary>
    ''' _Czy_wysylac_plik_na_FTP is stored upper-cased (TAK/NIE/TAKZIP) so Generuj can compare it
    ''' directly once command-line field 18 is empty.
    ''' </summary>
    Public _Czy_wysylac_plik_na_FTP As String = ""
    Public _Adres_FTP As String = ""
    Public _Uzytkownik_FTP As String = ""
    Public _Haslo_FTP As String = ""
    Public _FTP_active As Boolean = False

    ''' <summary>
    ''' Configuration fallback for the IMIR period query, used by Wydruk_OPT2PDF only when the query
    ''' in command-line field 20 fails.
    ''' </summary>
    Public _Param_20 As String = ""
    Public _PRAID As Integer = -1
    Public _PODID As Integer = -1
    Public _TrnID As Integer = -1

    ''' <summary>
    ''' Full paths of the files produced for the current record; Load replaces the list before every
    ''' Generuj call, and Wydruk_OPT2PDF adds one path per print ID, so index 0 names the zip
    ''' archive.
    ''' </summary>
    Public _Pliki_Wynikowe As New Collections.ArrayList
    ''' <summary>
    ''' Shared across all Generuj and Wydruk_OPT2PDF calls so the COM login happens only once per
    ''' process, even when many filter rows are processed.
    ''' </summary>
    Public _Zalogowano As Boolean = False

    ''' <summary>
    ''' Kinds chosen from the codes PIT, IMIR, LP, HA (Handlowy) and PS; any other code gives
    ''' Nieokreslony, which no branch of Wydruk_OPT2PDF handles specially.
    ''' </summary>
    Enum Rodzaj_Dokumentu
        Nieokreslony
        Handlowy
        PIT
        LP
        PS
        IMIR
    End Enum

    ''' <summary>
    ''' Values assigned to Format.FormatPlikuDocelowego; only PortableDocFormat is used, and its
    ''' value 2 is what is sent to the COM object.
    ''' </summary>
    Enum UrzadzenieWydrukuFormatEksportu
        NoFormat = 0
        TextFile = 1
        PortableDocFormat = 2
        HTML = 3
        HTML40 = 4
        XML = 5
        Excel = 6
        WordForWindows = 7
        CrystalReport = 8
        RichText = 9
        ExcelDataOnly = 10
        EditableRichText = 11
    End Enum

    ''' <summary>
    ''' Registers every configuration entry with its description, default value, group and optional
    ''' combo choices, then sets the library's error-reporting flags and connects to the database
    ''' before the form loads.
    ''' </summary>
    Sub New()
        InitializeComponent()


        ' The description text serves as the key: Load reads each value back with Rejestr_Odczytaj
        ' using the identical string, so changing the wording on only one side makes Load read a
        ' different key.
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Czy pokazywać okno postępu <Tak/Nie>",
                                   "Tak",
                                   "Wspólne",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Loguj wszystkie działania, nie tylko błędy do pliku <Tak/Nie>",
                                   "Tak",
                                   "Wspólne",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Domyślny akronim firmy",
                                   "Firma DEMO",
                                   "Wspólne")


        '***
        'PARAMETRY ZWIAZANE WYLACZNIE Z GENEROWANIEM WYDRUKU
        '***
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Czy Filtr SQL umożliwiający wybór dokumentu do wydrukowania zwraca wiele pozycji <Tak/Nie>",
                                   "Tak",
                                   "Wydruk PDF",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie"})
        ' With the multi-row option set to Tak, this query is run in Load and every row's first
        ' column becomes one filter passed to Generuj; otherwise the text itself is used as the
        ' filter.
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) filtr dokumentu (np. 'Trn_TrnID = 123') do wydruku/wysyłki",
                                   "SELECT top(1) 123 as Trn_TrnID",
                                   "Wydruk PDF")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Pełna ścieżka określająca gdzie zapisać plik wynikowy PDF",
                                   "C:\Wydruki",
                                   "Wydruk PDF")
        ' @@PRAID@@ is replaced with _PRAID before execution; the value is only meaningful after
        ' Wydruk_OPT2PDF has loaded an employee-based document, otherwise it is still -1.
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) domyślną nazwę generowanego pliku wraz z rozszerzeniem",
                                   "SELECT  top(1) 'Wydruk_' + PRE_Kod + '.PDF' FROM CDN.PracEtaty WHERE (PRE_PraId = @@PRAID@@)",
                                   "Wydruk PDF")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Domyślny rodzaj drukowanego dokumentu <PIT/HA/IMIR/LP/PS>",
                                   "PIT",
                                   "Wydruk PDF",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"PIT", "HA", "IMIR", "LP", "PS"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Domyślny rodzaj wydruku <0 - standardowy/1 - użytkownika>",
                                   "0",
                                   "Wydruk PDF",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"0", "1"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Domyślny ID wydruku",
                                   "2744",
                                   "Wydruk PDF")
        ' Wydruk_OPT2PDF reads the columns by the names MiesOd, RokOd, MiesDo and RokDo, so a
        ' replacement query must keep these aliases.
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zwracające MiesOd, RokOd, MiesDo, RokDo dla wydruku IMIR",
                                   "Select MiesOd=1, RokOd=2020, MiesDo=12, RokDo=2020",
                                   "Wydruk PDF")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Czy kompresować wydruk <Tak/Nie>",
                                   "Tak",
                                   "Wydruk PDF",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zwracające hasło do archiwum",
                                   "select case when PRE_NipE <> '' then PRE_NipE else case when PRE_Paszport<>'' then PRE_Paszport else '123' end end from cdn.PracEtaty where Pre_PraID = @@PRAID@@",
                                   "Wydruk PDF")


        '***
        'PARAMETRY ZWIAZANE Z WYSYLKA POCZTA
        '***
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Czy wydruk wysyłać pocztą <Tak/Nie/TakZip>",
                                   "TakZip",
                                   "Wysyłka pocztą",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie", "TakZip"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) adres nadawcy wiadomości",
                                   "select 'biuro@firma.example'",
                                   "Wysyłka pocztą")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) temat wiadomości",
                                   "SELECT top(1) MSz_Temat FROM CDN.MailSzablony",
                                   "Wysyłka pocztą")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) treść wiadomości",
                                   "SELECT top(1) MSz_TrescHTML FROM CDN.MailSzablony",
                                   "Wysyłka pocztą")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) adres (lub adresy rozdzielone średnikami) poczty DO",
                                   "select 'aplikacje@firma.example ; biuro@firma.example'",
                                   "Wysyłka pocztą")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Zapytanie SQL zawracające w jednym polu (kolumnie) adres (lub adresy rozdzielone średnikami) poczty Ukrytej kopii",
                                   "select 'serwis@firma.example'",
                                   "Wysyłka pocztą")
        ' This path is the log location, and Load also uses it as the parent of a folder named
        ' after the company acronym.
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Pełna ścieżka określająca gdzie zapisać plik LOG z wysyłki",
                                   "C:\Wydruki",
                                   "Wysyłka pocztą")


        '***
        'PARAMETRY ZWIAZANE Z WYSYLKA FTP
        '***
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Czy wysyłać plik na FTP <Tak/Nie/TakZip>",
                                   "Nie",
                                   "Wysyłka na FTP",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie", "TakZip"})
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Adres FTP",
                                   "ftp://ftp.firma.example",
                                   "Wysyłka na FTP")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Użytkownik FTP",
                                   "xxx",
                                   "Wysyłka na FTP")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "Hasło FTP",
                                   "xxx",
                                   "Wysyłka na FTP")
        MyApp_Par_Dodatkowe.AddNew(False,
                                   "FTP active <Tak/Nie>",
                                   "Nie",
                                   "Wysyłka na FTP",
                                   MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox,
                                   New String() {"Tak", "Nie"})
        '_________________________________________________________________________________________

        _Bledy_Do_Logu = True
        ' Errors are routed to the log rather than to message boxes, and the window starts
        ' minimised because the program runs unattended from the command line.
        _Bledy_Do_Komunikatu = False
        _Sprawdzac_Wersje = False
        Me.WindowState = FormWindowState.Minimized
        Ustal_Connection(Me, False, "KB;KP", True)
        ' A False Tag after Ustal_Connection ends the process at once, before the table check and
        ' before Load runs.
        If Me.Tag = False Then End
        Sprawdz_Tabele_Local()

    End Sub

    ''' <summary>
    ''' Creates dbo.JK_OPT2PDF, its columns and the JK_Opt2Pdf_View view when they are missing, so
    ''' the job-status updates in Generuj have a target. Load calls it a second time after switching
    ''' Connection_Baza to the company database.
    ''' </summary>
    Private Sub Sprawdz_Tabele_Local()

        Tabela_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_ID")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_Wydr_Typ", "[nvarchar](50)", False, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_Filtr", "[nvarchar](4000)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_Wydr_Data", "[nvarchar](50)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_Wydr_Status", "[nvarchar](500)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_eMail_Data", "[nvarchar](50)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_eMail_eMail", "[nvarchar](500)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_eMail_Status", "[nvarchar](500)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_FTP_Data", "[nvarchar](50)", True, "")
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_FTP_Status", "[nvarchar](500)", True, "")
        ' Rows start non-archived (0); Generuj sets the flag to 1 on older rows with the same type
        ' and filter, so the view shows only the latest job for each document.
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_Archiwalny", "[bit]", True, "0")
        ' Computed column holding the number after the last '='. For 'Trn_TrnID = 123', reversing
        ' gives '321 = DInrT_nrT', the first '=' is at 5, the first 4 characters reversed and
        ' trimmed give 123. A filter without '=' yields -9999.
        Tabela_Kolumna_Dodaj_Jak_Nie_Ma("dbo", _Serwer_Baza, "JK_OPT2PDF", "OPT2PDF_Filtr_ID", "[int]", "(case when charindex('=',[OPT2PDF_Filtr])>(0) then CONVERT([int],LTRIM(rtrim(reverse(substring(reverse([OPT2PDF_Filtr]),(1),charindex('=',reverse([OPT2PDF_Filtr]))-(1)))))) else (-9999) end)")
        ' The view filters out archived rows, treating NULL as non-archived; it is only created if
        ' missing, so a changed definition here does not alter an existing view.
        If Tabele_Czy_Jest_Obiekt("[dbo].[JK_Opt2Pdf_View]", False) = False Then
            Dim SQL_View As String = ""
            SQL_View &= "CREATE VIEW [dbo].[JK_Opt2Pdf_View] " & vbCrLf
            SQL_View &= "AS " & vbCrLf
            SQL_View &= "SELECT * FROM dbo.JK_OPT2PDF WHERE (OPT2PDF_Archiwalny = 0 OR OPT2PDF_Archiwalny IS NULL) " & vbCrLf
            Tabela_WykonajPolecenie(SQL_View, False, 0)
        End If

    End Sub

    ''' <summary>
    ''' Single output channel for progress. With the progress window set to TAK, messages go to the
    ''' status form; otherwise they build up in Log_Wiersz and are shown as a tray balloon.
    ''' "WYCZYSC" is a sentinel that only clears the accumulated text, and every other message can
    ''' also be logged to file.
    ''' </summary>
    Public Sub Pokaz_Balon(ByVal _tekst As String)
        If _Domyslne_Okno_Postepu.ToUpper.Trim = "TAK" Then
            If _tekst = "WYCZYSC" Then
                Log_Wiersz = ""
            Else
                Form_Status_Dodaj_Opis(_tekst, False, "", False, False)
                If _Loguj_Wszystko = True Then
                    LOG_Zapisz_do_LOGu(_tekst, "", "Ścieżka do plików LOG")
                End If
            End If
        Else
            If _tekst = "WYCZYSC" Then
                Log_Wiersz = ""
            Else
                ' Only the "#C" prefix is removed here; the whole accumulated text is re-shown for
                ' 5000 ms with the assembly version in the title.
                Log_Wiersz &= vbCrLf & _tekst.Replace("#C", "")
                NotifyIcon1.ShowBalloonTip(5000, "JK OPT 2 PDF [" & My.Application.Info.Version.ToString & "]", Log_Wiersz, ToolTipIcon.Info)
                If _Loguj_Wszystko = True Then
                    LOG_Zapisz_do_LOGu(_tekst, "", "Ścieżka do plików LOG")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads one licence bit from _Licencja_WersjaNr, counting positions from the left of a
    ''' zero-padded binary string. For 37 the binary is "100101", padded to 7 it becomes "0100101",
    ''' so position 2 gives True and position 1 gives False. A value needing more than _ile_poz_max
    ''' bits makes Space get a negative count and throw.
    ''' </summary>
    Private Function Oddaj_Opcje_Licencji(_poz, _ile_poz_max) As Boolean
        Dim _wynik As String
        Dim _liczba_wyjsciowa = Convert.ToString(_Licencja_WersjaNr, 2)
        Dim _maska = Space(_ile_poz_max - _liczba_wyjsciowa.Length).Replace(" ", "0") & _liczba_wyjsciowa
        _wynik = Mid(_maska, _poz, 1)
        Return IIf(_wynik = 1, True, False)
    End Function

    ''' <summary>
    ''' Runs the whole job: it reads the configuration, handles the configuration modes, checks the
    ''' licence, prints via Generuj and exits with 0 only when the final result is "OK". Every path
    ''' ends in Environment.Exit, so the form never stays open.
    ''' </summary>
    Private Sub JK_OPT2PDF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        Application.DoEvents()

        ' The log path is set before anything else so messages from the steps below are written;
        ' it is reset later to a per-company subfolder.
        _Sciezka_Pliku_LOG = Rejestr_Odczytaj("Pełna ścieżka określająca gdzie zapisać plik LOG z wysyłki", False).ToString.Trim
        LOG_Ustaw_Sciezke_Do_Pliku(_Sciezka_Pliku_LOG)

        _Domyslny_OD = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) adres nadawcy wiadomości", False).ToString.Trim
        _Domyslny_Temat = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) temat wiadomości", False).ToString.Trim
        _Domyslna_Wiadomosc = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) treść wiadomości", False).ToString.Trim
        _Domyslne_Okno_Postepu = Rejestr_Odczytaj("Czy pokazywać okno postępu <Tak/Nie>", False).ToString.Trim
        _Filtr_Wiele_Pozycji = Rejestr_Odczytaj("Czy Filtr SQL umożliwiający wybór dokumentu do wydrukowania zwraca wiele pozycji <Tak/Nie>", False).ToString.Trim
        _Domyslny_Filtr_Wiele_Pozycji = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) filtr dokumentu (np. 'Trn_TrnID = 123') do wydruku/wysyłki", False).ToString.Trim
        _Domyslny_akronim_firmy = Rejestr_Odczytaj("Domyślny akronim firmy", False).ToString.Trim
        _Domyslna_Sciezka_PDF = Rejestr_Odczytaj("Pełna ścieżka określająca gdzie zapisać plik wynikowy PDF", False).ToString.Trim
        _Domyslna_Nazwa_Pliku = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) domyślną nazwę generowanego pliku wraz z rozszerzeniem", False).ToString.Trim
        _Domyslny_Rodzaj_Wydruku = Rejestr_Odczytaj("Domyślny rodzaj drukowanego dokumentu <PIT/HA/IMIR/LP/PS>", False).ToString.Trim
        _Domyslny_Wydruk_Standardowy = Rejestr_Odczytaj("Domyślny rodzaj wydruku <0 - standardowy/1 - użytkownika>", False).ToString.Trim
        _Domyslny_ID_Wydruku = Rejestr_Odczytaj("Domyślny ID wydruku", False).ToString.Trim
        _Domylnie_Kompresowac = Rejestr_Odczytaj("Czy kompresować wydruk <Tak/Nie>", False).ToString.Trim
        _Domyslne_Haslo_Zip = Rejestr_Odczytaj("Zapytanie SQL zwracające hasło do archiwum", False).ToString.Trim

        _Domyslnie_Wysylac = Rejestr_Odczytaj("Czy wydruk wysyłać pocztą <Tak/Nie/TakZip>", False).ToString.Trim
        _Domyslny_Aders_DO = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) adres (lub adresy rozdzielone średnikami) poczty DO", False).ToString.Trim
        _Domyslny_Aders_UDO = Rejestr_Odczytaj("Zapytanie SQL zawracające w jednym polu (kolumnie) adres (lub adresy rozdzielone średnikami) poczty Ukrytej kopii", False).ToString.Trim

        ' Only the exact text Tak (in any case, trimmed) enables full logging; anything else logs
        ' errors only.
        _Loguj_Wszystko = Rejestr_Odczytaj("Loguj wszystkie działania, nie tylko błędy do pliku <Tak/Nie>", False).ToString.Trim.ToUpper = "TAK"


        _Czy_wysylac_plik_na_FTP = Rejestr_Odczytaj("Czy wysyłać plik na FTP <Tak/Nie/TakZip>", False).ToString.Trim.ToUpper
        ' The FTP user and password are kept as read, without trimming, unlike the other entries.
        _Adres_FTP = JK_LastChar(Rejestr_Odczytaj("Adres FTP", False), "/")
        _Uzytkownik_FTP = Rejestr_Odczytaj("Użytkownik FTP", False)
        _Haslo_FTP = Rejestr_Odczytaj("Hasło FTP", False)
        _FTP_active = Rejestr_Odczytaj("FTP active <Tak/Nie>", False).ToString.Trim.ToUpper = "TAK"

        _Param_20 = Rejestr_Odczytaj("Zapytanie SQL zwracające MiesOd, RokOd, MiesDo, RokDo dla wydruku IMIR", False).ToString.Trim

        Dim _Wynik As String

        Application.DoEvents()

        Try
            'TYLE MUSI SIE ZGADZAC => PARAMETRYY
            Dim param As String() = Command().Split(New Char() {"#"c})


            ' Fields are trimmed in place. Used indexes: 0 progress window or a configuration
            ' mode, 1 filter or filter query, 3/4 operator and password, 5 company, 6 source ID, 7
            ' comma-separated print IDs, 8 output folder, 9 file name or query, 10 document kind,
            ' 11 compress, 12 password query, 13 mail mode, 14/15 To and BCC queries, 18 FTP mode,
            ' 19 extra-files query, 20 IMIR period query. Fewer fields raise an index exception,
            ' which the outer Catch turns into exit code 1.
            Dim s As Integer
            For s = 0 To param.Length - 1
                param(s) = param(s).Trim
            Next s
            ' The "Konfiguracja" and "KonfiguracjaSMTP" first fields open a settings dialog and
            ' then exit with code 0 without printing anything.
            If param(0).Trim.ToUpper = "Konfiguracja".ToUpper Then
                Dim F As New JK_Form_Konfiguracja
                F.ShowDialog()
                NotifyIcon1.Dispose()
                Environment.ExitCode = 0
                Environment.Exit(0)
                MyBase.Dispose()

            End If
            If param(0).ToUpper = "KonfiguracjaSMTP".ToUpper Then
                Dim F As New JK_Form_Poczta_SMTP_Ustawienia
                F.ShowDialog()
                NotifyIcon1.Dispose()
                Environment.ExitCode = 0
                Environment.Exit(0)
                MyBase.Dispose()
            End If

            ' An empty filter falls back to the configured filter or filter query, which is
            ' interpreted according to _Filtr_Wiele_Pozycji further down.
            If param(1).Trim = "" Then param(1) = _Domyslny_Filtr_Wiele_Pozycji


            _Wynik = ""

            'Sprawdzamy licencje
            If _Czy_Wersja_Demo = True Then
                ' In demo mode nothing is printed: the licence text is shown for 10 seconds,
                ' _Wynik stays empty and the process exits with code 1.
                Log_Wiersz = ""
                Pokaz_Balon("#C" & "Licencja dla: " + _Licencja_Text + vbCrLf + "Asysta: " + _Licencja_Asysta + vbCrLf)
                Threading.Thread.Sleep(10000)
            Else
                ' The company name (field 5 or the default acronym) becomes a subfolder of the log
                ' path; double quotes become single quotes and '/' becomes '_' so the name is
                ' usable as a folder, and the same expression is repeated for the log path.
                If Directory.Exists(JK_LastChar(_Sciezka_Pliku_LOG, "\") & IIf(param(5).Trim <> "", param(5).Trim, _Domyslny_akronim_firmy.Trim).ToString.Replace("""", "'").Replace("/", "_") & "\") = False Then Directory.CreateDirectory(JK_LastChar(_Sciezka_Pliku_LOG, "\") & IIf(param(5).Trim <> "", param(5).Trim, _Domyslny_akronim_firmy.Trim).ToString.Replace("""", "'").Replace("/", "_") & "\")
                LOG_Ustaw_Sciezke_Do_Pliku(JK_LastChar(_Sciezka_Pliku_LOG, "\") & IIf(param(5).Trim <> "", param(5).Trim, _Domyslny_akronim_firmy.Trim).ToString.Replace("""", "'").Replace("/", "_") & "\")

                ' A non-empty first field overrides the configured progress-window choice for this
                ' run, which changes where Pokaz_Balon sends output.
                If param(0).Trim <> "" Then _Domyslne_Okno_Postepu = param(0).Trim.ToUpper

                ' Upper-cased kind code used for the licence check below; Generuj recomputes the
                ' same choice for each record.
                Dim _Rodzaj_Wydruku As String = IIf(param(10).Trim.ToUpper <> "", param(10).Trim.ToUpper, _Domyslny_Rodzaj_Wydruku.Trim.ToUpper)

                ' Bit positions out of 7, counted from the left: 4 allows HA, 5 LP, 6 PIT and
                ' IMIR, 7 PS, while bits 1 to 3 decide the licence validity paths below.
                Dim Opcja_4_FS = Oddaj_Opcje_Licencji(4, 7)
                Dim Opcja_5_HA = Oddaj_Opcje_Licencji(5, 7)
                Dim Opcja_6_PIT_IMIR = Oddaj_Opcje_Licencji(6, 7)
                Dim Opcja_7_PS = Oddaj_Opcje_Licencji(7, 7)
                Dim Opcja_3_IMIR = Oddaj_Opcje_Licencji(3, 7)
                Dim Opcja_2_FTP = Oddaj_Opcje_Licencji(2, 7)
                Dim Opcja_1_POCZTA = Oddaj_Opcje_Licencji(1, 7)

                '________________________________________
                Dim Opcja_4_FS_JK = JK_Licencja_Oddaj_Opcje(4, 7)
                Dim Opcja_5_HA_JK = JK_Licencja_Oddaj_Opcje(5, 7)
                Dim Opcja_6_PIT_IMIR_JK = JK_Licencja_Oddaj_Opcje(6, 7)
                Dim Opcja_7_PS_JK = JK_Licencja_Oddaj_Opcje(7, 7)
                Dim Opcja_3_IMIR_JK = JK_Licencja_Oddaj_Opcje(3, 7)
                Dim Opcja_2_FTP_JK = JK_Licencja_Oddaj_Opcje(2, 7)
                Dim Opcja_1_POCZTA_JK = JK_Licencja_Oddaj_Opcje(1, 7)
                '________________________________________
                Dim _Licencja_OK As Boolean = False
                ' Starts False; bit 3 or bit 1 makes it True here because this branch already
                ' excludes demo mode, and the FTP-licence path below can overwrite it either way.
                If Opcja_3_IMIR Or Opcja_1_POCZTA Then
                    _Licencja_OK = (_Czy_Wersja_Demo = False)
                End If

                ' Reconnects Connection_Baza and the shared command object to the company's own
                ' database, so later Tabela_* calls and the job table work on that database.
                If Opcja_2_FTP Or Opcja_1_POCZTA Then
                    Try


                        ' Looks up the company by Baz_Nazwa (quotes doubled) and takes the
                        ' database name from Baz_Dostep: for 'NET:CDN_A,SRV' the 'NET:' prefix is
                        ' removed and the text before the first comma, CDN_A, is returned. Zero
                        ' rows make Rows(0) throw into the Catch below.
                        Dim _DTT As DataTable = Tabela_Select("SUBSTRING(REPLACE(Baz_Dostep, 'NET:', ''), 1, CHARINDEX(',', REPLACE(Baz_Dostep, 'NET:', '')) - 1) AS Baza, Baz_BazID", "CDN.Bazy", "(Baz_Nazwa = '" & Replace(IIf(param(5).Trim <> "", param(5).Trim.ToUpper, _Domyslny_akronim_firmy), "'", "''") & "')", "", True, 0)
                        Dim _Connection_BazaTMP As String = "Data Source=" & _Serwer & ";Initial Catalog=" + _DTT.Rows(0).Item("Baza") + ";" + IIf(_Serwer_Integrated_Security, "Integrated Security=True", "user id=" + _Serwer_User + ";password=" + _Serwer_Haslo).ToString
                        Try
                            Connection_Baza.Close()
                        Catch ex As Exception

                        End Try

                        ' The command object gets a 15-second timeout and text type, and it is
                        ' bound to the new connection; Tabeal_STAT and the table check run only
                        ' after it is ready.
                        Connection_Baza = New SqlClient.SqlConnection(_Connection_BazaTMP)
                        Connection_Baza.Open()
                        Tabela_WykonajPolecenie_Baza_Command = New SqlCommand
                        Tabela_WykonajPolecenie_Baza_Command.Connection = Connection_Baza
                        Tabela_WykonajPolecenie_Baza_Command.CommandTimeout = 15
                        Tabela_WykonajPolecenie_Baza_Command.CommandType = CommandType.Text
                        Tabeal_STAT()
                        Sprawdz_Tabele_Local()
                        If Opcja_2_FTP Then
                            Dim _Licencja_Firma As DataTable = Tabela_Select("Fir_Wartosc", "CDN.Firma", "(Fir_Numer = 1101)", "", False, 0)
                            Dim _Licencja As String() = Nothing
                            Dim _pobieraj_licencje = True
                            ' The cached licence is stored under "Parametry" plus the five-digit
                            ' database ID, for example ID 7 gives "Parametry00007", and is passed
                            ' through JK_Kr with "DLL" on both write and read.
                            If Rejestr_Czy_jest("Parametry" & Format(_DTT.Rows(0).Item("Baz_BazID"), "00000"), False) Then
                                Dim _lic_text_rejestr As String = JK_Kr(Rejestr_Odczytaj("Parametry" & Format(_DTT.Rows(0).Item("Baz_BazID"), "00000"), False), False, "DLL")
                                ' The cached value is "<date>^<licence line>"; it is reused only
                                ' when the date part equals today's date in
                                ' JK_Data_to_Data_Clarion form, so the licence is fetched at most
                                ' once a day per database.
                                If _lic_text_rejestr.Split("^")(0) = JK_Data_to_Data_Clarion(Format(Now(), "yyyy-MM-dd")) Then
                                    _pobieraj_licencje = False
                                    _Licencja = Przetlumacz_Licencje_Tablica_Danych(_lic_text_rejestr.Split("^")(1))
                                End If
                            End If
                            If _pobieraj_licencje = True Then
                                ' The company value Fir_Numer 1101, with spaces and dashes
                                ' removed, and the assembly name identify the licence to JK_FTP2.
                                ' Only the first line of the answer is cached, while the full text
                                ' is parsed.
                                Dim _Licencja_Text As String = JK_FTP2.FTP_Odczytaj_Licencje_Aplikacji(_Licencja_Firma.Rows(0).Item("Fir_Wartosc").ToString.Replace(" ", "").Replace("-", ""), My.Application.Info.AssemblyName)
                                Rejestr_Zapisz("Parametry" & Format(_DTT.Rows(0).Item("Baz_BazID"), "00000"), JK_Kr(JK_Data_to_Data_Clarion(Format(Now(), "yyyy-MM-dd")) & "^" & _Licencja_Text.Split(vbCrLf)(0).Trim, True, "DLL"), False)
                                _Licencja = Przetlumacz_Licencje_Tablica_Danych(_Licencja_Text)
                            End If
                            Try

                                ' Elements 3 and 4 are compared as text against today's date in
                                ' yyyy-MM-dd form, which orders correctly for that format; both
                                ' must be today or later. A missing element or a parse failure
                                ' makes the check False.
                                If (_Licencja(3) >= Format(Now(), "yyyy-MM-dd") And _Licencja(4) >= Format(Now(), "yyyy-MM-dd")) = True Then
                                    _Licencja_OK = True
                                Else
                                    _Licencja_OK = False
                                End If

                            Catch ex As Exception
                                _Licencja_OK = False
                            End Try

                        End If
                    Catch ex As Exception
                        ' A failure in the reconnect or in the company lookup leaves _Licencja_OK
                        ' as set before this block.
                        oo()

                    End Try
                End If

                ' Printing requires both the licence bit for the chosen kind and _Licencja_OK; an
                ' unknown or empty kind matches no bit and reaches the "no licence" message, which
                ' is shown for 10 seconds.
                If ((_Rodzaj_Wydruku = "HA" And Opcja_4_FS) Or (_Rodzaj_Wydruku = "LP" And Opcja_5_HA) Or ((_Rodzaj_Wydruku = "PIT" And Opcja_6_PIT_IMIR) Or (_Rodzaj_Wydruku = "IMIR" And Opcja_6_PIT_IMIR)) Or (_Rodzaj_Wydruku = "PS" And Opcja_7_PS)) And _Licencja_OK = True Then
                    If _Filtr_Wiele_Pozycji.ToUpper = "TAK" Then
                        ' In multi mode field 1 is executed as SQL and each row's first column
                        ' replaces field 1 before Generuj, so every document gets its own job row,
                        ' file list and mail.
                        Dim _DT As DataTable = Tabela_WykonajPolecenie_ExecuteReader(param(1).Trim, False, 0)
                        Dim _LP As Integer = 0
                        For Each _dr As DataRow In _DT.Rows
                            param(1) = _dr(0).ToString.Trim
                            _LP += 1
                            _Pliki_Wynikowe = New Collections.ArrayList
                            Dim _Wynik_LP As String = Generuj(param, _DT.Rows.Count, _LP)
                            ' The first record's result is taken, then later results replace it
                            ' only while it is still "OK", so the first failure sticks: OK, error,
                            ' OK ends as that error.
                            If _LP = 1 Or _Wynik = "OK" Then _Wynik = _Wynik_LP
                        Next
                    Else
                        ' Single mode uses field 1 directly as the document filter and reports it
                        ' as record 1 of 1.
                        _Pliki_Wynikowe = New Collections.ArrayList
                        _Wynik = Generuj(param, 1, 1)
                    End If
                Else
                    Log_Wiersz = ""
                    Pokaz_Balon("#C" + "Nie posiadasz licencji na generowanie wydruków typu " + _Rodzaj_Wydruku + " dla firmy: " + IIf(param(5).Trim <> "", param(5).Trim.ToUpper, _Domyslny_akronim_firmy) + vbCrLf)
                    Threading.Thread.Sleep(10000)
                End If
            End If
            ' With the progress window in use, the process waits while the status form is visible
            ' if it recorded warnings or errors, so the user can read them; otherwise the form is
            ' closed right away.
            If _Domyslne_Okno_Postepu.Trim.ToUpper = "TAK" Then
                If Form_Status_Ostrzezen <> 0 Or Form_Status_Bledow <> 0 Then
                    Do While Form_Status_Formatka.Visible
                        Threading.Thread.Sleep(100)
                        Application.DoEvents()
                    Loop
                Else
                    Form_Status_Zamknij_Okno()

                End If
            End If
            NotifyIcon1.Dispose()
            ' Exit code 0 only for an exact "OK"; an empty or Nothing result (demo, no licence,
            ' failed login) and any error text exit with 1.
            If _Wynik = "OK" Then
                Environment.ExitCode = 0
                Environment.Exit(0)
            Else
                Environment.ExitCode = 1
                Environment.Exit(1)
            End If

        Catch ex As Exception
            Environment.ExitCode = 1
            Environment.Exit(1)

        End Try
        Environment.ExitCode = 1
        Environment.Exit(1)
    End Sub

    ''' <summary>
    ''' Processes one document filter: reads display data for mail templates, archives older job
    ''' rows and inserts a new one, logs in once, prints each ID via Wydruk_OPT2PDF, and when all
    ''' prints are OK it zips, mails and uploads. Returns "OK", an error text, or Nothing when the
    ''' login fails.
    ''' </summary>
    Function Generuj(ByVal param As Array, ByVal _Ile_Rekordow As Integer, ByVal _rekord_lp As Integer) As String
        Dim _Error As String = Nothing
        Pokaz_Balon("WYCZYSC")
        Dim Rodzaj_Dok As Rodzaj_Dokumentu = Nothing

        Dim _Nabywca As String = ""
        Dim _Odbiorca As String = ""
        Dim _Numer_Pelny As String = ""
        Dim _Numer_Zamowienia_z_opisu As String = ""
        Dim _Uwagi_z_opisu As String = ""

        ' Recomputes the kind per record from field 10 or the default; only HA and PS read extra
        ' data here, used for @@NUMERPELNY@@ and the other mail placeholders.
        Select Case IIf(param(10).Trim <> "", param(10).trim.ToUpper, _Domyslny_Rodzaj_Wydruku.Trim)
            Case "PIT"
                Rodzaj_Dok = Rodzaj_Dokumentu.PIT
            Case "IMIR"
                Rodzaj_Dok = Rodzaj_Dokumentu.IMIR
            Case "LP"
                Rodzaj_Dok = Rodzaj_Dokumentu.LP
            Case "HA"
                Rodzaj_Dok = Rodzaj_Dokumentu.Handlowy
                ' Field 1 is used as the WHERE clause on cdn.tranag, so the filter must be valid
                ' SQL for that table as well as for the COM lookup.
                Dim _DT As DataTable = Tabela_Select("*", "cdn.tranag", param(1), "", False, 0)
                If _DT.Rows.Count > 0 Then
                    ' Name parts 2 and 3 are appended through JK_Czy_Puste with a space separator,
                    ' giving buyer and recipient names for the mail templates.
                    _Nabywca = _DT.Rows(0).Item("TrN_PodNazwa1") & JK_Czy_Puste(_DT.Rows(0).Item("TrN_PodNazwa2"), " ", False) & JK_Czy_Puste(_DT.Rows(0).Item("TrN_PodNazwa3"), " ", False)
                    _Odbiorca = _DT.Rows(0).Item("TrN_OdbNazwa1") & JK_Czy_Puste(_DT.Rows(0).Item("TrN_OdbNazwa2"), " ", False) & JK_Czy_Puste(_DT.Rows(0).Item("TrN_OdbNazwa3"), " ", False)
                    _Numer_Pelny = _DT.Rows(0).Item("Trn_NumerPelny")
                    If _DT.Rows(0).Item("TrN_Opis").ToString.Trim <> "" Then
                        ' The description is split on carriage returns and its last line, trimmed
                        ' of CR/LF, becomes both the order number and the notes placeholder value.
                        Dim _tmp As String() = _DT.Rows(0).Item("TrN_Opis").ToString.Split(Chr(13))
                        _Numer_Zamowienia_z_opisu = _tmp(_tmp.Length - 1).Trim.Replace(Chr(13), "").Replace(Chr(10), "")
                        _Uwagi_z_opisu = _Numer_Zamowienia_z_opisu
                    End If
                End If
            Case "PS"
                Rodzaj_Dok = Rodzaj_Dokumentu.PS
                Dim _DT As DataTable = Tabela_Select("*", "cdn.BnkDokNag", param(1), "", False, 0)
                If _DT.Rows.Count > 0 Then
                    _Nabywca = ""
                    _Odbiorca = ""
                    ' Only when BDN_PodmiotTyp is 1 are the counterparty names looked up in
                    ' cdn.Kontrahenci, and then buyer and recipient are the same; otherwise both
                    ' stay empty.
                    If _DT.Rows(0).Item("BDN_PodmiotTyp") = 1 Then
                        Dim _DTP = Tabela_Select("*", "cdn.Kontrahenci", " Knt_KntID = " & _DT.Rows(0).Item("BDN_PodmiotID"), "", False, 0)
                        If _DTP.Rows.Count > 0 Then
                            _Nabywca = _DTP.Rows(0).Item("Knt_Nazwa1") & JK_Czy_Puste(_DTP.Rows(0).Item("Knt_Nazwa2"), " ", False) & JK_Czy_Puste(_DTP.Rows(0).Item("Knt_Nazwa3"), " ", False)
                            _Odbiorca = _Nabywca
                        End If
                    End If
                    _Numer_Pelny = _DT.Rows(0).Item("BDN_NumerPelny")
                    If _DT.Rows(0).Item("BDN_Uwagi").ToString.Trim <> "" Then
                        Dim _tmp As String() = _DT.Rows(0).Item("BDN_Uwagi").ToString.Split(Chr(13))
                        _Uwagi_z_opisu = _tmp(_tmp.Length - 1).Trim.Replace(Chr(13), "").Replace(Chr(10), "")
                    End If
                End If
            Case Else
                Rodzaj_Dok = Rodzaj_Dokumentu.Nieokreslony
        End Select

        ' Operator name JK_OPT2PDF selects the credentials held in __OPT_Haslo and __OPT_Operator
        ' instead of fields 3 and 4.
        If param(3).Trim.ToUpper = "JK_OPT2PDF".ToUpper Then
            _OPT_Haslo = __OPT_Haslo.Trim
            _OPT_Operator = __OPT_Operator.Trim
        Else
            _OPT_Haslo = param(4).trim
            _OPT_Operator = param(3).trim
        End If
        _OPT_Firma = IIf(param(5).Trim <> "", param(5).trim, _Domyslny_akronim_firmy.Trim)

        Pokaz_Balon("#N" & "Dane wejściowe (" & _rekord_lp & " z " & _Ile_Rekordow & ") :")
        Pokaz_Balon("baza: " + _OPT_Firma + " operator: " + _OPT_Operator + IIf(_Filtr_Wiele_Pozycji.Trim <> "TAK", " filtr: " & param(1).trim, ""))

        Dim _VL As String
        ' Values for the new job row: kind, filter with quotes doubled, print time as text in
        ' style 120 (yyyy-mm-dd hh:mi:ss), and four empty status/mail fields.
        _VL = "'" & IIf(param(10).Trim <> "", param(10).trim.ToUpper, _Domyslny_Rodzaj_Wydruku.Trim) & "','" & param(1).ToString.Trim.Replace("'", "''") & "', convert( nvarchar(20), getdate() , 120), '','','',''"
        ' Older rows with the same kind and filter are marked archived before the insert, so
        ' JK_Opt2Pdf_View holds only the latest job per document; the new OPT2PDF_ID is used for
        ' every later status update.
        Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_Archiwalny = 1 where OPT2PDF_Wydr_Typ = '" & IIf(param(10).Trim <> "", param(10).trim.ToUpper, _Domyslny_Rodzaj_Wydruku.Trim) & "' and OPT2PDF_Filtr = '" & param(1).ToString.Trim.Replace("'", "''") & "'", False, 0)
        Dim _ID_JK_OPT2PDF As Integer = Tabela_Insert("dbo.JK_OPT2PDF", "OPT2PDF_Wydr_Typ, OPT2PDF_Filtr, OPT2PDF_Wydr_Data, OPT2PDF_Wydr_Status, OPT2PDF_eMail_Data, OPT2PDF_eMail_eMail, OPT2PDF_eMail_Status", _VL, "OPT2PDF_ID", "OPT2PDF_ID", False, 0)
        ' The login uses the first record's operator, password and company; later records reuse it
        ' through _Zalogowano, even if their fields name other credentials.
        If _Zalogowano = False Then
            If JK_CDN_Logowanie_OPT("KB;HA", New String() {_OPT_Operator, _OPT_Haslo, _OPT_Firma}, New CDNBase.Application, JK_OPT_Login, False, Nothing, False) = True Then
                _Zalogowano = True
            Else
                _Zalogowano = False
            End If
        End If
        If _Zalogowano = True Then
            _Error = ""
            ' Field 7 may list several print IDs separated by commas; each produces one file. An
            ' empty field gives one empty ID, so Wydruk_OPT2PDF falls back to
            ' _Domyslny_ID_Wydruku.
            For Each _ID_Wydruku As String In param(7).trim.Split(",")
                Dim _Wynik_Wydruku As String = Wydruk_OPT2PDF(_OPT_Operator, _OPT_Haslo, _OPT_Firma, param(1).ToString.Trim, param(6).trim, _ID_Wydruku.Trim, param(8).trim, param(9).trim, Rodzaj_Dok, param)
                ' Keeps the first non-OK result; the status column is updated after every print,
                ' so it shows that first failure or OK.
                If _Error = "" Or _Error = "OK" Then _Error = _Wynik_Wydruku

                Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_Wydr_Status = '" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                Application.DoEvents()
            Next
            ' Compression, mail and FTP run only if every print returned exactly "OK".
            If _Error = "OK" Then
                Dim _Kompresowac As String = IIf(param(11).trim <> "", param(11).trim, _Domylnie_Kompresowac.Trim).ToString.Trim.ToUpper
                If _Kompresowac = "TAK" Then 'Kompresować archiwum <Tak/Nie>
                    Dim _Haslo = ""
                    ' Field 12 is upper-cased before running, so the placeholders match; a failure
                    ' or empty result falls back to the configured password query.
                    If param(12).trim <> "" Then
                        Try
                            _Haslo = IIf(param(12).trim <> "", Tabela_WykonajPolecenie_ExecuteReader(param(12).trim.ToUpper.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).replace("@@TRNID@@", _TrnID), False, 0).rows(0).item(0).ToString.Trim, "")
                        Catch ex As Exception
                            Pokaz_Balon("#CBłąd ustalania hasła, uzyję hasła domyślnego!")
                            _Haslo = ""
                        End Try
                    End If
                    ' An empty password from both queries leaves the archive without a password.
                    If _Haslo.Trim = "" Then _Haslo = Tabela_WykonajPolecenie_ExecuteReader(_Domyslne_Haslo_Zip.Trim.ToUpper.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID), False, 0).Rows.Item(0).Item(0)
                    Try
                        'ARCHIWUM ZIP
                        Using Z As New Ionic.Zip.ZipFile
                            ' Every result file is added at the archive root, followed by the
                            ' paths returned in the first column of the field 19 query.
                            If _Haslo.Trim <> "" Then
                                Z.Password = _Haslo
                            End If
                            For Each Plik As String In _Pliki_Wynikowe
                                Z.AddFile(Plik, "")
                            Next
                            If param(19).trim <> "" Then
                                Dim _DTD As DataTable = Tabela_WykonajPolecenie_ExecuteReader(param(19).trim, False, 0)
                                For Each dr As DataRow In _DTD.Rows
                                    Z.AddFile(dr.Item(0), "")
                                Next
                            End If
                            ' The archive is named after the first result file plus ".zip", for
                            ' example C:\WYDRUKI\A.PDF becomes C:\WYDRUKI\A.PDF.zip; mail and FTP
                            ' use the same name.
                            Z.Save(_Pliki_Wynikowe(0) & ".zip")
                        End Using
                        Pokaz_Balon("Zakończono generowanie archiwum wydruku.")
                        _Error = "OK"
                    Catch ex As Exception
                        _Error = ex.Message
                        Pokaz_Balon("#CBłąd generowania archiwum wydruku.")
                    End Try
                End If
                ' Mail mode comes from field 13 or the configuration: TAKZIP sends the archive,
                ' TAK sends each file, and any other value sends nothing.
                Dim _Wysylka_Jednym_Mailem As String = IIf(param(13).trim <> "", param(13).trim, _Domyslnie_Wysylac).ToString.ToUpper
                If _Wysylka_Jednym_Mailem.Trim.ToUpper = "TAKZIP" Or _Wysylka_Jednym_Mailem.Trim.ToUpper = "TAK" Then
                    ' Sender, subject and body each come from the first cell of their query after
                    ' the ID placeholders are replaced.
                    Dim _DomOD As String = Tabela_WykonajPolecenie_ExecuteReader(_Domyslny_OD.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID), True, 0).Rows.Item(0).Item(0)
                    Dim _DomTemat As String = Tabela_WykonajPolecenie_ExecuteReader(_Domyslny_Temat.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID), True, 0).Rows.Item(0).Item(0)
                    Dim _DomWiad As String = Tabela_WykonajPolecenie_ExecuteReader(_Domyslna_Wiadomosc.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID), True, 0).Rows.Item(0).Item(0)
                    ' Document placeholders are replaced for LP, HA and PS; for LP the values stay
                    ' empty because Generuj reads data only for HA and PS, and PIT or IMIR
                    ' templates keep the placeholders unchanged.
                    Select Case (IIf(param(10).Trim <> "", param(10).trim.ToUpper, _Domyslny_Rodzaj_Wydruku.Trim))
                        Case "LP"
                            _DomTemat = _DomTemat.Replace("@@NUMERPELNY@@", _Numer_Pelny).Replace("@@NABYWCA@@", _Nabywca).Replace("@@ODBIORCA@@", _Odbiorca).Replace("@@NUMERZAMOWIENIA@@", _Numer_Zamowienia_z_opisu).Replace("@@UWAGI@@", _Uwagi_z_opisu)
                            _DomWiad = _DomWiad.Replace("@@NUMERPELNY@@", _Numer_Pelny).Replace("@@NABYWCA@@", _Nabywca).Replace("@@ODBIORCA@@", _Odbiorca).Replace("@@NUMERZAMOWIENIA@@", _Numer_Zamowienia_z_opisu).Replace("@@UWAGI@@", _Uwagi_z_opisu)
                        Case "HA"
                            _DomTemat = _DomTemat.Replace("@@NUMERPELNY@@", _Numer_Pelny).Replace("@@NABYWCA@@", _Nabywca).Replace("@@ODBIORCA@@", _Odbiorca).Replace("@@NUMERZAMOWIENIA@@", _Numer_Zamowienia_z_opisu).Replace("@@UWAGI@@", _Uwagi_z_opisu)
                            _DomWiad = _DomWiad.Replace("@@NUMERPELNY@@", _Numer_Pelny).Replace("@@NABYWCA@@", _Nabywca).Replace("@@ODBIORCA@@", _Odbiorca).Replace("@@NUMERZAMOWIENIA@@", _Numer_Zamowienia_z_opisu).Replace("@@UWAGI@@", _Uwagi_z_opisu)
                        Case "PS"
                            _DomTemat = _DomTemat.Replace("@@NUMERPELNY@@", _Numer_Pelny).Replace("@@NABYWCA@@", _Nabywca).Replace("@@ODBIORCA@@", _Odbiorca).Replace("@@NUMERZAMOWIENIA@@", _Numer_Zamowienia_z_opisu).Replace("@@UWAGI@@", _Uwagi_z_opisu)
                            _DomWiad = _DomWiad.Replace("@@NUMERPELNY@@", _Numer_Pelny).Replace("@@NABYWCA@@", _Nabywca).Replace("@@ODBIORCA@@", _Odbiorca).Replace("@@NUMERZAMOWIENIA@@", _Numer_Zamowienia_z_opisu).Replace("@@UWAGI@@", _Uwagi_z_opisu)
                    End Select

                    ' A non-empty field 14 or 15 is run as given, without placeholder replacement;
                    ' only the configured defaults get the IDs substituted. The first cell holds
                    ' one address or several separated by semicolons.
                    Dim _AdersWysylki As String = Tabela_WykonajPolecenie_ExecuteReader(IIf(param(14).trim <> "", param(14).trim, _Domyslny_Aders_DO.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID)), False, 0).Rows.Item(0).Item(0)
                    Dim _AdersWysylkiUDO As String = Tabela_WykonajPolecenie_ExecuteReader(IIf(param(15).trim <> "", param(15).trim, _Domyslny_Aders_UDO.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID)), False, 0).Rows.Item(0).Item(0)

                    ' The mail time and the To addresses are recorded before sending, so they stay
                    ' in the job row even if the send fails.
                    Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_eMail_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_eMail_eMail = N'" & _AdersWysylki.Replace("'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                    'VERSJA WYSYLAC <TAKZIP>
                    Dim Zalaczniki As New ArrayList
                    ' TAKZIP sends only when the archive was built in this call and succeeded;
                    ' otherwise it only reports the missing file and changes no status.
                    If _Wysylka_Jednym_Mailem = "TAKZIP" Then
                        If _Kompresowac.Trim.ToUpper = "TAK" And _Error = "OK" Then
                            Pokaz_Balon("Załączam plik do poczty (Wysyłać:TAKZIP): " & _Pliki_Wynikowe(0) & ".zip")
                            Zalaczniki.Add(_Pliki_Wynikowe(0) & ".zip")
                            Pokaz_Balon("Załączono plik do poczty (Wysyłać:TAKZIP): " & _Pliki_Wynikowe(0) & ".zip")
                            'Wysyłka
                            If JK_Wyslij_PoczteSMTP(_DomOD, _AdersWysylki, _AdersWysylkiUDO, _DomTemat, _DomWiad, True, False, Zalaczniki, False) = False Then
                                _Error = "Błąd wysyłki wydruku!"
                                Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_eMail_Status = N'" & _Error & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                                Pokaz_Balon("#CBłąd wysyłki wydruku (Wysyłać:TAKZIP).")
                            Else
                                Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_eMail_Status = N'OK' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                                Pokaz_Balon("#ZWysłano wydruk (Wysyłać:TAKZIP).")
                            End If
                        Else
                            Pokaz_Balon("#CBłąd wysyłki pocztą, brak pliku do wysyłki.")
                        End If
                    End If

                    'VERSJA WYSYLAC <TAK>
                    If _Wysylka_Jednym_Mailem = "TAK" Then
                        ' TAK attaches the result files and extra files separately, then sends one
                        ' message; a failed send sets _Error, so Generuj returns an error.
                        For Each Z As String In _Pliki_Wynikowe
                            Pokaz_Balon("Załączam plik do poczty (Wysyłać:TAK): " & Z)
                            Zalaczniki.Add(Z)
                        Next
                        If param(19).trim <> "" Then
                            Pokaz_Balon("Załączam plik dodatkowe do poczty (Wysyłać:TAK): " & param(19).trim)
                            Dim _DTD As DataTable = Tabela_WykonajPolecenie_ExecuteReader(param(19).trim, False, 0)
                            For Each dr As DataRow In _DTD.Rows
                                Pokaz_Balon("Załączyłem plik dodatkowy do poczty (Wysyłać:TAK): " & param(19).trim)
                                Zalaczniki.Add(dr.Item(0))
                            Next
                        End If
                        If JK_Wyslij_PoczteSMTP(_DomOD, _AdersWysylki, _AdersWysylkiUDO, _DomTemat, _DomWiad, True, False, Zalaczniki, False) = False Then
                            _Error = "Błąd wysyłki wydruku!"
                            Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_eMail_Status = N'" & _Error & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                            Pokaz_Balon("#CBłąd wysyłki wydruku (Wysyłać:TAK).")
                        Else
                            Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_eMail_Status = N'OK' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                            Pokaz_Balon("#ZWysłano wydruk (Wysyłać:TAK).")
                        End If

                    End If
                End If
                '______________________________________________________________________
                'WYSYLKA NA FTP
                '______________________________________________________________________
                Application.DoEvents()
                Threading.Thread.Sleep(500)

                ' The tray icon is passed to the FTP routine only in balloon mode; in
                ' progress-window mode Nothing is passed, and IsNothing tells the routine which
                ' mode is active.
                Dim _Ikona_Balonu As System.Windows.Forms.NotifyIcon
                _Ikona_Balonu = Nothing
                If _Domyslne_Okno_Postepu.ToUpper.Trim = "TAK" Then
                Else
                    _Ikona_Balonu = NotifyIcon1
                End If
                ' FTP mode comes from field 18 or the configuration value, compared upper-cased:
                ' TAKZIP uploads the archive and TAK uploads each file.
                Dim _Czy_wysylac_FTP As String = IIf(param(18).trim <> "", param(18).trim, _Czy_wysylac_plik_na_FTP).ToString.ToUpper
                If _Czy_wysylac_FTP = "TAKZIP" Then
                    'ARCHIWUM ZIP
                    Dim _Haslo = ""
                    If param(12).trim <> "" Then
                        Try
                            _Haslo = IIf(param(12).trim <> "", Tabela_WykonajPolecenie_ExecuteReader(param(12).trim.ToUpper.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).replace("@@TRNID@@", _TrnID), False, 0).rows(0).item(0).ToString.Trim, "")
                        Catch ex As Exception
                            Pokaz_Balon("#CBłąd ustalania hasła, uzyję hasła domyślnego!")
                            _Haslo = ""
                        End Try
                    End If
                    If _Haslo.Trim = "" Then _Haslo = Tabela_WykonajPolecenie_ExecuteReader(_Domyslne_Haslo_Zip.Trim.ToUpper.Replace("@@PRAID@@", _PRAID).Replace("@@PODID@@", _PODID).Replace("@@TRNID@@", _TrnID), False, 0).Rows.Item(0).Item(0)
                    Try
                        ' The archive is built here only if the compression step above did not
                        ' already create it, with the same password and file list.
                        If _Kompresowac <> "TAK" Then
                            Using Z As New Ionic.Zip.ZipFile

                                If _Haslo.Trim <> "" Then
                                    Z.Password = _Haslo
                                End If
                                For Each Plik As String In _Pliki_Wynikowe
                                    Z.AddFile(Plik, "")
                                Next
                                If param(19).trim <> "" Then
                                    Dim _DTD As DataTable = Tabela_WykonajPolecenie_ExecuteReader(param(19).trim, False, 0)
                                    For Each dr As DataRow In _DTD.Rows
                                        Z.AddFile(dr.Item(0), "")
                                    Next
                                End If
                                Z.Save(_Pliki_Wynikowe(0) & ".zip")
                            End Using
                        End If
                        Threading.Thread.Sleep(500)
                        Application.DoEvents()
                        Pokaz_Balon("#ZZakończono generowanie archiwum wydruku.")
                        ' The first result path is split at its last backslash into a file name
                        ' with ".zip" appended and a folder that keeps the trailing backslash:
                        ' C:\WYDRUKI\A.PDF gives "A.PDF.zip" and "C:\WYDRUKI\".
                        _Error = JK_FTP.JK_FTP_Wyslij_Plik(Mid(_Pliki_Wynikowe(0), InStrRev(_Pliki_Wynikowe(0), "\") + 1) & ".zip", Mid(_Pliki_Wynikowe(0), 1, InStrRev(_Pliki_Wynikowe(0), "\")), _Ikona_Balonu, IsNothing(_Ikona_Balonu), "", _Sciezka_Pliku_LOG)
                        ' Both branches store the upload time and the returned text as FTP status,
                        ' whether or not it starts with "#C".
                        If Mid(_Error, 1, 2).Trim.ToUpper = "#C" Then
                            Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set  OPT2PDF_FTP_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_FTP_Status = N'" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                        Else
                            Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_FTP_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_FTP_Status = N'" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                        End If
                    Catch ex As Exception
                        _Error = ex.Message
                        Pokaz_Balon("#CBłąd generowania archiwum wydruku.")
                    End Try
                ElseIf _Czy_wysylac_FTP = "TAK" Then
                    ' Each file is uploaded separately and overwrites the status, so the job row
                    ' keeps the result of the last upload; a name without a backslash is used
                    ' whole.
                    For Each plik As String In _Pliki_Wynikowe
                        Dim _Nazwa_Pliku As String() = plik.Split("\"c)
                        Dim _FNP As String = ""
                        If _Nazwa_Pliku.Length > 1 Then
                            _FNP = _Nazwa_Pliku(_Nazwa_Pliku.Length - 1)
                        Else
                            _FNP = _Nazwa_Pliku(0)
                        End If
                        _Error = JK_FTP.JK_FTP_Wyslij_Plik(_FNP, Mid(plik, 1, InStrRev(plik, "\")), _Ikona_Balonu, IsNothing(_Ikona_Balonu), "", _Sciezka_Pliku_LOG)
                        If Mid(_Error, 1, 2).Trim.ToUpper = "#C" Then
                            Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set  OPT2PDF_FTP_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_FTP_Status = N'" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                        Else
                            Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_FTP_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_FTP_Status = N'" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                        End If
                    Next
                    ' Extra files from the field 19 query are uploaded the same way, after the
                    ' print files.
                    If param(19).trim <> "" Then
                        Dim _DTD As DataTable = Tabela_WykonajPolecenie_ExecuteReader(param(19).trim, False, 0)
                        For Each dr As DataRow In _DTD.Rows
                            Dim _Nazwa As String() = dr.Item(0).Split("\")
                            Dim _FNP As String = ""
                            If _Nazwa.Length > 1 Then
                                _FNP = _Nazwa(_Nazwa.Length - 1)
                            Else
                                _FNP = _Nazwa(0)
                            End If
                            _Error = JK_FTP.JK_FTP_Wyslij_Plik(_FNP, Mid(dr.Item(0), 1, InStrRev(dr.Item(0), "\")), _Ikona_Balonu, IsNothing(_Ikona_Balonu), "", _Sciezka_Pliku_LOG)
                            If Mid(_Error, 1, 2).Trim.ToUpper = "#C" Then
                                Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set  OPT2PDF_FTP_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_FTP_Status = N'" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                            Else
                                Tabela_WykonajPolecenie("update dbo.JK_OPT2PDF set OPT2PDF_FTP_Data = convert( nvarchar(20), getdate() , 120), OPT2PDF_FTP_Status = N'" & Replace(_Error, "'", "''") & "' where OPT2PDF_ID = " & _ID_JK_OPT2PDF, False, 0)
                            End If
                        Next
                    End If
                End If
            End If
        End If
        ' An empty message is sent to the status form or the balloon as the final progress line.
        Pokaz_Balon("")
        ' Returns the last value of _Error; after the FTP steps it holds the upload routine's
        ' text, not necessarily "OK".
        Return _Error
    End Function

    ''' <summary>
    ''' Produces one file: it logs in if needed, loads the document for the chosen kind, builds the
    ''' dynamic variables and format settings, names the output file and runs the export. It appends
    ''' the path to _Pliki_Wynikowe and sets _PRAID/_PODID/_TrnID for later queries, returning "OK"
    ''' or an error text.
    ''' </summary>
    Function Wydruk_OPT2PDF(ByVal _Oper As String, ByVal _Pass As String, ByVal _Baza As String, ByVal FiltrTPS As String, ByVal ZrodloID As String, ByVal ID As String, ByVal _Plik_Wynikowy_Sciezka As String, ByVal _Plik_Wynikowy_Nazwa As String, Optional ByVal _Rodzaj_Dokumentu As Rodzaj_Dokumentu = Rodzaj_Dokumentu.Handlowy, Optional ByVal Param As Object = Nothing) As Object
        ' Any early exit, such as a failed login, leaves this value as the result.
        Wydruk_OPT2PDF = "Błąd"
        Try
            Pokaz_Balon("WYCZYSC")

            Dim Sesja As CDNBase.AdoSession

            If _Zalogowano = False Then
                If JK_CDN_Logowanie_OPT("KB;HA", New String() {_Oper, _Pass, _Baza}, New CDNBase.Application, JK_OPT_Login, False, Nothing, False) = True Then
                    _Zalogowano = True
                Else
                    Exit Function
                End If
            End If
            Sesja = JK_OPT_Login.CreateSession
            Pokaz_Balon("Szykowanie wydruku...")
            'Wydruk
            Dim Opty As CDNLib.Dictionary = Sesja.CreateObject("CDNLib.Dictionary")

            ' The format object carries the target document, filters and output settings, while
            ' Opty carries named ZmiennaDyn variables that are passed to Format.Wykonaj.
            Dim Format As Object = Sesja.CreateObject("CDN.WydrFormat")
            Dim _Rekor_Dokumentu_Wydrukowywnego As Object
            Dim _Identyfikator_Filtr As Object = Sesja.CreateObject("CDN.ZmiennaDyn")

            Select Case (_Rodzaj_Dokumentu)
                Case Rodzaj_Dokumentu.PS
                    ' The filter text, wrapped in spaces, selects the record from the collection;
                    ' the document's counterparty ID and ID feed the placeholders and the
                    ' Identyfikator variable.
                    _Rekor_Dokumentu_Wydrukowywnego = Sesja.CreateObject("CDN.DokumentyKK").Item(" " & FiltrTPS & " ")
                    _PODID = _Rekor_Dokumentu_Wydrukowywnego.PodmiotID
                    _TrnID = _Rekor_Dokumentu_Wydrukowywnego.id
                    Format.OptimaObjectTypeInfo = _Rekor_Dokumentu_Wydrukowywnego
                    Format.DokumentTyp = 223
                    Format.DokumentID = _Rekor_Dokumentu_Wydrukowywnego.ID
                    _Identyfikator_Filtr.Nazwa = "Identyfikator"
                    _Identyfikator_Filtr.Wartosc = _Rekor_Dokumentu_Wydrukowywnego.ID
                    Opty.Add(_Identyfikator_Filtr.Nazwa, _Identyfikator_Filtr)


                Case Rodzaj_Dokumentu.Handlowy
                    ' HA adds the filter text as Identyfikator, then a second variable with the
                    ' same name carrying the document ID.
                    _Rekor_Dokumentu_Wydrukowywnego = Sesja.CreateObject("CDN.DokumentyHaMag").Item(" " & FiltrTPS & " ")
                    _PODID = _Rekor_Dokumentu_Wydrukowywnego.PodID
                    _TrnID = _Rekor_Dokumentu_Wydrukowywnego.id
                    Format.OptimaObjectTypeInfo = _Rekor_Dokumentu_Wydrukowywnego
                    _Identyfikator_Filtr.Nazwa = "Identyfikator"
                    _Identyfikator_Filtr.Wartosc = FiltrTPS
                    Opty.Add(_Identyfikator_Filtr.Nazwa, _Identyfikator_Filtr)

                    Dim _Identyfikator_Dokumentu As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                    _Identyfikator_Dokumentu.Nazwa = "Identyfikator"
                    _Identyfikator_Dokumentu.Wartosc = _TrnID
                    Opty.Add(_Identyfikator_Dokumentu.Nazwa, _Identyfikator_Dokumentu)
                    oo()

                Case Rodzaj_Dokumentu.IMIR
                    ' Defaults cover January to December of the current year and are used when the
                    ' period queries return no rows.
                    Dim _MIESOD As Integer = 1
                    Dim _ROKOD As Integer = Year(Now)
                    Dim _MIESDO As Integer = 12
                    Dim _ROKDO As Integer = Year(Now)
                    Try
                        Dim Param_2 As String() = Param
                        ' The field 20 query must return the columns MiesOd, RokOd, MiesDo and
                        ' RokDo; if it throws, the configured _Param_20 query is tried next.
                        Dim _DT As DataTable = Tabela_WykonajPolecenie_ExecuteReader(Param_2(20), False, 0) ' "Select MiesOd=1, RokOd=2020, MiesDo=12, RokDo=2020"
                        If _DT.Rows.Count > 0 Then
                            _MIESOD = _DT.Rows(0).Item("MiesOd")
                            _ROKOD = _DT.Rows(0).Item("RokOd")
                            _MIESDO = _DT.Rows(0).Item("MiesDo")
                            _ROKDO = _DT.Rows(0).Item("RokDo")
                        End If
                    Catch ex As Exception
                        Pokaz_Balon("#CBłąd wydruku (Param 21) - próba odczytu z konfiguracji. Błąd: " & ex.Message)
                        Try
                            Dim _DT_2 As DataTable = Tabela_WykonajPolecenie_ExecuteReader(_Param_20, False, 0)
                            If _DT_2.Rows.Count > 0 Then
                                _MIESOD = _DT_2.Rows(0).Item("MiesOd")
                                _ROKOD = _DT_2.Rows(0).Item("RokOd")
                                _MIESDO = _DT_2.Rows(0).Item("MiesDo")
                                _ROKDO = _DT_2.Rows(0).Item("RokDo")
                            End If
                        Catch ex2 As Exception
                            ' When both queries fail, the first error text is returned and the
                            ' current directory is reset before leaving.
                            Pokaz_Balon("#CBłąd wydruku (Param 21): " & ex.Message)
                            Wydruk_OPT2PDF = ex.Message
                            Environment.CurrentDirectory = JK_Rejestry.Rejestr_Odczytaj_Sciezka_Optima
                            My.Computer.FileSystem.CurrentDirectory = JK_Rejestry.Rejestr_Odczytaj_Sciezka_Optima
                            Exit Function

                        End Try
                    End Try

                    Dim _Pracownik As CDNPrac.Pracownik

                    ' The filter selects the employee; its ID becomes the document and thread ID,
                    ' the PracownikID variable and _PRAID.
                    _Pracownik = Sesja.CreateObject("CDN.Pracownicy").Item(" " & FiltrTPS & " ")

                    Format.OptimaObjectTypeInfo = _Pracownik
                    Format.DokumentID = _Pracownik.ID
                    Format.WatekID = _Pracownik.ID
                    ' Adds a recordset refresh query limited to that employee's PracEtaty rows
                    ' with the year shown.
                    Format.DodajZapytanieAktualizacjiDanychRecordsetu("SELECT * FROM cdn.PracEtaty WHERE year(Pre_DataDo)=2999 and Pre_Praid =" & _Pracownik.ID)

                    _Identyfikator_Filtr.Nazwa = "PracownikID"
                    _Identyfikator_Filtr.Wartosc = _Pracownik.ID
                    _PRAID = _Pracownik.ID
                    Opty.Add(_Identyfikator_Filtr.Nazwa, _Identyfikator_Filtr)
                    ' The filter is cleared because the employee is already selected; this also
                    ' skips the general filter assignment after the Select.
                    FiltrTPS = ""
                    Format.FiltrTPS = FiltrTPS
                    Format.FiltrSQL = Format.FiltrTPS

                    ' Each period value is passed as its own variable named MIESOD, ROKOD, MIESDO
                    ' and ROKDO.
                    Dim _MIESOD2 As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                    _MIESOD2.Nazwa = "MIESOD"
                    _MIESOD2.Wartosc = _MIESOD
                    Opty.Add(_MIESOD2.Nazwa, _MIESOD2)

                    Dim _ROKOD2 As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                    _ROKOD2.Nazwa = "ROKOD"
                    _ROKOD2.Wartosc = _ROKOD
                    Opty.Add(_ROKOD2.Nazwa, _ROKOD2)

                    Dim _MIESDO2 As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                    _MIESDO2.Nazwa = "MIESDO"
                    _MIESDO2.Wartosc = _MIESDO
                    Opty.Add(_MIESDO2.Nazwa, _MIESDO2)

                    Dim _ROKDO2 As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                    _ROKDO2.Nazwa = "ROKDO"
                    _ROKDO2.Wartosc = _ROKDO
                    Opty.Add(_ROKDO2.Nazwa, _ROKDO2)

                Case Rodzaj_Dokumentu.PIT
                    ' PIT loads the declaration by filter only to take its employee ID into
                    ' _PRAID, and passes the filter text as Identyfikator.
                    Dim DeklDom As CDNDeklaracje.DeklaracjaClass = Sesja.CreateObject("CDNDeklaracje.Deklaracje").Item(" " & FiltrTPS & " ")

                    _PRAID = DeklDom.Pracownik.ID

                    _Identyfikator_Filtr.Nazwa = "Identyfikator"
                    _Identyfikator_Filtr.Wartosc = FiltrTPS
                    Opty.Add(_Identyfikator_Filtr.Nazwa, _Identyfikator_Filtr)

                Case Rodzaj_Dokumentu.LP
                    Try
                        ' LP sets the payroll object as the target and passes fixed values for its
                        ' option variables; any failure in this block returns the error text
                        ' immediately.
                        Dim _Wypl As CDNWypb.WyplataClass = Sesja.CreateObject("CDNWyplaty.Wyplaty").Item(" " & FiltrTPS & " ")

                        Format.OptimaObjectTypeInfo = _Wypl
                        oo()
                        Dim CZASP As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        CZASP.Nazwa = "CZASP"
                        CZASP.Wartosc = 0
                        Opty.Add(CZASP.Nazwa, CZASP)

                        Dim ZERO As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        ZERO.Nazwa = "ZERO"
                        ZERO.Wartosc = 1
                        Opty.Add(ZERO.Nazwa, ZERO)

                        Dim AKORD As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        AKORD.Nazwa = "AKORD"
                        AKORD.Wartosc = 0
                        Opty.Add(AKORD.Nazwa, AKORD)

                        Dim STREFY1 As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        STREFY1.Nazwa = "STREFY1"
                        STREFY1.Wartosc = 0
                        Opty.Add(STREFY1.Nazwa, STREFY1)

                        Dim WSKAZNIK As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        WSKAZNIK.Nazwa = "WSKAZNIK"
                        WSKAZNIK.Wartosc = 0
                        Opty.Add(WSKAZNIK.Nazwa, WSKAZNIK)

                        Dim ZALICZKA As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        ZALICZKA.Nazwa = "ZALICZKA"
                        ZALICZKA.Wartosc = 0
                        Opty.Add(ZALICZKA.Nazwa, ZALICZKA)

                        Dim CZYSTAWKA As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        CZYSTAWKA.Nazwa = "CZYSTAWKA"
                        CZYSTAWKA.Wartosc = 1
                        Opty.Add(CZYSTAWKA.Nazwa, CZYSTAWKA)

                        Dim CZYAKRONIM As Object = Sesja.CreateObject("CDN.ZmiennaDyn")
                        CZYAKRONIM.Nazwa = "CZYAKRONIM"
                        CZYAKRONIM.Wartosc = 1
                        Opty.Add(CZYAKRONIM.Nazwa, CZYAKRONIM)

                        oo()
                    Catch ex As Exception
                        oo()
                        Pokaz_Balon("#CBłąd wydruku: (Wydruk_OPT2PDF): " & ex.Message)
                        Wydruk_OPT2PDF = "Błąd wydruku: (Wydruk_OPT2PDF): " & ex.Message
                        Return Wydruk_OPT2PDF
                    End Try
                    oo()
            End Select

            ' Empty fields 6 or 7 fall back to the configured source (0 standard, 1 user) and
            ' print ID.
            Format.ZrodloID = IIf(ZrodloID.Trim <> "", ZrodloID, _Domyslny_Wydruk_Standardowy)
            Format.ID = IIf(ID.Trim <> "", ID, _Domyslny_ID_Wydruku)

            ' Non-empty filters are given to the format as both the TPS and the SQL filter.
            If FiltrTPS.Trim <> "" Then
                Format.FiltrTPS = FiltrTPS
                Format.FiltrSQL = Format.FiltrTPS
            End If
            Format.Sortowanie = ""
            Format.IloscKopii = 1


            ' One copy, no sorting, and output to a file in PDF format.
            Format.Urzadzenie = 4
            Format.FormatPlikuDocelowego = UrzadzenieWydrukuFormatEksportu.PortableDocFormat

            Dim tmpfname As String = ""
            ' Field 8 or the configured folder is used, then upper-cased so the @@FIRMA@@
            ' placeholder is found and replaced by the company name.
            If _Plik_Wynikowy_Sciezka.Trim <> "" Then
                tmpfname = JK_LastChar(_Plik_Wynikowy_Sciezka.Trim, "\")
            Else
                tmpfname = JK_LastChar(_Domyslna_Sciezka_PDF.Trim, "\")
            End If
            tmpfname = tmpfname.ToUpper.Replace("@@FIRMA@@", _OPT_Firma)

            ' The folder is created with double quotes and slashes replaced, as for the log
            ' folder.
            If Directory.Exists(tmpfname.Replace("""", "'").Replace("/", "_")) = False Then Directory.CreateDirectory(tmpfname.Replace("""", "'").Replace("/", "_"))
            Dim TMP_Nazwa_Pliku As String = ""
            Try
                ' A file name containing SELECT is run as a query with the ID placeholders
                ' replaced, and any other name is used literally; an empty field uses the
                ' configured query. Any failure returns the error text at once.
                If _Plik_Wynikowy_Nazwa.Trim <> "" Then
                    If InStr(_Plik_Wynikowy_Nazwa.ToUpper, "SELECT") > 0 Then
                        TMP_Nazwa_Pliku = Tabela_WykonajPolecenie_ExecuteReader(_Plik_Wynikowy_Nazwa.Trim.ToUpper.Replace("@@PODID@@", _PODID).Replace("@@PRAID@@", _PRAID).Replace("@@TRNID@@", _TrnID), False, 0).Rows(0).Item(0)
                    Else
                        TMP_Nazwa_Pliku = _Plik_Wynikowy_Nazwa.Trim
                    End If
                Else
                    TMP_Nazwa_Pliku = Tabela_WykonajPolecenie_ExecuteReader(_Domyslna_Nazwa_Pliku.Trim.ToUpper.Replace("@@PODID@@", _PODID).Replace("@@PRAID@@", _PRAID).Replace("@@TRNID@@", _TrnID), False, 0).Rows(0).Item(0)
                End If

            Catch ex As Exception
                Pokaz_Balon("#CBłąd wydruku: (Ustalenie_Nazwy_Pliku) " + ex.Message)
                Wydruk_OPT2PDF = "Błąd wydruku: (Ustalenie_Nazwy_Pliku) " + ex.Message
                Return ex.Message
            End Try


            ' The second and later files of one record get a letter before the last dot: with one
            ' file already listed, Chr(64 + 2) gives "_B", so A.PDF becomes A_B.PDF. A name
            ' without a dot gets the suffix at the end.
            Dim Nowa_nazwa As String = (tmpfname & TMP_Nazwa_Pliku).Replace("/", "_")
            If InStrRev(Nowa_nazwa, ".", , CompareMethod.Binary) > 0 Then
                Nowa_nazwa = Mid(Nowa_nazwa, 1, InStrRev(Nowa_nazwa, ".", , CompareMethod.Binary) - 1) & IIf(_Pliki_Wynikowe.Count + 1 > 1, "_" & Chr(64 + _Pliki_Wynikowe.Count + 1), "") & Mid(Nowa_nazwa, InStrRev(Nowa_nazwa, ".", , CompareMethod.Binary))
            Else
                Nowa_nazwa = Nowa_nazwa & IIf(_Pliki_Wynikowe.Count + 1 > 1, "_" & Chr(64 + _Pliki_Wynikowe.Count + 1), "")
            End If
            ' The path is added before Format.Wykonaj runs, so it stays in the list even if the
            ' export throws; Generuj uses the list only when every print returned OK.
            _Pliki_Wynikowe.Add(Nowa_nazwa.Replace("/", "_"))
            Format.PlikDocelowy = Nowa_nazwa.Replace("/", "_")

            Pokaz_Balon("Generowanie wydruku...")
            ' The export runs with all collected variables, and only its completion without an
            ' exception makes the result "OK".
            Format.Wykonaj(Opty)
            Pokaz_Balon("Koniec generowania wydruku.")
            Wydruk_OPT2PDF = "OK"
        Catch ex As Exception
            Pokaz_Balon("#CBłąd wydruku: " + ex.Message)
            Wydruk_OPT2PDF = ex.Message
        End Try
        ' The process and My.Computer current directories are set to the path from
        ' Rejestr_Odczytaj_Sciezka_Optima after the Try, whether it succeeded or failed; the early
        ' Return and Exit Function paths above skip this.
        Environment.CurrentDirectory = JK_Rejestry.Rejestr_Odczytaj_Sciezka_Optima
        My.Computer.FileSystem.CurrentDirectory = JK_Rejestry.Rejestr_Odczytaj_Sciezka_Optima
    End Function

End Class
End Namespace
