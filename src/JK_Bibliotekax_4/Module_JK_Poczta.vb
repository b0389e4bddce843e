Imports JK_Bibliotekax_4.JK_Struktury.MyApp_Par_Dodatkowe_Class.Par_Dodatkowy

Public Module Module_JK_Poczta

    ''' <summary>
    ''' Registers the five SMTP parameters in the group "Poczta SMTP", the SSL one as a Tak/Nie
    ''' ComboBox; AddNew ignores names already registered, so repeated calls add nothing.
    ''' </summary>
    Friend Sub Zarejestruj_Parametry_SMTP()
        MyApp_Par_Dodatkowe.AddNew(False, "Serwer SMTP", "localhost", "Poczta SMTP")
        MyApp_Par_Dodatkowe.AddNew(False, "Port SMTP", "25", "Poczta SMTP")
        MyApp_Par_Dodatkowe.AddNew(False, "SMTP SSL <Tak/Nie>", "Nie", "Poczta SMTP", MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox, New String() {"Tak", "Nie"})
        MyApp_Par_Dodatkowe.AddNew(False, "Użytkownik SMTP", "", "Poczta SMTP")
        MyApp_Par_Dodatkowe.AddNew(False, "Hasło SMTP", "", "Poczta SMTP")
    End Sub

    ''' <summary>
    ''' Splits on ";" and trims each piece, skipping empty ones such as those from "a;;b" or a
    ''' trailing ";"; Nothing adds no address, and an invalid one makes Add throw.
    ''' </summary>
    Private Sub Dodaj_Adresy(ByVal _Lista As MailAddressCollection, ByVal _Adresy As String)
        For Each _Adres As String In If(_Adresy, "").Split(";"c)
            If _Adres.Trim <> "" Then _Lista.Add(_Adres.Trim)
        Next
    End Sub

    ''' <summary>
    ''' Sends a message through the SMTP server of the settings (JK_Form_Poczta_SMTP_Ustawienia).
    ''' To and Bcc may hold several addresses separated by ";". True when sent; False, with the
    ''' reason in the log (and in a message box with _Komunikat), when not.
    ''' </summary>
    Public Function JK_Wyslij_PoczteSMTP(ByVal _Od As String, ByVal _Do As String, ByVal _UDW As String, ByVal _Temat As String, ByVal _Tresc As String,
                                         ByVal _HTML As Boolean, ByVal _Wysoki_Priorytet As Boolean, ByVal _Zalaczniki As ArrayList, ByVal _Komunikat As Boolean) As Boolean
        ' Runs first so that the Rejestr_Odczytaj calls below fall back to these defaults
        ' (localhost, port 25, no SSL, no user) when nothing is saved.
        Zarejestruj_Parametry_SMTP()
        Try
            ' Disposing the message also disposes its attachments, which closes the files they
            ' opened.
            Using M As New MailMessage()
                M.From = New MailAddress(_Od.Trim)
                Dodaj_Adresy(M.To, _Do)
                Dodaj_Adresy(M.Bcc, _UDW)
                M.Subject = _Temat
                M.Body = _Tresc
                M.IsBodyHtml = _HTML
                M.SubjectEncoding = Text.Encoding.UTF8
                M.BodyEncoding = Text.Encoding.UTF8
                If _Wysoki_Priorytet Then M.Priority = MailPriority.High
                If _Zalaczniki IsNot Nothing Then
                    ' Each item must be a file path; a missing file makes Attachment throw, and
                    ' nothing is sent.
                    For Each _Plik As String In _Zalaczniki
                        M.Attachments.Add(New Attachment(_Plik))
                    Next
                End If
                ' CInt throws on a non-numeric port text; that, like any other failure here, ends
                ' in the catch and gives False.
                Using S As New SmtpClient(Rejestr_Odczytaj("Serwer SMTP", False).Trim, CInt(Rejestr_Odczytaj("Port SMTP", False)))
                    ' SSL is on only for "Tak" in any letter case; any other value leaves it off.
                    S.EnableSsl = Rejestr_Odczytaj("SMTP SSL <Tak/Nie>", False).ToUpper = "TAK"
                    ' Credentials are set only when a user is saved; the password is passed
                    ' untrimmed.
                    If Rejestr_Odczytaj("Użytkownik SMTP", False).Trim <> "" Then
                        S.Credentials = New NetworkCredential(Rejestr_Odczytaj("Użytkownik SMTP", False).Trim, Rejestr_Odczytaj("Hasło SMTP", False))
                    End If
                    S.Send(M)
                End Using
            End Using
            Return True
        Catch ex As Exception
            LOG_Zapisz_do_LOGu("#CBłąd wysyłki poczty do " & _Do & ": " & ex.Message, "", "Ścieżka do plików LOG")
            If _Komunikat Then MessageBox.Show(ex.Message, "Błąd wysyłki poczty", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

End Module
