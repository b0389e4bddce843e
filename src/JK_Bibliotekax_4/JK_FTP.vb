Public Module JK_FTP

    ''' <summary>
    ''' Uploads _Folder & _Plik to the FTP server of the program's parameters ("Adres FTP",
    ''' "Użytkownik FTP", "Hasło FTP", "FTP active &lt;Tak/Nie&gt;"), into _Folder_FTP below its address.
    ''' Progress goes to the balloon of _Ikona when given, to the progress window with
    ''' _Okno_Statusu, and the result to the log in _Sciezka_LOG. Returns "OK", or the error after
    ''' "#C".
    ''' </summary>
    Public Function JK_FTP_Wyslij_Plik(ByVal _Plik As String, ByVal _Folder As String, ByVal _Ikona As NotifyIcon, ByVal _Okno_Statusu As Boolean, ByVal _Folder_FTP As String, ByVal _Sciezka_LOG As String) As String
        Dim _Adres As String = JK_LastChar(Rejestr_Odczytaj("Adres FTP", False).Trim, "/") & If(_Folder_FTP.Trim <> "", JK_LastChar(_Folder_FTP.Trim, "/"), "") & Uri.EscapeDataString(_Plik)
        Dim _Wynik As String
        Try
            Postep("Wysyłam na FTP: " & _Plik, _Ikona, _Okno_Statusu)
            Dim R As FtpWebRequest = CType(WebRequest.Create(_Adres), FtpWebRequest)
            R.Method = WebRequestMethods.Ftp.UploadFile
            R.Credentials = New NetworkCredential(Rejestr_Odczytaj("Użytkownik FTP", False), Rejestr_Odczytaj("Hasło FTP", False))
            R.UsePassive = Rejestr_Odczytaj("FTP active <Tak/Nie>", False).Trim.ToUpper <> "TAK"
            R.UseBinary = True
            Dim _Dane As Byte() = File.ReadAllBytes(JK_LastChar(_Folder, "\") & _Plik)
            R.ContentLength = _Dane.Length
            Using S As Stream = R.GetRequestStream()
                S.Write(_Dane, 0, _Dane.Length)
            End Using
            Using O As FtpWebResponse = CType(R.GetResponse(), FtpWebResponse)
                _Wynik = "OK"
            End Using
            Postep("#ZWysłano na FTP: " & _Plik, _Ikona, _Okno_Statusu)
        Catch ex As Exception
            _Wynik = "#C" & "Błąd wysyłki na FTP " & _Adres & ": " & ex.Message
            Postep(_Wynik, _Ikona, _Okno_Statusu)
        End Try
        If _Sciezka_LOG.Trim <> "" Then
            Try
                Module_LOG.Dopisz(_Sciezka_LOG.Trim, "JK_FTP_" & Format(Now, "yyyy-MM-dd") & ".log", If(_Wynik = "OK", "OK: " & _Adres, _Wynik))
            Catch ex As Exception
                Debug.WriteLine(ex.Message)
            End Try
        End If
        Return _Wynik
    End Function

    Private Sub Postep(ByVal _Tekst As String, ByVal _Ikona As NotifyIcon, ByVal _Okno_Statusu As Boolean)
        If _Ikona IsNot Nothing Then _Ikona.ShowBalloonTip(3000, "FTP", _Tekst.Replace("#C", "").Replace("#Z", ""), If(_Tekst.StartsWith("#C"), ToolTipIcon.Error, ToolTipIcon.Info))
        If _Okno_Statusu Then Form_Status_Dodaj_Opis(_Tekst, False, "", False, False)
    End Sub

End Module
