' STAND-IN for the maker's GarlaTo_WS_Optima SOAP web service, which cannot be had here.
' A plain HttpListener on this machine that answers every document/literal wrapped operation:
' operations in http://garlato.pl/wsdl/; the <op>Result is built from the parameter names and values it received
' ("op(_Nazwa=wartosc;...)"), the void JSON operations get an envelope with no result, and a
' body it cannot read gets a soap:Fault (HTTP 500).
' Start: mono GarlaTo_WS_Optima_Stub.exe [prefix, default http://localhost:8731/]
Module GarlaTo_WS_Optima_Stub

    Const SOAP_NS As String = "http://schemas.xmlsoap.org/soap/envelope/"
    ' the service's namespace: operations in any other are unknown to it
    Const SERWIS_NS As String = "http://garlato.pl/wsdl/"

    ' Operations declared as Sub in the client: they return no value.
    ReadOnly _Operacje_Bez_Wyniku As New HashSet(Of String) From {
        "JK_JSON_Login", "JK_JSON_dodaj_kontrahenta",
        "JK_JSON_pobierz_liste_kategorii_pagination", "JK_JSON_pobierz_liste_kontrahentow"}

    Sub Main(ByVal args As String())
        Dim _Prefix As String = If(args.Length > 0, args(0), "http://localhost:8731/")
        Dim _Listener As New HttpListener
        _Listener.Prefixes.Add(_Prefix)
        _Listener.Start()
        Console.WriteLine("GarlaTo_WS_Optima stand-in: " & _Prefix)
        Do
            Dim _Ctx As HttpListenerContext = _Listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Obsluz(_Ctx))
        Loop
    End Sub

    Private Sub Obsluz(ByVal _Ctx As HttpListenerContext)
        Dim _Status As Integer = 200
        Dim _Odpowiedz As String
        Try
            Dim _Tresc As String
            Using _Czytnik As New IO.StreamReader(_Ctx.Request.InputStream, Text.Encoding.UTF8)
                _Tresc = _Czytnik.ReadToEnd()
            End Using
            _Odpowiedz = Odpowiedz(_Tresc)
        Catch ex As Exception
            _Status = 500
            _Odpowiedz = Koperta("<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" &
                                 Security.SecurityElement.Escape(New String(ex.Message.Where(AddressOf XmlConvert.IsXmlChar).ToArray())) & "</faultstring><detail /></soap:Fault>")
        End Try
        Dim _Bajty As Byte() = Text.Encoding.UTF8.GetBytes(_Odpowiedz)
        Try
            _Ctx.Response.StatusCode = _Status
            _Ctx.Response.ContentType = "text/xml; charset=utf-8"
            _Ctx.Response.ContentLength64 = _Bajty.Length
            _Ctx.Response.OutputStream.Write(_Bajty, 0, _Bajty.Length)
            _Ctx.Response.Close()
        Catch ex As Exception
            ' the client left (a cancelled call): nothing to answer
        End Try
    End Sub

    ''' <summary>Reads the request envelope and builds the reply of its operation.</summary>
    Public Function Odpowiedz(ByVal _Tresc As String) As String
        Dim _Dok As New XmlDocument
        _Dok.Load(XmlReader.Create(New IO.StringReader(_Tresc)))
        Dim _Body As XmlElement = _Dok.DocumentElement.Item("Body", SOAP_NS)
        If _Body Is Nothing OrElse _Body.FirstChild Is Nothing OrElse Not TypeOf _Body.FirstChild Is XmlElement Then
            Throw New ArgumentException("Brak operacji w soap:Body")
        End If
        Dim _Operacja As XmlElement = _Body.FirstChild
        If _Operacja.NamespaceURI <> SERWIS_NS Then Throw New ArgumentException("Nieznana operacja: {" & _Operacja.NamespaceURI & "}" & _Operacja.LocalName)
        Dim _Ns As String = SERWIS_NS
        Dim _Nazwa As String = _Operacja.LocalName
        If _Operacje_Bez_Wyniku.Contains(_Nazwa) Then
            Return Koperta("<" & _Nazwa & "Response xmlns=""" & _Ns & """ />")
        End If
        Dim _Parametry As New List(Of String)
        For Each _Parametr As XmlNode In _Operacja.ChildNodes
            If TypeOf _Parametr Is XmlElement Then _Parametry.Add(_Parametr.LocalName & "=" & _Parametr.InnerText)
        Next
        Dim _Wynik As String = _Nazwa & "(" & String.Join(";", _Parametry) & ")"
        Return Koperta("<" & _Nazwa & "Response xmlns=""" & _Ns & """><" & _Nazwa & "Result>" &
                       Security.SecurityElement.Escape(_Wynik) & "</" & _Nazwa & "Result></" & _Nazwa & "Response>")
    End Function

    Private Function Koperta(ByVal _Body As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SOAP_NS & """><soap:Body>" &
               _Body & "</soap:Body></soap:Envelope>"
    End Function

End Module
