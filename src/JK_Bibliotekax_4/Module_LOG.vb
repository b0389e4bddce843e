Public Module Module_LOG

    Private _Sciezka_Do_Pliku As String = ""

    ''' <summary>The folder that the log files go to from now on.</summary>
    Public Sub LOG_Ustaw_Sciezke_Do_Pliku(ByVal _Sciezka As String)
        _Sciezka_Do_Pliku = _Sciezka.Trim
    End Sub

    ''' <summary>
    ''' Appends a dated line to the log file: _Plik in the folder set by LOG_Ustaw_Sciezke_Do_Pliku
    ''' (else the one the parameter _Parametr_Sciezki names, else the program's folder); an empty
    ''' _Plik is (program)_yyyy-MM-dd.log.
    ''' </summary>
    Public Sub LOG_Zapisz_do_LOGu(ByVal _Tekst As String, ByVal _Plik As String, ByVal _Parametr_Sciezki As String)
        Try
            Dim _Folder As String = _Sciezka_Do_Pliku
            If _Folder = "" Then _Folder = Rejestr_Odczytaj(_Parametr_Sciezki, False).Trim
            If _Folder = "" Then _Folder = AppDomain.CurrentDomain.BaseDirectory
            If _Plik = "" Then _Plik = If(Reflection.Assembly.GetEntryAssembly()?.GetName().Name, "JK") & "_" & Format(Now, "yyyy-MM-dd") & ".log"
            Dopisz(_Folder, _Plik, _Tekst)
        Catch ex As Exception
            Debug.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>Appends the line, after the date and time, to _Folder\_Plik.</summary>
    Friend Sub Dopisz(ByVal _Folder As String, ByVal _Plik As String, ByVal _Tekst As String)
        Directory.CreateDirectory(_Folder)
        File.AppendAllText(JK_LastChar(_Folder, "\") & _Plik, Format(Now, "yyyy-MM-dd HH:mm:ss") & " " & _Tekst & vbCrLf)
    End Sub

End Module
