' Part of the SQL Server stand-in: turns the T-SQL this project sends into SQLite statements.
Public Module TSQL_Tlumacz

    Public Enum Rodzaj
        Tekst
        Nazwa
        Liczba
        Znak
        Odstep
    End Enum

    Public Class Tok
        Public R As Rodzaj
        Public T As String
        Sub New(ByVal _R As Rodzaj, ByVal _T As String)
            R = _R
            T = _T
        End Sub
        Function Jest(ByVal _Slowo As String) As Boolean
            Return String.Equals(Czysta(), _Slowo, StringComparison.OrdinalIgnoreCase)
        End Function
        Function Czysta() As String
            Return If(R = Rodzaj.Nazwa, T.Trim("["c, "]"c, """"c), T)
        End Function
    End Class

    Private ReadOnly _Nazwy_Funkcji As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"substring", "substr"}, {"isnull", "ifnull"}, {"scope_identity", "last_insert_rowid"}}

    ''' <summary>One T-SQL batch in, the SQLite statements to run in order out.</summary>
    Public Function Przetlumacz(ByVal _Sql As String) As List(Of String)
        Dim _Wynik As New List(Of String)
        Dim _Polecenie As New List(Of Tok)
        For Each t As Tok In Tokenizuj(_Sql).Concat({New Tok(Rodzaj.Znak, ";")})
            If t.R = Rodzaj.Znak AndAlso t.T = ";" Then
                If _Polecenie.Exists(Function(x) x.R <> Rodzaj.Odstep) Then _Wynik.AddRange(Polecenie(_Polecenie))
                _Polecenie = New List(Of Tok)
            Else
                _Polecenie.Add(t)
            End If
        Next
        Return _Wynik
    End Function

    Public Function Tokenizuj(ByVal s As String) As List(Of Tok)
        Dim _Wynik As New List(Of Tok)
        Dim i As Integer = 0
        While i < s.Length
            Dim c As Char = s(i)
            Dim j As Integer = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < s.Length AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
                _Wynik.Add(New Tok(Rodzaj.Odstep, " "))
            ElseIf c = "-"c AndAlso j < s.Length AndAlso s(j) = "-"c Then
                While j < s.Length AndAlso s(j) <> vbLf : j += 1 : End While
                _Wynik.Add(New Tok(Rodzaj.Odstep, " "))
            ElseIf c = "/"c AndAlso j < s.Length AndAlso s(j) = "*"c Then
                j = s.IndexOf("*/", j + 1)
                j = If(j < 0, s.Length, j + 2)
                _Wynik.Add(New Tok(Rodzaj.Odstep, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < s.Length AndAlso s(j) = "'"c) Then
                Dim _Start As Integer = If(c = "'"c, i, j)
                j = _Start + 1
                Do
                    If j >= s.Length Then Throw New ArgumentException("Niezakończony tekst w poleceniu SQL")
                    If s(j) = "'"c Then
                        If j + 1 < s.Length AndAlso s(j + 1) = "'"c Then
                            j += 2
                            Continue Do
                        End If
                        Exit Do
                    End If
                    j += 1
                Loop
                j += 1
                _Wynik.Add(New Tok(Rodzaj.Tekst, s.Substring(_Start, j - _Start)))
            ElseIf c = "["c OrElse c = """"c Then
                Dim _Koniec As Char = If(c = "["c, "]"c, """"c)
                ' A bracketed name ends at the first ], so a doubled ]] inside it, which SQL
                ' Server reads as a literal ], ends the name early here.
                j = s.IndexOf(_Koniec, j)
                If j < 0 Then Throw New ArgumentException("Niezakończona nazwa w poleceniu SQL")
                j += 1
                _Wynik.Add(New Tok(Rodzaj.Nazwa, s.Substring(i, j - i)))
            ElseIf Char.IsDigit(c) Then
                While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                _Wynik.Add(New Tok(Rodzaj.Liczba, s.Substring(i, j - i)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@#$".IndexOf(s(j)) >= 0) : j += 1 : End While
                _Wynik.Add(New Tok(Rodzaj.Nazwa, s.Substring(i, j - i)))
            Else
                If j < s.Length AndAlso {"<>", "<=", ">=", "!=", "||"}.Contains(s.Substring(i, 2)) Then j += 1
                _Wynik.Add(New Tok(Rodzaj.Znak, s.Substring(i, j - i)))
            End If
            i = j
        End While
        Return _Wynik
    End Function

    Private Function Nastepny(ByVal t As List(Of Tok), ByVal i As Integer) As Integer
        i += 1
        While i < t.Count AndAlso t(i).R = Rodzaj.Odstep : i += 1 : End While
        Return i
    End Function

    Private Function Poprzedni(ByVal t As List(Of Tok), ByVal i As Integer) As Integer
        i -= 1
        While i >= 0 AndAlso t(i).R = Rodzaj.Odstep : i -= 1 : End While
        Return i
    End Function

    Private Function Zamkniecie(ByVal t As List(Of Tok), ByVal i As Integer) As Integer
        Dim _Poziom As Integer = 0
        For k As Integer = i To t.Count - 1
            If t(k).T = "(" AndAlso t(k).R = Rodzaj.Znak Then _Poziom += 1
            If t(k).T = ")" AndAlso t(k).R = Rodzaj.Znak Then
                _Poziom -= 1
                If _Poziom = 0 Then Return k
            End If
        Next
        Return t.Count - 1
    End Function

    Private Function Otwarcie(ByVal t As List(Of Tok), ByVal i As Integer) As Integer
        Dim _Poziom As Integer = 0
        For k As Integer = i To 0 Step -1
            If t(k).T = ")" AndAlso t(k).R = Rodzaj.Znak Then _Poziom += 1
            If t(k).T = "(" AndAlso t(k).R = Rodzaj.Znak Then
                _Poziom -= 1
                If _Poziom = 0 Then Return k
            End If
        Next
        Return 0
    End Function

    Private Function Tekst(ByVal t As List(Of Tok)) As String
        Return String.Concat(t.Select(Function(x) x.T)).Trim()
    End Function

    Private Function Polecenie(ByVal t As List(Of Tok)) As List(Of String)
        ' ALTER TABLE t ADD c AS (formula): a plain column kept up to date by triggers.
        Dim k As Integer = Nastepny(t, -1)
        If t(k).Jest("ALTER") AndAlso t(Nastepny(t, k)).Jest("TABLE") Then
            Usun_Schematy(t)
            Dim _Tab As Integer = Nastepny(t, Nastepny(t, k))
            Dim _Add As Integer = Nastepny(t, _Tab)
            Dim _Kol As Integer = Nastepny(t, _Add)
            Dim _As As Integer = Nastepny(t, _Kol)
            If t(_Add).Jest("ADD") AndAlso _As < t.Count AndAlso t(_As).Jest("AS") Then
                Dim _Tabela As String = t(_Tab).Czysta()
                Dim _Kolumna As String = t(_Kol).Czysta()
                Dim _Formula As String = Tekst(Przeksztalc(t.GetRange(_As + 1, t.Count - _As - 1)))
                ' The formula is kept in an ordinary column rewritten by AFTER INSERT and AFTER
                ' UPDATE triggers, so a statement that sets the column directly is accepted and
                ' then overwritten; SQL Server refuses writes to a computed column.
                Dim _Wyzwalacz As String = "CREATE TRIGGER ""{0}_{1}_{2}"" AFTER {2} ON ""{0}"" BEGIN UPDATE ""{0}"" SET ""{1}"" = {3} WHERE rowid = NEW.rowid; END"
                Return New List(Of String) From {
                    "ALTER TABLE """ & _Tabela & """ ADD COLUMN """ & _Kolumna & """",
                    String.Format(_Wyzwalacz, _Tabela, _Kolumna, "INSERT", _Formula),
                    String.Format(_Wyzwalacz, _Tabela, _Kolumna, "UPDATE", _Formula),
                    "UPDATE """ & _Tabela & """ SET """ & _Kolumna & """ = " & _Formula}
            End If
        End If
        Dim _Sql As String = Tekst(Przeksztalc(t))
        ' IDENTITY is rewritten only in the form int-type IDENTITY(seed, step) NOT NULL PRIMARY
        ' KEY, and seed and step are dropped; SQL Server also accepts IDENTITY with other seeds
        ' and constraint orders.
        _Sql = Regex.Replace(_Sql, "\S*int\S*\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s*NOT\s+NULL\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        Return New List(Of String) From {_Sql}
    End Function

    ''' <summary>
    ''' dbo and cdn prefixes are dropped, so dbo.X and cdn.X reach one SQLite table, unlike SQL
    ''' Server where each schema keeps its own; INFORMATION_SCHEMA.X becomes the single name
    ''' INFORMATION_SCHEMA_X.
    ''' </summary>
    Private Sub Usun_Schematy(ByVal t As List(Of Tok))
        Dim i As Integer = 0
        While i < t.Count - 2
            If t(i).R = Rodzaj.Nazwa AndAlso t(i + 1).T = "." AndAlso t(i + 2).R = Rodzaj.Nazwa Then
                If t(i).Jest("dbo") OrElse t(i).Jest("cdn") Then
                    t.RemoveRange(i, 2)
                ElseIf t(i).Jest("INFORMATION_SCHEMA") Then
                    t(i) = New Tok(Rodzaj.Nazwa, "INFORMATION_SCHEMA_" & t(i + 2).Czysta())
                    t.RemoveRange(i + 1, 2)
                End If
            End If
            i += 1
        End While
    End Sub

    Private Function Przeksztalc(ByVal t As List(Of Tok)) As List(Of Tok)
        t = New List(Of Tok)(t)
        Usun_Schematy(t)
        Dim i As Integer = 0
        While i < t.Count
            Dim n As Integer = Nastepny(t, i)
            If t(i).R = Rodzaj.Tekst AndAlso t(i).T.StartsWith("N", StringComparison.OrdinalIgnoreCase) Then
                t(i) = New Tok(Rodzaj.Tekst, t(i).T.Substring(1))
            ElseIf t(i).Jest("top") AndAlso i > 0 AndAlso (t(Poprzedni(t, i)).Jest("select") OrElse t(Poprzedni(t, i)).Jest("distinct")) Then
                ' TOP (n) becomes LIMIT n at the end of its SELECT
                Dim _Koniec As Integer = n
                Dim _Ile As String = t(n).T
                If t(n).T = "(" Then
                    _Koniec = Zamkniecie(t, n)
                    _Ile = Tekst(t.GetRange(n + 1, _Koniec - n - 1))
                End If
                t.RemoveRange(i, _Koniec - i + 1)
                Dim _Poziom As Integer = 0
                Dim _Gdzie As Integer = t.Count
                For k As Integer = i To t.Count - 1
                    If t(k).T = "(" Then _Poziom += 1
                    If t(k).T = ")" Then
                        If _Poziom = 0 Then
                            _Gdzie = k
                            Exit For
                        End If
                        _Poziom -= 1
                    End If
                Next
                t.InsertRange(_Gdzie, {New Tok(Rodzaj.Odstep, " "), New Tok(Rodzaj.Nazwa, "LIMIT"), New Tok(Rodzaj.Odstep, " "), New Tok(Rodzaj.Liczba, _Ile)})
                Continue While
            ElseIf t(i).R = Rodzaj.Nazwa AndAlso n < t.Count AndAlso t(n).T = "(" Then
                Dim _Nowa As String = Nothing
                If _Nazwy_Funkcji.TryGetValue(t(i).T, _Nowa) Then t(i) = New Tok(Rodzaj.Nazwa, _Nowa)
                If t(i).Jest("convert") Then
                    ' the type becomes a text argument: convert('int', x[, style])
                    Dim _Typ As Integer = Nastepny(t, n)
                    Dim _Koniec As Integer = _Typ
                    Dim _Po As Integer = Nastepny(t, _Typ)
                    If _Po < t.Count AndAlso t(_Po).T = "(" Then _Koniec = Zamkniecie(t, _Po)
                    Dim _Nazwa_Typu As String = t(_Typ).Czysta()
                    t.RemoveRange(_Typ, _Koniec - _Typ + 1)
                    t.Insert(_Typ, New Tok(Rodzaj.Tekst, "'" & _Nazwa_Typu & "'"))
                End If
            ElseIf t(i).Jest("select") Then
                Aliasy(t, i)
            End If
            i += 1
        End While
        Laczenie_Tekstow(t)
        Return t
    End Function

    ''' <summary>SELECT Name = expr becomes SELECT expr AS Name.</summary>
    Private Sub Aliasy(ByVal t As List(Of Tok), ByVal _Select As Integer)
        Dim _Poczatek As Integer = _Select + 1
        Dim _Poziom As Integer = 0
        Dim k As Integer = _Poczatek
        While k <= t.Count
            Dim _Koniec_Listy As Boolean = k = t.Count OrElse (_Poziom = 0 AndAlso (t(k).T = ")" OrElse
                {"FROM", "WHERE", "ORDER", "GROUP", "UNION", "INTO", "HAVING"}.Any(Function(x) t(k).Jest(x) AndAlso t(k).R = Rodzaj.Nazwa)))
            If _Koniec_Listy OrElse (_Poziom = 0 AndAlso t(k).T = ",") Then
                Dim a As Integer = Nastepny(t, _Poczatek - 1)
                Dim b As Integer = Nastepny(t, a)
                If a < k AndAlso b < k AndAlso t(a).R = Rodzaj.Nazwa AndAlso t(b).T = "=" AndAlso Not t(a).T.StartsWith("@") Then
                    Dim _Alias As Tok = t(a)
                    t.InsertRange(k, {New Tok(Rodzaj.Odstep, " "), New Tok(Rodzaj.Nazwa, "AS"), New Tok(Rodzaj.Odstep, " "), _Alias})
                    t.RemoveRange(a, b - a + 1)
                    k -= b - a + 1 - 4
                End If
                If _Koniec_Listy Then Exit While
                _Poczatek = k + 1
            ElseIf t(k).T = "(" Then
                _Poziom += 1
            ElseIf t(k).T = ")" Then
                _Poziom -= 1
            End If
            k += 1
        End While
    End Sub

    ''' <summary>A + chain with a text operand concatenates: + becomes ||.</summary>
    Private Sub Laczenie_Tekstow(ByVal t As List(Of Tok))
        Dim _Zmiana As Boolean = True
        While _Zmiana
            _Zmiana = False
            For i As Integer = 0 To t.Count - 1
                If t(i).R <> Rodzaj.Znak OrElse t(i).T <> "+" Then Continue For
                Dim l As Integer = Poprzedni(t, i)
                Dim _Lewy As Integer = l
                If l >= 0 AndAlso t(l).T = ")" Then
                    _Lewy = Otwarcie(t, l)
                    If _Lewy > 0 AndAlso t(_Lewy - 1).R = Rodzaj.Nazwa Then _Lewy -= 1
                End If
                Dim r As Integer = Nastepny(t, i)
                Dim _Prawy As Integer = r
                If r < t.Count AndAlso t(r).R = Rodzaj.Nazwa AndAlso r + 1 < t.Count AndAlso t(r + 1).T = "(" Then _Prawy = Zamkniecie(t, r + 1)
                If r < t.Count AndAlso t(r).T = "(" Then _Prawy = Zamkniecie(t, r)
                Dim _Przed As Integer = Poprzedni(t, _Lewy)
                Dim _Za As Integer = Nastepny(t, _Prawy)
                If (l >= 0 AndAlso t(l).R = Rodzaj.Tekst) OrElse (r < t.Count AndAlso t(r).R = Rodzaj.Tekst) OrElse
                   (_Przed >= 0 AndAlso t(_Przed).T = "||") OrElse (_Za < t.Count AndAlso t(_Za).T = "||") Then
                    t(i) = New Tok(Rodzaj.Znak, "||")
                    _Zmiana = True
                End If
            Next
        End While
    End Sub

End Module
