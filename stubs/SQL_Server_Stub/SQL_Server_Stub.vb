' STAND-IN for Microsoft SQL Server, which cannot run here.
' A small TDS server on 127.0.0.1 for the SqlClient of Mono: PRELOGIN without TLS, LOGIN7,
' SQL batches and parameterized RPC (sp_executesql). Each database is a SQLite file
' (<folder>\<database>.sqlite, Mono.Data.Sqlite); the T-SQL this project sends is translated
' by TSQL_Tlumacz. A new database gets the empty Optima tables of Schemat_Optima.
' Start: mono SQL_Server_Stub.exe [port, default 1433] [data folder, default ./dane_sql]
Module SQL_Server_Stub

    Const ROZMIAR_PAKIETU As Integer = 4096
    Private _Folder As String

    Sub Main(ByVal args As String())
        Dim _Port As Integer = If(args.Length > 0, CInt(args(0)), 1433)
        _Folder = Path.GetFullPath(If(args.Length > 1, args(1), "dane_sql"))
        Directory.CreateDirectory(_Folder)
        Funkcje_SQL.Zarejestruj()
        Dim _Listener As New TcpListener(IPAddress.Loopback, _Port)
        _Listener.Start()
        Console.WriteLine("SQL Server stand-in: 127.0.0.1," & _Port & " -> " & _Folder)
        Do
            Dim _Klient As TcpClient = _Listener.AcceptTcpClient()
            _Klient.NoDelay = True
            Dim _Watek As New Threading.Thread(Sub() Obsluz(_Klient))
            _Watek.IsBackground = True
            _Watek.Start()
        Loop
    End Sub

    Private Sub Obsluz(ByVal _Klient As TcpClient)
        Dim _Baza As SqliteConnection = Nothing
        Try
            Dim _S As NetworkStream = _Klient.GetStream()
            Do
                Dim _Typ As Byte
                Dim _Dane As Byte() = Czytaj_Wiadomosc(_S, _Typ)
                If _Dane Is Nothing Then Exit Do
                Dim _Odp As New MemoryStream
                Select Case _Typ
                    Case &H12 ' PRELOGIN: VERSION, ENCRYPTION = not supported
                        _Odp.Write({0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2}, 0, 18)
                    Case &H10 ' LOGIN7
                        ' Only the database name is taken from LOGIN7, and the user name and
                        ' password are never checked, whereas SQL Server refuses a login with
                        ' wrong credentials.
                        Dim _Nazwa As String = Encoding.Unicode.GetString(_Dane, BitConverter.ToUInt16(_Dane, 68), BitConverter.ToUInt16(_Dane, 70) * 2)
                        If _Nazwa = "" Then _Nazwa = "master"
                        _Baza = Otworz_Baze(_Nazwa)
                        Zaloguj(_Odp, _Nazwa)
                    Case 1 ' SQL_BATCH
                        Dim _Naglowki As Integer = BitConverter.ToInt32(_Dane, 0)
                        Wykonaj(_Odp, _Baza, Encoding.Unicode.GetString(_Dane, _Naglowki, _Dane.Length - _Naglowki), Nothing, False)
                    Case 3 ' RPC
                        Dim _Parametry As New List(Of SqliteParameter)
                        Dim _Sql As String = Czytaj_RPC(_Dane, _Parametry)
                        Wykonaj(_Odp, _Baza, _Sql, _Parametry, True)
                    Case 6 ' ATTENTION
                        Done(_Odp, &HFD, &H20, 0, 0)
                    Case Else ' transaction requests and the rest: acknowledged
                        ' No SQLite transaction is begun, so each statement commits at once and a
                        ' rollback undoes nothing, unlike SQL Server.
                        Done(_Odp, &HFD, 0, 0, 0)
                End Select
                Wyslij(_S, _Odp.ToArray())
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine("SQL stand-in: " & ex.ToString)
        Finally
            If _Baza IsNot Nothing Then _Baza.Dispose()
            _Klient.Close()
        End Try
    End Sub

    Private Function Czytaj_Dokladnie(ByVal _S As Stream, ByVal _Ile As Integer) As Byte()
        Dim _Bufor(_Ile - 1) As Byte
        Dim _Jest As Integer = 0
        While _Jest < _Ile
            Dim n As Integer = _S.Read(_Bufor, _Jest, _Ile - _Jest)
            If n <= 0 Then Return Nothing
            _Jest += n
        End While
        Return _Bufor
    End Function

    ''' <summary>Reads packets until the one with the end-of-message bit; Nothing when the client left.</summary>
    Private Function Czytaj_Wiadomosc(ByVal _S As Stream, ByRef _Typ As Byte) As Byte()
        Dim _Wynik As New MemoryStream
        Do
            Dim _Naglowek As Byte() = Czytaj_Dokladnie(_S, 8)
            If _Naglowek Is Nothing Then Return Nothing
            _Typ = _Naglowek(0)
            Dim _Dlugosc As Integer = _Naglowek(2) * 256 + _Naglowek(3) - 8
            If _Dlugosc > 0 Then
                Dim _Tresc As Byte() = Czytaj_Dokladnie(_S, _Dlugosc)
                If _Tresc Is Nothing Then Return Nothing
                _Wynik.Write(_Tresc, 0, _Dlugosc)
            End If
            If (_Naglowek(1) And 1) = 1 Then Return _Wynik.ToArray()
        Loop
    End Function

    Private Sub Wyslij(ByVal _S As Stream, ByVal _Dane As Byte())
        Dim _Poz As Integer = 0
        Dim _Nr As Byte = 1
        Do
            Dim _Ile As Integer = Math.Min(ROZMIAR_PAKIETU - 8, _Dane.Length - _Poz)
            Dim _Ostatni As Boolean = _Poz + _Ile >= _Dane.Length
            Dim _Pakiet(_Ile + 7) As Byte
            _Pakiet(0) = 4
            _Pakiet(1) = If(_Ostatni, 1, 0)
            _Pakiet(2) = CByte((_Ile + 8) >> 8)
            _Pakiet(3) = CByte((_Ile + 8) And &HFF)
            _Pakiet(6) = _Nr
            Array.Copy(_Dane, _Poz, _Pakiet, 8, _Ile)
            _S.Write(_Pakiet, 0, _Pakiet.Length)
            _Poz += _Ile
            _Nr = CByte((_Nr + 1) Mod 256)
            If _Ostatni Then Exit Do
        Loop
    End Sub

    Private Function Otworz_Baze(ByVal _Nazwa As String) As SqliteConnection
        Dim _Plik As String = Path.Combine(_Folder, _Nazwa & ".sqlite")
        ' A database that does not exist is created here with the empty Optima tables, whereas SQL
        ' Server fails the login for an unknown database.
        Dim _Nowa As Boolean = Not File.Exists(_Plik)
        Dim _Polaczenie As New SqliteConnection("Data Source=" & _Plik)
        _Polaczenie.Open()
        Using _Cmd As SqliteCommand = _Polaczenie.CreateCommand()
            _Cmd.CommandText = "PRAGMA busy_timeout = 10000"
            _Cmd.ExecuteNonQuery()
            If _Nowa Then
                _Cmd.CommandText = Schemat_Optima.SQL
                _Cmd.ExecuteNonQuery()
            End If
        End Using
        Return _Polaczenie
    End Function

    ' ---------------------------------------------------------------- tokens written to the client

    Private Sub B_VarChar(ByVal _O As Stream, ByVal _Tekst As String)
        _O.WriteByte(CByte(_Tekst.Length))
        Dim b As Byte() = Encoding.Unicode.GetBytes(_Tekst)
        _O.Write(b, 0, b.Length)
    End Sub

    Private Sub Zapisz(ByVal _O As Stream, ByVal b As Byte())
        _O.Write(b, 0, b.Length)
    End Sub

    Private Sub EnvChange(ByVal _O As Stream, ByVal _Typ As Byte, ByVal _Nowa As String, ByVal _Stara As String)
        Dim t As New MemoryStream
        t.WriteByte(_Typ)
        B_VarChar(t, _Nowa)
        B_VarChar(t, _Stara)
        _O.WriteByte(&HE3)
        Zapisz(_O, BitConverter.GetBytes(CUShort(t.Length)))
        Zapisz(_O, t.ToArray())
    End Sub

    Private Sub Zaloguj(ByVal _O As Stream, ByVal _Baza As String)
        EnvChange(_O, 1, _Baza, "master")
        Zapisz(_O, {&HE3, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0}) ' collation
        EnvChange(_O, 4, ROZMIAR_PAKIETU.ToString, ROZMIAR_PAKIETU.ToString)
        Dim t As New MemoryStream
        Zapisz(t, {1, &H74, 0, 0, 4})
        B_VarChar(t, "Microsoft SQL Server")
        Zapisz(t, {15, 0, 7, &HD0})
        _O.WriteByte(&HAD)
        Zapisz(_O, BitConverter.GetBytes(CUShort(t.Length)))
        Zapisz(_O, t.ToArray())
        Done(_O, &HFD, 0, 0, 0)
    End Sub

    Private Sub Done(ByVal _O As Stream, ByVal _Token As Byte, ByVal _Status As UShort, ByVal _Polecenie As UShort, ByVal _Wiersze As Long)
        _O.WriteByte(_Token)
        Zapisz(_O, BitConverter.GetBytes(_Status))
        Zapisz(_O, BitConverter.GetBytes(_Polecenie))
        Zapisz(_O, BitConverter.GetBytes(_Wiersze))
    End Sub

    Private Sub Blad(ByVal _O As Stream, ByVal _Tekst As String)
        Dim t As New MemoryStream
        ' Every error carries number 50000, state 1 and severity 16, whereas SQL Server sends the
        ' number and class of the actual error.
        Zapisz(t, BitConverter.GetBytes(50000))
        Zapisz(t, {1, 16})
        Zapisz(t, BitConverter.GetBytes(CUShort(_Tekst.Length)))
        Zapisz(t, Encoding.Unicode.GetBytes(_Tekst))
        B_VarChar(t, "SQL_Server_Stub")
        B_VarChar(t, "")
        Zapisz(t, BitConverter.GetBytes(1))
        _O.WriteByte(&HAA)
        Zapisz(_O, BitConverter.GetBytes(CUShort(t.Length)))
        Zapisz(_O, t.ToArray())
    End Sub

    ''' <summary>Runs each statement of the batch and writes its rows or its row count.</summary>
    Private Sub Wykonaj(ByVal _O As Stream, ByVal _Baza As SqliteConnection, ByVal _Sql As String, ByVal _Parametry As List(Of SqliteParameter), ByVal _Rpc As Boolean)
        Dim _Zakonczenie As Byte = If(_Rpc, &HFF, &HFD)
        Dim _Polecenia As List(Of String)
        Try
            _Polecenia = TSQL_Tlumacz.Przetlumacz(_Sql)
        Catch ex As Exception
            _Polecenia = Nothing
            Blad(_O, ex.Message)
            Done(_O, _Zakonczenie, 2, 0, 0)
        End Try
        If _Polecenia IsNot Nothing Then
            For i As Integer = 0 To _Polecenia.Count - 1
                Dim _Dalej As UShort = If(i < _Polecenia.Count - 1 OrElse _Rpc, 1, 0)
                Try
                    Using _Cmd As SqliteCommand = _Baza.CreateCommand()
                        _Cmd.CommandText = _Polecenia(i)
                        If _Parametry IsNot Nothing Then
                            For Each p As SqliteParameter In _Parametry
                                If _Polecenia(i).IndexOf(p.ParameterName, StringComparison.OrdinalIgnoreCase) >= 0 Then _Cmd.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
                            Next
                        End If
                        Using _R As SqliteDataReader = _Cmd.ExecuteReader()
                            If _R.FieldCount > 0 Then
                                Dim _Ile As Long = Wiersze(_O, _R)
                                Done(_O, _Zakonczenie, _Dalej Or &H10US, &HC1, _Ile)
                            Else
                                Done(_O, _Zakonczenie, _Dalej Or &H10US, &HC3, Math.Max(_R.RecordsAffected, 0))
                            End If
                        End Using
                    End Using
                Catch ex As Exception
                    Blad(_O, ex.Message)
                    Done(_O, _Zakonczenie, If(_Rpc, 3US, 2US), 0, 0)
                    ' The rest of the batch is skipped after the first failing statement, while
                    ' SQL Server goes on after many statement-level errors.
                    Exit For
                End Try
            Next
        End If
        If _Rpc Then
            Zapisz(_O, {&H79, 0, 0, 0, 0})
            Done(_O, &HFE, 0, 0, 0)
        End If
    End Sub

    Private Function Wartosc(ByVal _R As SqliteDataReader, ByVal i As Integer) As Object
        Dim v As Object
        Try
            v = _R.GetValue(i)
        Catch ex As Exception
            v = _R.GetString(i)
        End Try
        ' Values reach the client in other types than SQL Server would send: bit as an integer,
        ' datetime as text in yyyy-MM-dd HH:mm:ss and binary as a hex string.
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Int16 OrElse TypeOf v Is Int32 OrElse TypeOf v Is Int64 OrElse TypeOf v Is Byte Then Return CLng(v)
        If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
        If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
        Return v
    End Function

    ''' <summary>COLMETADATA and the ROW tokens; each column's type is the widest its values need.</summary>
    Private Function Wiersze(ByVal _O As Stream, ByVal _R As SqliteDataReader) As Long
        Dim n As Integer = _R.FieldCount
        Dim _Dane As New List(Of Object())
        While _R.Read()
            Dim w(n - 1) As Object
            For i As Integer = 0 To n - 1
                w(i) = Wartosc(_R, i)
            Next
            _Dane.Add(w)
        End While
        ' 0 int, 1 bigint, 2 float, 3 nvarchar(4000), 4 nvarchar(max)
        Dim _Typy(n - 1) As Integer
        For i As Integer = 0 To n - 1
            Dim t As Integer = -1
            For Each w As Object() In _Dane
                Dim v As Object = w(i)
                If TypeOf v Is Long Then
                    t = Math.Max(t, If(CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue, 0, 1))
                ElseIf TypeOf v Is Double Then
                    t = Math.Max(t, 2)
                ElseIf TypeOf v Is String Then
                    t = Math.Max(t, If(CStr(v).Length > 4000, 4, 3))
                End If
            Next
            ' Column types are inferred from the returned values, not from declarations. An empty
            ' result or an all-null column is therefore typed nvarchar(4000), and the same integer
            ' column can be int in one result and bigint in another.
            _Typy(i) = If(t < 0, 3, t)
        Next
        _O.WriteByte(&H81)
        Zapisz(_O, BitConverter.GetBytes(CUShort(n)))
        For i As Integer = 0 To n - 1
            Zapisz(_O, {0, 0, 0, 0, 1, 0})
            Select Case _Typy(i)
                Case 0 : Zapisz(_O, {&H26, 4})
                Case 1 : Zapisz(_O, {&H26, 8})
                Case 2 : Zapisz(_O, {&H6D, 8})
                Case 3 : Zapisz(_O, {&HE7, &H40, &H1F, 9, 4, &HD0, 0, &H34})
                Case 4 : Zapisz(_O, {&HE7, &HFF, &HFF, 9, 4, &HD0, 0, &H34})
            End Select
            B_VarChar(_O, _R.GetName(i))
        Next
        For Each w As Object() In _Dane
            _O.WriteByte(&HD1)
            For i As Integer = 0 To n - 1
                Dim v As Object = w(i)
                Dim _Pusta As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
                Select Case _Typy(i)
                    Case 0, 1, 2
                        If _Pusta Then
                            _O.WriteByte(0)
                        ElseIf _Typy(i) = 2 Then
                            _O.WriteByte(8) : Zapisz(_O, BitConverter.GetBytes(CDbl(v)))
                        ElseIf _Typy(i) = 1 Then
                            _O.WriteByte(8) : Zapisz(_O, BitConverter.GetBytes(CLng(v)))
                        Else
                            _O.WriteByte(4) : Zapisz(_O, BitConverter.GetBytes(CInt(v)))
                        End If
                    Case 3
                        If _Pusta Then
                            Zapisz(_O, {&HFF, &HFF})
                        Else
                            Dim b As Byte() = Encoding.Unicode.GetBytes(CStr(v))
                            Zapisz(_O, BitConverter.GetBytes(CUShort(b.Length)))
                            Zapisz(_O, b)
                        End If
                    Case 4
                        If _Pusta Then
                            Zapisz(_O, BitConverter.GetBytes(ULong.MaxValue))
                        Else
                            Dim b As Byte() = Encoding.Unicode.GetBytes(CStr(v))
                            Zapisz(_O, BitConverter.GetBytes(CLng(b.Length)))
                            Zapisz(_O, BitConverter.GetBytes(b.Length))
                            Zapisz(_O, b)
                            Zapisz(_O, BitConverter.GetBytes(0))
                        End If
                End Select
            Next
        Next
        Return _Dane.Count
    End Function

    ' ---------------------------------------------------------------- RPC (sp_executesql)

    ''' <summary>Returns the statement of sp_executesql and fills its named parameters.</summary>
    Private Function Czytaj_RPC(ByVal d As Byte(), ByVal _Parametry As List(Of SqliteParameter)) As String
        Dim p As Integer = BitConverter.ToInt32(d, 0)
        If BitConverter.ToUInt16(d, p) = &HFFFF Then
            p += 4
        Else
            p += 2 + BitConverter.ToUInt16(d, p) * 2
        End If
        p += 2 ' option flags
        Dim _Sql As String = Nothing
        Dim _Nr As Integer = 0
        While p < d.Length
            Dim _Nazwa As String = Encoding.Unicode.GetString(d, p + 1, d(p) * 2)
            p += 1 + d(p) * 2 + 1
            Dim v As Object = Czytaj_Wartosc(d, p)
            If _Nr = 0 Then
                _Sql = CStr(v)
            ElseIf _Nr > 1 Then
                _Parametry.Add(New SqliteParameter(_Nazwa, v))
            End If
            _Nr += 1
        End While
        Return _Sql
    End Function

    Private Function Czytaj_Wartosc(ByVal d As Byte(), ByRef p As Integer) As Object
        Dim _Typ As Byte = d(p)
        p += 1
        Select Case _Typ
            Case &HE7, &HA7, &HEF, &HAF ' NVARCHAR, VARCHAR, NCHAR, CHAR
                Dim _Max As Integer = BitConverter.ToUInt16(d, p)
                p += 2 + 5
                Dim _Kodowanie As Encoding = If(_Typ = &HE7 OrElse _Typ = &HEF, Encoding.Unicode, Encoding.GetEncoding(1252))
                If _Max = &HFFFF Then ' PLP
                    Dim _Calosc As ULong = BitConverter.ToUInt64(d, p)
                    p += 8
                    If _Calosc = ULong.MaxValue Then Return DBNull.Value
                    Dim _Bajty As New MemoryStream
                    Do
                        Dim _Kawalek As Integer = BitConverter.ToInt32(d, p)
                        p += 4
                        If _Kawalek = 0 Then Exit Do
                        _Bajty.Write(d, p, _Kawalek)
                        p += _Kawalek
                    Loop
                    Return _Kodowanie.GetString(_Bajty.ToArray())
                End If
                Dim _Dl As Integer = BitConverter.ToUInt16(d, p)
                p += 2
                If _Dl = &HFFFF Then Return DBNull.Value
                p += _Dl
                Return _Kodowanie.GetString(d, p - _Dl, _Dl)
            Case &H26, &H68, &H6D, &H6E ' INTN, BITN, FLTN, MONEYN
                p += 1
                Dim _Dl As Integer = d(p)
                p += 1 + _Dl
                Select Case _Dl
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(d(p - 1))
                    Case 2 : Return CLng(BitConverter.ToInt16(d, p - 2))
                    Case 4 : Return If(_Typ = &H6D, CDbl(BitConverter.ToSingle(d, p - 4)), CLng(BitConverter.ToInt32(d, p - 4)))
                    ' MONEYN values are taken as plain integers, without the scale of 10000 that
                    ' SQL Server applies to money and, for 8 bytes, without its high-half-first
                    ' order.
                    Case Else : Return If(_Typ = &H6D, BitConverter.ToDouble(d, p - 8), CObj(BitConverter.ToInt64(d, p - 8)))
                End Select
            Case Else
                ' Only string, integer, bit, float and money parameters are read. SQL Server also
                ' accepts datetime, decimal, binary and other types, which throw here.
                Throw New NotSupportedException("Typ parametru 0x" & _Typ.ToString("X2") & " nie jest obsługiwany")
        End Select
    End Function

End Module
