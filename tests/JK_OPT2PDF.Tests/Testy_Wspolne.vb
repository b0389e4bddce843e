<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The connection every test shares: a fresh database of the SQL Server stand-in.</summary>
Friend Module Testy_Wspolne

    Private _Polaczono As Boolean
    ''' <summary>The company database of this run; also its Optima company name.</summary>
    Friend _Baza_Testowa As String = "JK_Testy_" & Guid.NewGuid.ToString("N").Substring(0, 8)

    ''' <summary>The repository's root: the stand-ins' folders (dane_poczta, dane_ftp) lie there.</summary>
    Friend Function Folder_Repozytorium() As String
        Dim _Folder As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(_Folder.FullName, "JK_OPT2PDF.slnx"))
            _Folder = _Folder.Parent
        End While
        Return _Folder.FullName
    End Function

    Friend Function Plik_Tymczasowy(ByVal _Nazwa As String, ByVal _Tresc As String) As String
        Dim _Folder As String = Path.Combine(Path.GetTempPath(), "jk_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(_Folder)
        File.WriteAllText(Path.Combine(_Folder, _Nazwa), _Tresc)
        Return Path.Combine(_Folder, _Nazwa)
    End Function

    ''' <summary>The message in the SMTP stand-in's Maildir whose decoded text holds _Znacznik.</summary>
    Friend Function Wiadomosc(ByVal _Znacznik As String) As String
        For _Proba As Integer = 1 To 50
            For Each _Plik As String In Directory.GetFiles(Path.Combine(Folder_Repozytorium(), "dane_poczta", "new"))
                Dim _Tekst As String = File.ReadAllText(_Plik)
                If Odkoduj(_Tekst).Contains(_Znacznik) Then Return _Tekst
            Next
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    ''' <summary>The message's text with its encoded words and base64 parts decoded.</summary>
    Friend Function Odkoduj(ByVal _Surowa As String) As String
        Dim _Wynik As String = Regex.Replace(_Surowa, "=\?utf-8\?([BQ])\?([^?]*)\?=", Function(m) Text.Encoding.UTF8.GetString(
            If(m.Groups(1).Value.ToUpper = "B", Convert.FromBase64String(m.Groups(2).Value),
               Regex.Split(m.Groups(2).Value.Replace("_", " "), "(=[0-9A-F]{2})").SelectMany(Function(c) If(c.StartsWith("="), {Convert.ToByte(c.Substring(1), 16)}, Text.Encoding.ASCII.GetBytes(c))).ToArray())), RegexOptions.IgnoreCase)
        For Each m As Match In Regex.Matches(_Surowa, "base64\r?\n(?:[^\r\n]+\r?\n)*\r?\n([A-Za-z0-9+/=\r\n]+)", RegexOptions.IgnoreCase)
            _Wynik &= Text.Encoding.UTF8.GetString(Convert.FromBase64String(m.Groups(1).Value.Replace(vbCr, "").Replace(vbLf, "")))
        Next
        Return _Wynik
    End Function

    Friend Sub Polacz()
        If _Polaczono Then Exit Sub
        JK_Rejestry.Rejestr_Zapisz("Baza danych firmy", _Baza_Testowa, False)
        Dim F As New Windows.Forms.Form
        JK_Module1.Ustal_Connection(F, False, "KB;KP", True)
        Assert.True(F.Tag)
        _Polaczono = True
    End Sub

End Module
