Imports JK_Bibliotekax_4.JK_Rejestry
Imports JK_Bibliotekax_4.Module_Form_Status

Public Class Okna_i_WysylkaTests

    ''' <summary>
    ''' Find searches nested containers too. Single throws when the name matches no control or more
    ''' than one, so each looked-up name must be unique on the form.
    ''' </summary>
    Private Function Pole(ByVal F As Form, ByVal _Nazwa As String) As Control
        Return F.Controls.Find(_Nazwa, True).Single()
    End Function

    ' The dialog shows each registered parameter with its value and saves what is changed.
    <Fact>
    Public Sub Konfiguracja_pokazuje_i_zapisuje_parametry()
        Dim _Nazwa As String = "Test okna " & Guid.NewGuid.ToString("N")
        ' The ComboBox type with its allowed values makes the dialog show a list holding exactly
        ' those two items, preselected with the default.
        JK_Module1.MyApp_Par_Dodatkowe.AddNew(False, _Nazwa & " lista", "Tak", "Testy okna",
            JK_Struktury.MyApp_Par_Dodatkowe_Class.Par_Dodatkowy.MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox, New String() {"Tak", "Nie"})
        JK_Module1.MyApp_Par_Dodatkowe.AddNew(False, _Nazwa & " tekst", "domyślny", "Testy okna")
        ' A stored value takes precedence over the default, so the text field must show
        ' "zapisany".
        Rejestr_Zapisz(_Nazwa & " tekst", "zapisany", False)
        Using F As New JK_Form_Konfiguracja
            ' The lookups below rely on the fields already holding their values once the form is
            ' shown.
            F.Show()
            Dim C As ComboBox = Pole(F, _Nazwa & " lista")
            Assert.Equal("Tak", C.SelectedItem)
            Assert.Equal(2, C.Items.Count)
            Assert.Equal("zapisany", Pole(F, _Nazwa & " tekst").Text)
            C.SelectedItem = "Nie"
            ' PerformClick runs the save handler at once, before Using disposes the form, so the
            ' registry can be checked right after.
            CType(Pole(F, "Button_Zapisz"), Button).PerformClick()
        End Using
        Assert.Equal("Nie", Rejestr_Odczytaj(_Nazwa & " lista", False))
        ' Saving writes unchanged fields back with their current value.
        Assert.Equal("zapisany", Rejestr_Odczytaj(_Nazwa & " tekst", False))
    End Sub

    ' The SMTP dialog shows the saved settings and saves the changed ones.
    <Fact>
    Public Sub Ustawienia_SMTP_pokazuja_i_zapisuja()
        Rejestr_Zapisz("Port SMTP", "25", False)
        Using F As New JK_Form_Poczta_SMTP_Ustawienia
            F.Show()
            Assert.Equal("localhost", Pole(F, "TextBox_Serwer").Text)
            Assert.Equal("25", Pole(F, "TextBox_Port").Text)
            Pole(F, "TextBox_Uzytkownik").Text = "jk_test"
            CType(Pole(F, "Button_Zapisz"), Button).PerformClick()
        End Using
        Assert.Equal("jk_test", Rejestr_Odczytaj("Użytkownik SMTP", False))
        ' The SSL setting was never touched, yet saving stores it as "Nie", so every field of the
        ' dialog is written.
        Assert.Equal("Nie", Rejestr_Odczytaj("SMTP SSL <Tak/Nie>", False))
        ' The user name is cleared again because the registry is shared by all the tests of the
        ' run.
        Rejestr_Zapisz("Użytkownik SMTP", "", False)
    End Sub

    ' Two To addresses, a Bcc and two attachments reach the SMTP server.
    <Fact>
    Public Sub Poczta_dociera_z_adresatami_i_zalacznikami()
        Rejestr_Zapisz("Serwer SMTP", "localhost", False)
        Rejestr_Zapisz("Port SMTP", "25", False)
        Dim _Znacznik As String = Guid.NewGuid.ToString("N")
        ' Each attachment lies in its own temporary folder, and the list holds their full paths.
        Dim _Zalaczniki As New ArrayList From {Plik_Tymczasowy("wydruk_1.pdf", "PDF 1"), Plik_Tymczasowy("wydruk_2.pdf", "PDF 2")}
        Assert.True(Module_JK_Poczta.JK_Wyslij_PoczteSMTP("biuro@firma.example", "a@firma.example ; b@firma.example", "ukryty@firma.example",
                    "Wydruk " & _Znacznik & " – zażółć", "<p>Treść wiadomości " & _Znacznik & "</p>", True, False, _Zalaczniki, False))
        ' Wiadomosc polls the mail folder up to 50 times, 100 ms apart. The GUID in the subject
        ' makes sure it picks this message only.
        Dim _Wiadomosc As String = Wiadomosc("Wydruk " & _Znacznik & " – zażółć")
        ' Odkoduj decodes encoded words and base64 parts, so the Polish body and the attachment
        ' contents become searchable.
        Dim _Tekst As String = Odkoduj(_Wiadomosc)
        Assert.Contains("Treść wiadomości " & _Znacznik, _Tekst)
        ' The Bcc address must appear only among the envelope recipients, never as a header.
        Assert.Matches("X-RcptTo: .*a@firma.example.*b@firma.example.*ukryty@firma.example", _Wiadomosc)
        Assert.DoesNotContain("Bcc:", _Wiadomosc)
        Assert.Contains("wydruk_1.pdf", _Wiadomosc)
        Assert.Contains("PDF 2", _Tekst)

        ' Nothing listens on port 1, so the send must return False rather than throw. The port is
        ' then put back for the other tests.
        Rejestr_Zapisz("Port SMTP", "1", False)
        Assert.False(Module_JK_Poczta.JK_Wyslij_PoczteSMTP("biuro@firma.example", "a@firma.example", "", "x", "y", False, False, New ArrayList, False))
        Rejestr_Zapisz("Port SMTP", "25", False)
    End Sub

    ' The file reaches the FTP server; a wrong password gives a #C status.
    <Fact>
    Public Sub FTP_wysyla_plik_a_zle_haslo_daje_blad()
        Rejestr_Zapisz("Adres FTP", "ftp://localhost/", False)
        Rejestr_Zapisz("Użytkownik FTP", "jk", False)
        Rejestr_Zapisz("Hasło FTP", "haslo", False)
        Dim _Nazwa As String = "ftp_" & Guid.NewGuid.ToString("N") & ".pdf"
        Dim _Plik As String = Plik_Tymczasowy(_Nazwa, "zawartość pliku")
        ' The folder argument ends with a backslash because the file name is appended to it. A
        ' successful upload returns the status "OK".
        Dim _Status As String = JK_FTP.JK_FTP_Wyslij_Plik(_Nazwa, Path.GetDirectoryName(_Plik) & "\", Nothing, False, "", "")
        Assert.Equal("OK", _Status)
        ' The FTP server stores uploads under dane_ftp in the repository folder, which lets the
        ' test read the file back.
        Assert.Equal("zawartość pliku", File.ReadAllText(Path.Combine(Folder_Repozytorium(), "dane_ftp", _Nazwa)))

        Rejestr_Zapisz("Hasło FTP", "złe", False)
        ' A rejected login gives a status that starts with #C, and the right password is restored
        ' afterwards.
        Assert.StartsWith("#C", JK_FTP.JK_FTP_Wyslij_Plik(_Nazwa, Path.GetDirectoryName(_Plik) & "\", Nothing, False, "", ""))
        Rejestr_Zapisz("Hasło FTP", "haslo", False)
    End Sub

    ' #C lines count as errors; the window stays until the user closes it.
    <Fact>
    Public Sub Okno_postepu_liczy_bledy_i_czeka_na_zamkniecie()
        ' The error counter accumulates across tests, so the check compares against its earlier
        ' value.
        Dim _Bledy As Integer = Form_Status_Bledow
        ' The leading #N, #C and #Z are markers. Only #C adds to the error count, and the marker
        ' is removed from the text that is shown.
        Form_Status_Dodaj_Opis("#NNagłówek", False, "", False, False)
        Form_Status_Dodaj_Opis("#CBłąd wydruku", False, "", False, False)
        Form_Status_Dodaj_Opis("#ZWysłano", False, "", False, False)
        Assert.Equal(_Bledy + 1, Form_Status_Bledow)
        ' The window stays visible after the messages are added and closes only when Close is
        ' called.
        Assert.True(Form_Status_Formatka.Visible)
        Assert.Contains("Błąd wydruku", Form_Status_Formatka.Controls.Find("RichTextBox_Opis", True).Single().Text)
        Assert.DoesNotContain("#C", Form_Status_Formatka.Controls.Find("RichTextBox_Opis", True).Single().Text)
        Form_Status_Formatka.Close()
        Assert.False(Form_Status_Formatka.Visible)
    End Sub

End Class
