Public Module Module_JK_Funkcje

    ''' <summary>The text with _Znak at its end (added when missing), e.g. a folder with its closing "\".</summary>
    Public Function JK_LastChar(ByVal _Tekst As String, ByVal _Znak As String) As String
        If _Tekst Is Nothing Then _Tekst = ""
        Return If(_Tekst.EndsWith(_Znak), _Tekst, _Tekst & _Znak)
    End Function

    ''' <summary>"" for an empty value (Nothing, DBNull, blanks), else the value with _Separator before it (after it with _Po).</summary>
    Public Function JK_Czy_Puste(ByVal _Wartosc As Object, ByVal _Separator As String, ByVal _Po As Boolean) As String
        If _Wartosc Is Nothing OrElse IsDBNull(_Wartosc) OrElse _Wartosc.ToString.Trim = "" Then Return ""
        Return If(_Po, _Wartosc.ToString & _Separator, _Separator & _Wartosc.ToString)
    End Function

    ''' <summary>Encodes (_Koduj) or decodes a text kept in the registry: UTF-8 bytes XOR the key, as Base64.</summary>
    Public Function JK_Kr(ByVal _Tekst As String, ByVal _Koduj As Boolean, ByVal _Klucz As String) As String
        Try
            Dim _K As Byte() = Text.Encoding.UTF8.GetBytes(If(_Klucz = "", "JK", _Klucz))
            Dim _B As Byte() = If(_Koduj, Text.Encoding.UTF8.GetBytes(_Tekst), Convert.FromBase64String(_Tekst))
            For i As Integer = 0 To _B.Length - 1
                _B(i) = _B(i) Xor _K(i Mod _K.Length)
            Next
            Return If(_Koduj, Convert.ToBase64String(_B), Text.Encoding.UTF8.GetString(_B))
        Catch ex As FormatException
            Return ""
        End Try
    End Function

    ''' <summary>A date (yyyy-MM-dd) as a Clarion date, the day count Optima keeps: days since 1800-12-28.</summary>
    Public Function JK_Data_to_Data_Clarion(ByVal _Data As String) As Integer
        Return CInt((Date.ParseExact(_Data, "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) - New Date(1800, 12, 28)).TotalDays)
    End Function

    ''' <summary>Does nothing: the author's place for a breakpoint.</summary>
    Public Sub oo()
    End Sub

End Module
