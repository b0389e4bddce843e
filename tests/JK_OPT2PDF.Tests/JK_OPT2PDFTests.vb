Imports JK_Bibliotekax_4.Module_JK_Tabele
Imports JK_Bibliotekax_4.JK_Rejestry
Imports Program = JK_OPT2PDF.JK_OPT2PDF

''' <summary>The program's jobs through New JK_OPT2PDF and Generuj, on the data of the stand-ins.</summary>
Public Class JK_OPT2PDFTests

    ''' <summary>
    ''' Shared across the instances that xUnit makes for each test: kind code to record id, filled
    ''' once; Nothing means the test data is not inserted yet.
    ''' </summary>
    Private Shared _Dane As Dictionary(Of String, Integer)
    ''' <summary>The Optima company of the tests (CDN.Bazy), kept in the database of this run.</summary>
    Private Shared ReadOnly _Firma As String = "Firma " & _Baza_Testowa

    Public Sub New()
        ' Connects on every instance, but the inserts below run only for the first one.
        Polacz()
        If _Dane IsNot Nothing Then Exit Sub
        ' KSIEGOWA with password tajne is the operator of the login test; ADMIN has an empty
        ' password.
        Tabela_WykonajPolecenie("insert into CDN.Operatorzy (Ope_Kod, Ope_Haslo) values ('ADMIN', ''), ('KSIEGOWA', 'tajne')", True, 0)
        Tabela_WykonajPolecenie("insert into CDN.Bazy (Baz_Nazwa, Baz_Dostep) values ('" & _Firma & "', 'NET:" & _Baza_Testowa & ",localhost')", True, 0)
        _Dane = New Dictionary(Of String, Integer)
        ' The contractor id is only used as BDN_PodmiotID of the PS bank document, with
        ' BDN_PodmiotTyp 1.
        Dim _Knt As Integer = Tabela_Insert("CDN.Kontrahenci", "Knt_Kod, Knt_Nazwa1, Knt_Nazwa2", "N'ALFA', N'Alfa Sp. z o.o.', N'Łódź'", "Knt_KntID", "Knt_KntID", False, 0)
        ' TrN_PodNazwa1 Żabka S.A. and TrN_NumerPelny FA/1/2026 fill the mail subject
        ' placeholders; the description spans two lines joined by CR LF.
        _Dane("HA") = Tabela_Insert("CDN.TraNag", "TrN_PodID, TrN_NumerPelny, TrN_PodNazwa1, TrN_OdbNazwa1, TrN_Opis", "7, N'FA/1/2026', N'Żabka S.A.', N'Odbiorca', N'Uwagi' + char(13) + char(10) + N'ZAM/15'", "TrN_TrNID", "TrN_TrNID", False, 0)
        _Dane("PS") = Tabela_Insert("CDN.BnkDokNag", "BDN_PodmiotTyp, BDN_PodmiotID, BDN_NumerPelny, BDN_Uwagi", "1, " & _Knt & ", N'KP/3/2026', N'Zapłata'", "BDN_BDNID", "BDN_BDNID", False, 0)
        Dim _Pra As Integer = Tabela_Insert("CDN.Pracidx", "PRI_Kod, PRI_Nazwisko", "N'P001', N'Kowalski'", "PRI_PraId", "PRI_PraId", False, 0)
        ' PRE_NipE 5551234567 is read back as the zip password in the archive test; the far end
        ' date keeps the contract current.
        Tabela_Insert("CDN.PracEtaty", "PRE_PraId, PRE_Kod, PRE_NipE, PRE_DataDo", _Pra & ", N'P001', N'5551234567', N'2999-12-31'", "PRE_PreId", "PRE_PreId", False, 0)
        ' For IMIR the filtered id is the employee id itself, not a separate document.
        _Dane("IMIR") = _Pra
        _Dane("PIT") = Tabela_Insert("CDN.Deklaracje", "Dkl_PraId, Dkl_Symbol", _Pra & ", N'PIT-11'", "Dkl_DklId", "Dkl_DklId", False, 0)
        _Dane("LP") = Tabela_Insert("CDN.Wyplaty", "WPL_PraId, WPL_Numer", _Pra & ", N'LP/1'", "WPL_WplId", "WPL_WplId", False, 0)
        ' FTP and SMTP settings point at localhost, where the FTP and mail tests look for the
        ' results.
        Rejestr_Zapisz("Adres FTP", "ftp://localhost/", False)
        Rejestr_Zapisz("Użytkownik FTP", "jk", False)
        Rejestr_Zapisz("Hasło FTP", "haslo", False)
        Rejestr_Zapisz("Serwer SMTP", "localhost", False)
        Rejestr_Zapisz("Port SMTP", "25", False)
    End Sub

    ''' <summary>
    ''' Filter prefix per kind; Parametry appends the record id, so if the HA id were 5, param 1
    ''' would read TrN_TrNID = 5.
    ''' </summary>
    Private Shared ReadOnly _Filtry As New Dictionary(Of String, String) From {
        {"HA", "TrN_TrNID = "}, {"PS", "BDN_BDNID = "}, {"PIT", "Dkl_DklId = "}, {"IMIR", "PRI_PraId = "}, {"LP", "WPL_WplId = "}}

    ''' <summary>The 21 parameters of a run of type _Typ: operator JK_OPT2PDF, this company, a new folder.</summary>
    Private Function Parametry(ByVal _Typ As String, ByVal ParamArray _Inne As Object()) As String()
        ' p(20) gives indices 0 to 20, all set to an empty string first so that unset parameters
        ' are never Nothing.
        Dim p(20) As String
        For i As Integer = 0 To 20 : p(i) = "" : Next
        p(1) = _Filtry(_Typ) & _Dane(_Typ)
        p(3) = "JK_OPT2PDF"
        p(5) = _Firma
        p(6) = "0"
        p(7) = "2744"
        ' A new folder per call keeps the files of different runs apart.
        p(8) = Windows(Path.Combine(Path.GetTempPath(), "jk_wydruki_" & Guid.NewGuid.ToString("N")))
        p(9) = _Typ & ".pdf"
        p(10) = _Typ
        p(11) = "Nie" : p(13) = "Nie" : p(18) = "Nie"
        ' Param 20 is a SELECT returning the period columns, whose values then appear as variables
        ' in the print (ROKOD = 2026 in the IMIR case).
        p(20) = "Select MiesOd=1, RokOd=2026, MiesDo=12, RokDo=2026"
        ' _Inne holds index and value pairs applied after the defaults, so Parametry("HA", 7,
        ' "2744,2745") replaces p(7); an odd count makes _Inne(i + 1) fail.
        For i As Integer = 0 To _Inne.Length - 1 Step 2
            p(CInt(_Inne(i))) = CStr(_Inne(i + 1))
        Next
        Return p
    End Function

    ' The program's paths are Windows paths (it replaces "/" in them); Mono maps "\" (MONO_IOMAP=all).
    Private Function Windows(ByVal _Sciezka As String) As String
        Return _Sciezka.Replace("/", "\")
    End Function

    ''' <summary>
    ''' Sender, subject and message are SQL that returns text with @@ placeholders, and NIE keeps
    ''' the progress window closed unless a test turns it on.
    ''' </summary>
    Private Function Nowy_Program() As Program
        Dim F As New Program
        F._Domyslny_OD = "select 'biuro@firma.example'"
        F._Domyslny_Temat = "select 'Dokument @@NUMERPELNY@@ dla @@NABYWCA@@'"
        F._Domyslna_Wiadomosc = "select '<p>Zamówienie @@NUMERZAMOWIENIA@@, odbiorca @@ODBIORCA@@</p>'"
        F._Domyslne_Okno_Postepu = "NIE"
        Return F
    End Function

    ''' <summary>
    ''' Single fails when the view has no row or more than one for the kind and filter, so the
    ''' repeated HA run also checks that the view shows just the newest row.
    ''' </summary>
    Private Function Status(ByVal _Typ As String, ByVal _Filtr As String) As DataRow
        Return Tabela_WykonajPolecenie_ExecuteReader("select * from dbo.JK_Opt2Pdf_View where OPT2PDF_Wydr_Typ = '" & _Typ & "' and OPT2PDF_Filtr = '" & _Filtr & "'", False, 0).Rows.Cast(Of DataRow).Single()
    End Function

    Private Function Tekst_PDF(ByVal _Plik As String) As String
        ' Code page 1252 maps each byte to one character, so uncompressed PDF text can be searched
        ' as a string.
        Return Text.Encoding.GetEncoding(1252).GetString(File.ReadAllBytes(_Plik))
    End Function

    ' The program connects and creates its table (with the computed filter id) and the view; a second start changes nothing.
    <Fact>
    Public Sub Start_tworzy_tabele_i_widok()
        Dim _Kolumny As Integer
        Using F As New Program
            Assert.True(F.Tag)
            _Kolumny = Tabela_WykonajPolecenie_ExecuteReader("select * from dbo.JK_Opt2Pdf_View", False, 0).Columns.Count
        End Using
        Using F As New Program
            Assert.Equal(_Kolumny, Tabela_WykonajPolecenie_ExecuteReader("select * from dbo.JK_Opt2Pdf_View", False, 0).Columns.Count)
        End Using
        ' Twelve columns are expected in the view, on the first start and after the second.
        Assert.Equal(12, _Kolumny)
        Assert.True(Tabele_Czy_Jest_Obiekt("[dbo].[JK_OPT2PDF]", False))
    End Sub

    ' Two print ids give two files; the status row is written, the earlier one archived.
    <Fact>
    Public Sub Wydruk_HA_dwa_wydruki_i_archiwum()
        ' Param 7 lists two print ids, giving two files; param 9 is SQL naming the file, with
        ' @@TRNID@@ replaced by the record id.
        Dim p As String() = Parametry("HA", 7, "2744,2745", 9, "SELECT 'FA_' + TrN_NumerPelny + '.pdf' FROM CDN.TraNag WHERE TrN_TrNID = @@TRNID@@")
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(p, 1, 1))
            Assert.Equal(2, F._Pliki_Wynikowe.Count)
            Assert.EndsWith("FA_1_2026.PDF", CStr(F._Pliki_Wynikowe(0)))
            ' The second file with the same name gets the _B suffix.
            Assert.EndsWith("FA_1_2026_B.PDF", CStr(F._Pliki_Wynikowe(1)))
            Assert.StartsWith("%PDF", Tekst_PDF(F._Pliki_Wynikowe(0)))
            Assert.Contains("Wydruk ID: 2745", Tekst_PDF(F._Pliki_Wynikowe(1)))
            Assert.Contains("Zmienna Identyfikator = " & _Dane("HA"), Tekst_PDF(F._Pliki_Wynikowe(1)))
        End Using
        Dim _Pierwszy As DataRow = Status("HA", p(1))
        Assert.Equal("OK", _Pierwszy("OPT2PDF_Wydr_Status"))
        ' The filter id is the number taken from param 1, here the HA record id.
        Assert.Equal(_Dane("HA"), _Pierwszy("OPT2PDF_Filtr_ID"))
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(p, 1, 1))
        End Using
        ' A second run writes a new status row and marks the earlier one archived.
        Assert.NotEqual(_Pierwszy("OPT2PDF_ID"), Status("HA", p(1))("OPT2PDF_ID"))
        Assert.Equal(1, Tabela_WykonajPolecenie_ExecuteReader("select OPT2PDF_Archiwalny from dbo.JK_OPT2PDF where OPT2PDF_ID = " & _Pierwszy("OPT2PDF_ID"), False, 0).Rows(0)(0))
    End Sub

    ' The operator, password and company of params 3-5 log in to Optima.
    <Fact>
    Public Sub Logowanie_operatorem_i_firma_z_parametrow()
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(Parametry("PS", 3, "KSIEGOWA", 4, "tajne"), 1, 1))
        End Using
        Using F As Program = Nowy_Program()
            ' A wrong password gives a result other than OK rather than an exception.
            Assert.NotEqual("OK", F.Generuj(Parametry("PS", 3, "KSIEGOWA", 4, "zle"), 1, 1))
        End Using
    End Sub

    ' Each kind finds its record and prints it; an empty print source and id take the defaults.
    <Theory>
    <InlineData("PS", "Dokument: DokumentKK")>
    <InlineData("PIT", "Zmienna Identyfikator = Dkl_DklId")>
    <InlineData("IMIR", "Zmienna ROKOD = 2026")>
    <InlineData("LP", "Zmienna CZYAKRONIM = 1")>
    Public Sub Wydruk_kazdego_rodzaju(ByVal _Typ As String, ByVal _Oczekiwany As String)
        Dim _Folder As String = Path.Combine(Path.GetTempPath(), "jk_domyslny_" & Guid.NewGuid.ToString("N"))
        Using F As Program = Nowy_Program()
            ' @@FIRMA@@ in the default folder is replaced by the company name, which the assertion
            ' below expects at the start of the file path.
            F._Domyslna_Sciezka_PDF = Windows(_Folder) & "\@@FIRMA@@"
            F._Domyslny_Wydruk_Standardowy = "1"
            F._Domyslny_ID_Wydruku = "77"
            ' Empty params 6, 7 and 8 make the run take the defaults set here: standard source 1,
            ' print id 77 and the folder above.
            Assert.Equal("OK", F.Generuj(Parametry(_Typ, 6, "", 7, "", 8, ""), 1, 1))
            Dim _Plik As String = F._Pliki_Wynikowe(0)
            ' Both sides are compared in upper case, since the returned path may differ in case
            ' from the one built here.
            Assert.StartsWith(Windows(Path.Combine(_Folder, _Firma)).ToUpper, _Plik.ToUpper)
            Assert.Contains(_Oczekiwany, Tekst_PDF(_Plik))
            Assert.Contains("Wydruk ID: 77   zrodlo: 1", Tekst_PDF(_Plik))
        End Using
    End Sub

    ' The zip holds the PDF and the extra files of param 19, under the password from SQL.
    <Fact>
    Public Sub Archiwum_z_haslem_i_plikami_dodatkowymi()
        Dim _Dodatkowy As String = Plik_Tymczasowy("regulamin.txt", "regulamin")
        Using F As Program = Nowy_Program()
            ' Param 11 Tak asks for a zip, 12 is SQL for its password with @@PRAID@@ as the
            ' employee id, and 19 is SQL that lists extra files to add.
            Assert.Equal("OK", F.Generuj(Parametry("PIT", 11, "Tak", 12, "select PRE_NipE from cdn.PracEtaty where PRE_PraId = @@PRAID@@", 19, "select '" & Windows(_Dodatkowy) & "'"), 1, 1))
            ' The zip sits next to the PDF, under the PDF path with .zip appended.
            Using Z As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(F._Pliki_Wynikowe(0) & ".zip")
                Assert.Equal({"PIT.pdf", "regulamin.txt"}, Z.EntryFileNames.OrderBy(Function(n) n).ToArray())
                Assert.Throws(Of Ionic.Zip.BadPasswordException)(Sub() Z("regulamin.txt").ExtractWithPassword(New MemoryStream, "zle"))
                Dim _Wynik As New MemoryStream
                Z("regulamin.txt").ExtractWithPassword(_Wynik, "5551234567")
                Assert.Equal("regulamin", Text.Encoding.UTF8.GetString(_Wynik.ToArray()))
            End Using
        End Using
    End Sub

    ' Tak sends the PDF and the extra files, TakZip the zip, to To and Bcc from SQL, with the placeholders replaced.
    <Fact>
    Public Sub Poczta_Tak_i_TakZip()
        ' A unique address finds this test's message among the others the mail server holds.
        Dim _Adresat As String = "do_" & Guid.NewGuid.ToString("N") & "@firma.example"
        Dim _Dodatkowy As String = Plik_Tymczasowy("warunki.txt", "warunki")
        ' Param 14 gives two To addresses separated by ' ; ' and param 15 the Bcc; X-RcptTo below
        ' expects To then Bcc, joined by ', '.
        Dim p As String() = Parametry("HA", 13, "Tak", 14, "select '" & _Adresat & " ; drugi@firma.example'", 15, "select 'ukryty@firma.example'", 19, "select '" & Windows(_Dodatkowy) & "'")
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(p, 1, 1))
        End Using
        Dim _Tak As String = Wiadomosc(_Adresat)
        Assert.Contains("X-RcptTo: " & _Adresat & ", drugi@firma.example, ukryty@firma.example", _Tak)
        Assert.Contains("filename=HA.pdf", _Tak)
        Assert.Contains("filename=warunki.txt", _Tak)
        ' The subject template turns into Dokument FA/1/2026 dla Żabka S.A. from the HA record
        ' inserted in the constructor.
        Assert.Contains("Dokument FA/1/2026 dla Żabka S.A.", Odkoduj(_Tak))
        Dim _Wiersz As DataRow = Status("HA", p(1))
        Assert.Equal("OK", _Wiersz("OPT2PDF_eMail_Status"))
        ' The status row keeps the To text exactly as param 14 returned it, separator included.
        Assert.Equal(_Adresat & " ; drugi@firma.example", _Wiersz("OPT2PDF_eMail_eMail"))

        Dim _Adresat2 As String = "zip_" & Guid.NewGuid.ToString("N") & "@firma.example"
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(Parametry("PS", 11, "Tak", 12, "select 'tajne'", 13, "TakZip", 14, "select '" & _Adresat2 & "'", 15, "select ''"), 1, 1))
        End Using
        Dim _Zip As String = Wiadomosc(_Adresat2)
        Assert.Contains("filename=PS.pdf.zip", _Zip)
        ' The zip attachment's name also begins with PS.pdf, so the CR LF after the name is what
        ' shows the bare PDF was not attached as well.
        Assert.DoesNotContain("filename=PS.pdf" & vbCrLf, _Zip)
    End Sub

    ' Tak uploads each file and the extras, TakZip the zip; the FTP columns of the status row.
    <Fact>
    Public Sub FTP_Tak_i_TakZip()
        Dim _Nazwa As String = "ftp_" & Guid.NewGuid.ToString("N")
        Dim _Dodatkowy As String = Plik_Tymczasowy(_Nazwa & "_zal.txt", "załącznik")
        Dim p As String() = Parametry("LP", 9, _Nazwa & ".pdf", 18, "Tak", 19, "select '" & Windows(_Dodatkowy) & "'")
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(p, 1, 1))
        End Using
        ' Files uploaded over FTP are expected in the dane_ftp folder of the repository.
        Dim _FTP As String = Path.Combine(Folder_Repozytorium(), "dane_ftp")
        Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine(_FTP, _Nazwa & ".pdf")))
        Assert.Equal("załącznik", File.ReadAllText(Path.Combine(_FTP, _Nazwa & "_zal.txt")))
        Assert.Equal("OK", Status("LP", p(1))("OPT2PDF_FTP_Status"))

        Using F As Program = Nowy_Program()
            ' TakZip with a password from param 12 uploads only the zip.
            Assert.Equal("OK", F.Generuj(Parametry("LP", 9, _Nazwa & "_2.pdf", 12, "select 'x'", 18, "TakZip"), 1, 1))
        End Using
        Assert.True(File.Exists(Path.Combine(_FTP, _Nazwa & "_2.pdf.zip")))
    End Sub

    ' With the progress window an error line stays in it; the log gets every line.
    <Fact>
    Public Sub Okno_postepu_bledy_i_log()
        Dim _Log As String = Path.Combine(Path.GetTempPath(), "jk_log_" & Guid.NewGuid.ToString("N"))
        ' The log path is a folder; the test later expects exactly one log file created in it.
        JK_Bibliotekax_4.Module_LOG.LOG_Ustaw_Sciezke_Do_Pliku(_Log)
        ' The error count is read first, because the counter is shared and only its growth is
        ' checked.
        Dim _Bledy As Integer = JK_Bibliotekax_4.Module_Form_Status.Form_Status_Bledow
        Using F As Program = Nowy_Program()
            F._Domyslne_Okno_Postepu = "TAK"
            ' No record has id -5, so the run fails and writes an error line.
            Assert.NotEqual("OK", F.Generuj(Parametry("HA", 1, "TrN_TrNID = -5"), 1, 1))
        End Using
        Assert.True(JK_Bibliotekax_4.Module_Form_Status.Form_Status_Bledow > _Bledy)
        Assert.True(JK_Bibliotekax_4.Module_Form_Status.Form_Status_Formatka.Visible)
        ' Closed by hand so the next run, made without the window, can be checked to leave it
        ' hidden.
        JK_Bibliotekax_4.Module_Form_Status.Form_Status_Formatka.Close()
        Using F As Program = Nowy_Program()
            Assert.Equal("OK", F.Generuj(Parametry("PS"), 1, 1))
        End Using
        Dim _Tekst As String = File.ReadAllText(Directory.GetFiles(_Log).Single())
        Assert.Contains("#CBłąd wydruku: Nie znaleziono rekordu", _Tekst)
        Assert.Contains("Koniec generowania wydruku.", _Tekst)
        Assert.False(JK_Bibliotekax_4.Module_Form_Status.Form_Status_Formatka.Visible)
    End Sub

End Class
