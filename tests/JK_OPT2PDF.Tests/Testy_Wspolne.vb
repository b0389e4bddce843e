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

    Friend Sub Polacz()
        If _Polaczono Then Exit Sub
        JK_Rejestry.Rejestr_Zapisz("Baza danych firmy", _Baza_Testowa, False)
        Dim F As New Windows.Forms.Form
        JK_Module1.Ustal_Connection(F, False, "KB;KP", True)
        Assert.True(F.Tag)
        _Polaczono = True
    End Sub

End Module
