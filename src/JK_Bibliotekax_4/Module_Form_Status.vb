''' <summary>
''' The progress window of the library. A line's prefix marks it: #C an error, #Z a success,
''' #N a heading; the prefix itself is not shown.
''' </summary>
Public Module Module_Form_Status

    Public Form_Status_Formatka As New Form_Status
    Public Form_Status_Bledow As Integer = 0
    Public Form_Status_Ostrzezen As Integer = 0

    ''' <summary>
    ''' Shows the window and adds a line. _Ostrzezenie counts the line as a warning, a non-empty
    ''' _Tytul becomes the window's title, _Do_Logu also writes the line to the log, _Wyczysc
    ''' empties the window first.
    ''' </summary>
    Public Sub Form_Status_Dodaj_Opis(ByVal _Opis As String, ByVal _Ostrzezenie As Boolean, ByVal _Tytul As String, ByVal _Do_Logu As Boolean, ByVal _Wyczysc As Boolean)
        If Form_Status_Formatka.IsDisposed Then Form_Status_Formatka = New Form_Status
        If _Wyczysc Then Form_Status_Formatka.RichTextBox_Opis.Clear()
        If _Tytul <> "" Then Form_Status_Formatka.Text = _Tytul
        If Not Form_Status_Formatka.Visible Then Form_Status_Formatka.Show()
        Dim _Prefiks As String = If(_Opis.Length >= 2, _Opis.Substring(0, 2).ToUpper, "")
        Dim _Tekst As String = If({"#C", "#Z", "#N"}.Contains(_Prefiks), _Opis.Substring(2), _Opis)
        Select Case _Prefiks
            Case "#C"
                Form_Status_Bledow += 1
                Form_Status_Formatka.Dodaj_Wiersz(_Tekst, Color.Red, False)
            Case "#Z"
                Form_Status_Formatka.Dodaj_Wiersz(_Tekst, Color.Green, False)
            Case "#N"
                Form_Status_Formatka.Dodaj_Wiersz(_Tekst, Color.Black, True)
            Case Else
                Form_Status_Formatka.Dodaj_Wiersz(_Tekst, If(_Ostrzezenie, Color.DarkOrange, Color.Black), False)
        End Select
        If _Ostrzezenie Then Form_Status_Ostrzezen += 1
        If _Do_Logu Then LOG_Zapisz_do_LOGu(_Opis, "", "Ścieżka do plików LOG")
        Application.DoEvents()
    End Sub

    Public Sub Form_Status_Zamknij_Okno()
        Form_Status_Formatka.Hide()
    End Sub

End Module
