' Part of the Optima stand-in: the objects that AdoSession.CreateObject hands out.
Namespace CDN

    ''' <summary>A collection of Optima records: Item(" filter ") is the first row of CDN.(table) that the filter selects.</summary>
    Public Class Kolekcja
        Private ReadOnly _Polaczenie As String
        Private ReadOnly _Tabela As String
        Private ReadOnly _Rekord As Func(Of DataRow, Object)

        Public Sub New(ByVal _Polaczenie As String, ByVal _Tabela As String, ByVal _Rekord As Func(Of DataRow, Object))
            Me._Polaczenie = _Polaczenie
            Me._Tabela = _Tabela
            Me._Rekord = _Rekord
        End Sub

        Default Public ReadOnly Property Item(ByVal _Filtr As String) As Object
            Get
                Dim _DT As New DataTable
                Using A As New SqlDataAdapter("SELECT * FROM CDN." & _Tabela & " WHERE " & _Filtr, _Polaczenie)
                    A.Fill(_DT)
                End Using
                If _DT.Rows.Count = 0 Then Throw New ArgumentException("Nie znaleziono rekordu CDN." & _Tabela & " dla: " & _Filtr.Trim)
                Return _Rekord(_DT.Rows(0))
            End Get
        End Property
    End Class

    ''' <summary>A document: its ID and, by kind, its buyer (PodID) or subject (PodmiotID).</summary>
    Public Class Rekord
        Public ID As Integer
        Public PodID As Integer
        Public PodmiotID As Integer
        Public Rodzaj As String

        Public Sub New(ByVal R As DataRow, ByVal _Kolumna_ID As String, ByVal _Rodzaj As String)
            ID = CInt(R(_Kolumna_ID))
            Rodzaj = _Rodzaj
        End Sub

        Public Overrides Function ToString() As String
            Return Rodzaj & " ID " & ID
        End Function
    End Class

    Public Class ZmiennaDyn
        Public Nazwa As String
        Public Wartosc As Object
    End Class

    ''' <summary>The print engine. Wykonaj prints to a PDF file only (device 4, format 2).</summary>
    Public Class WydrFormat
        Public OptimaObjectTypeInfo As Object
        Public DokumentTyp As Integer
        Public DokumentID As Integer
        Public WatekID As Integer
        Public ZrodloID As Object
        Public ID As Object
        Public FiltrTPS As String = ""
        Public FiltrSQL As String = ""
        Public Sortowanie As String = ""
        Public IloscKopii As Integer = 1
        Public Urzadzenie As Integer
        Public FormatPlikuDocelowego As Integer
        Public PlikDocelowy As String = ""
        Public ReadOnly Zapytania As New List(Of String)

        Public Sub DodajZapytanieAktualizacjiDanychRecordsetu(ByVal _Zapytanie As String)
            Zapytania.Add(_Zapytanie)
        End Sub

        Public Sub Wykonaj(ByVal _Zmienne As CDNLib.Dictionary)
            If Urzadzenie <> 4 OrElse FormatPlikuDocelowego <> 2 Then Throw New NotSupportedException("Stand-in: tylko wydruk do pliku PDF (urządzenie 4, format 2)")
            If PlikDocelowy.Trim = "" Then Throw New ArgumentException("Brak pliku docelowego")
            Dim _Wiersze As New List(Of String) From {
                "Wydruk Optima (stand-in)",
                "Wydruk ID: " & Convert.ToString(ID) & "   zrodlo: " & Convert.ToString(ZrodloID),
                "Dokument: " & Convert.ToString(OptimaObjectTypeInfo) & "   typ: " & DokumentTyp & "   ID: " & DokumentID,
                "Filtr: " & FiltrSQL}
            For Each _Zmienna As KeyValuePair(Of String, Object) In _Zmienne.Pozycje
                _Wiersze.Add("Zmienna " & _Zmienna.Key & " = " & Convert.ToString(_Zmienna.Value.Wartosc))
            Next
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(PlikDocelowy)))
            File.WriteAllBytes(PlikDocelowy, PDF(_Wiersze))
        End Sub

        ''' <summary>A one-page PDF with the lines in Helvetica.</summary>
        Public Shared Function PDF(ByVal _Wiersze As List(Of String)) As Byte()
            Dim _Tekst As New StringBuilder("BT /F1 11 Tf 50 800 Td 16 TL")
            For Each w As String In _Wiersze
                _Tekst.Append(" (" & w.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
            Next
            _Tekst.Append(" ET")
            Dim _Kodowanie As Encoding = Encoding.GetEncoding(1252)
            Dim _Strumien As Byte() = _Kodowanie.GetBytes(_Tekst.ToString)
            Dim _Obiekty As String() = {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Length " & _Strumien.Length & " >>" & vbLf & "stream" & vbLf & _Kodowanie.GetString(_Strumien) & vbLf & "endstream"}
            Dim _Plik As New StringBuilder("%PDF-1.4" & vbLf)
            Dim _Pozycje As New List(Of Integer)
            For i As Integer = 0 To _Obiekty.Length - 1
                _Pozycje.Add(_Kodowanie.GetByteCount(_Plik.ToString))
                _Plik.Append((i + 1) & " 0 obj" & vbLf & _Obiekty(i) & vbLf & "endobj" & vbLf)
            Next
            Dim _Xref As Integer = _Kodowanie.GetByteCount(_Plik.ToString)
            _Plik.Append("xref" & vbLf & "0 " & (_Obiekty.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each p As Integer In _Pozycje
                _Plik.Append(p.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            _Plik.Append("trailer" & vbLf & "<< /Size " & (_Obiekty.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & _Xref & vbLf & "%%EOF" & vbLf)
            Return _Kodowanie.GetBytes(_Plik.ToString)
        End Function
    End Class

End Namespace

Namespace CDNLib

    ''' <summary>The print's variables; a name may be added more than once.</summary>
    Public Class Dictionary
        Public ReadOnly Pozycje As New List(Of KeyValuePair(Of String, Object))

        Public Sub Add(ByVal _Nazwa As String, ByVal _Wartosc As Object)
            Pozycje.Add(New KeyValuePair(Of String, Object)(_Nazwa, _Wartosc))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Pozycje.Count
            End Get
        End Property
    End Class

End Namespace

Namespace CDNPrac

    Public Class Pracownik
        Public ID As Integer
        Public Kod As String

        Public Sub New(ByVal R As DataRow)
            ID = CInt(R("PRI_PraId"))
            Kod = R("PRI_Kod").ToString
        End Sub

        Public Overrides Function ToString() As String
            Return "Pracownik " & Kod & " ID " & ID
        End Function
    End Class

End Namespace

Namespace CDNDeklaracje

    Public Class DeklaracjaClass
        Public ID As Integer
        Public Symbol As String
        Public Pracownik As CDNPrac.Pracownik

        Public Sub New(ByVal R As DataRow)
            ID = CInt(R("Dkl_DklId"))
            Symbol = R("Dkl_Symbol").ToString
        End Sub

        Public Overrides Function ToString() As String
            Return "Deklaracja " & Symbol & " ID " & ID
        End Function
    End Class

End Namespace

Namespace CDNWypb

    Public Class WyplataClass
        Public ID As Integer
        Public Pracownik As CDNPrac.Pracownik

        Public Sub New(ByVal R As DataRow)
            ID = CInt(R("WPL_WplId"))
        End Sub

        Public Overrides Function ToString() As String
            Return "Wypłata ID " & ID
        End Function
    End Class

End Namespace
