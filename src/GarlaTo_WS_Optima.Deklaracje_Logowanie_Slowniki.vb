' Client-side SOAP stubs that send named operations to a remote web service and hand back its
' replies, almost always as one string. Each operation follows one pattern. A blocking function
' packs its arguments in declared order into an object array for the inherited Invoke and returns
' element 0 of the result. An Async pair forwards to a full overload that binds a cached
' completion delegate once, then calls InvokeAsync. A private handler then unwraps
' InvokeCompletedEventArgs and raises a typed Completed event. The delegate fields and event
' backing fields are per-instance state shared by every async call of one operation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub JK_przelicz_Zestawienie_KHAsync(ByVal _ZKN_ZKNId As String, ByVal _KEY As String, ByVal userState As Object)
        ' The completion delegate is created only on the first async call and kept in the field,
        ' so later calls on this instance reuse the same SendOrPostCallback instead of binding a
        ' new one each time.
        If (Me.JK_przelicz_Zestawienie_KHOperationCompleted Is Nothing) Then
            Me.JK_przelicz_Zestawienie_KHOperationCompleted = AddressOf Me.OnJK_przelicz_Zestawienie_KHOperationCompleted
        End If
        ' The array order, _ZKN_ZKNId then _KEY, must match the parameter order of the web method
        ' registered under this name, because the base class maps arguments by position. userState
        ' comes back unchanged in the completion args so callers can tell concurrent calls apart.
        ' A non-Nothing userState still held by a pending call is rejected, and only a non-Nothing
        ' userState can later be given to CancelAsync.
        Me.InvokeAsync("JK_przelicz_Zestawienie_KH", New Object() {_ZKN_ZKNId, _KEY}, Me.JK_przelicz_Zestawienie_KHOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. It runs
    ''' on the synchronization context captured when the call started, which is the UI thread in a
    ''' forms application.
    ''' </summary>
    Private Sub OnJK_przelicz_Zestawienie_KHOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is subscribed: the event's backing field is then Nothing,
        ' so the reply is dropped.
        If (Not (Me.JK_przelicz_Zestawienie_KHCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because SendOrPostCallback requires it. The base class
            ' passes an InvokeCompletedEventArgs, which this cast recovers.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as received. A server fault or
            ' transport error arrives in Error rather than being thrown here, so subscribers must
            ' check Error before reading the reply.
            RaiseEvent JK_przelicz_Zestawienie_KHCompleted(Me, New JK_przelicz_Zestawienie_KHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Deklaracja_Zablokuj", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Deklaracja_Zablokuj(ByVal _DkN_DkNID As String, ByVal _Zablokuj As String, ByVal _KEY As String) As String
        ' Blocks until the reply arrives. A SOAP fault from the server is thrown to the caller as
        ' a SoapException, and network failures as a WebException. The string given to Invoke must
        ' equal this method's name, because the base class finds the SoapDocumentMethod attribute
        ' above by that name to build the request.
        Dim results() As Object = Me.Invoke("JK_Deklaracja_Zablokuj", New Object() {_DkN_DkNID, _Zablokuj, _KEY})
        ' Wrapped literal style returns the single output value as element 0. If that element is
        ' Nothing, CType yields Nothing rather than throwing, so callers should allow for a
        ' missing reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_Deklaracja_ZablokujAsync(ByVal _DkN_DkNID As String, ByVal _Zablokuj As String, ByVal _KEY As String)
        ' With userState Nothing the base class does not track the call, so it cannot be cancelled
        ' on its own, and several such calls may be outstanding at once.
        Me.JK_Deklaracja_ZablokujAsync(_DkN_DkNID, _Zablokuj, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_Deklaracja_ZablokujAsync(ByVal _DkN_DkNID As String, ByVal _Zablokuj As String, ByVal _KEY As String, ByVal userState As Object)
        ' The field is shared by every async call of this operation on this instance, so it is
        ' bound once and then reused.
        If (Me.JK_Deklaracja_ZablokujOperationCompleted Is Nothing) Then
            Me.JK_Deklaracja_ZablokujOperationCompleted = AddressOf Me.OnJK_Deklaracja_ZablokujOperationCompleted
        End If
        ' The arguments are sent as _DkN_DkNID, _Zablokuj, _KEY. All three are strings, so
        ' swapping them would still compile, but the server would receive each value under the
        ' wrong element name.
        Me.InvokeAsync("JK_Deklaracja_Zablokuj", New Object() {_DkN_DkNID, _Zablokuj, _KEY}, Me.JK_Deklaracja_ZablokujOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for JK_Deklaracja_ZablokujAsync; raised only if a subscriber exists.
    ''' </summary>
    Private Sub OnJK_Deklaracja_ZablokujOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_Deklaracja_ZablokujCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the same Results array that the synchronous function reads at
            ' index 0.
            RaiseEvent JK_Deklaracja_ZablokujCompleted(Me, New JK_Deklaracja_ZablokujCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_generuj_deklaracje", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_generuj_deklaracje(ByVal _DkN_TypDeklar As String, ByVal _DkN_Wersja As String, ByVal _DkN_RokMiesiac As String, ByVal _KEY As String) As String
        ' Four strings are sent in declared order: _DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac,
        ' _KEY. The client checks none of their formats, so empty or malformed values reach the
        ' server, which alone decides whether they are valid.
        Dim results() As Object = Me.Invoke("JK_generuj_deklaracje", New Object() {_DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac, _KEY})
        ' The whole reply is one string; any structure inside it has to be parsed by the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_generuj_deklaracjeAsync(ByVal _DkN_TypDeklar As String, ByVal _DkN_Wersja As String, ByVal _DkN_RokMiesiac As String, ByVal _KEY As String)
        ' Forwards with userState Nothing, so the call cannot be singled out for CancelAsync.
        Me.JK_generuj_deklaracjeAsync(_DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_generuj_deklaracjeAsync(ByVal _DkN_TypDeklar As String, ByVal _DkN_Wersja As String, ByVal _DkN_RokMiesiac As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy one-time binding of the completion callback, as for the other operations.
        If (Me.JK_generuj_deklaracjeOperationCompleted Is Nothing) Then
            Me.JK_generuj_deklaracjeOperationCompleted = AddressOf Me.OnJK_generuj_deklaracjeOperationCompleted
        End If
        ' This array must keep the same order as the synchronous version's, since both go to the
        ' same web method by name.
        Me.InvokeAsync("JK_generuj_deklaracje", New Object() {_DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac, _KEY}, Me.JK_generuj_deklaracjeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_generuj_deklaracjeCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnJK_generuj_deklaracjeOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_generuj_deklaracjeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation reach the subscriber through the event args, never as
            ' exceptions from this handler.
            RaiseEvent JK_generuj_deklaracjeCompleted(Me, New JK_generuj_deklaracjeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_generuj_deklaracje_per_pracownik", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_generuj_deklaracje_per_pracownik(ByVal _DkN_TypDeklar As String, ByVal _DkN_Wersja As String, ByVal _DkN_RokMiesiac As String, ByVal _DkN_PraID As String, ByVal _KEY As String) As String
        ' Differs from JK_generuj_deklaracje only by _DkN_PraID, inserted before _KEY. The two
        ' argument lists are therefore not interchangeable, and the key is always last.
        Dim results() As Object = Me.Invoke("JK_generuj_deklaracje_per_pracownik", New Object() {_DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac, _DkN_PraID, _KEY})
        ' The string result is returned unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_generuj_deklaracje_per_pracownikAsync(ByVal _DkN_TypDeklar As String, ByVal _DkN_Wersja As String, ByVal _DkN_RokMiesiac As String, ByVal _DkN_PraID As String, ByVal _KEY As String)
        ' Convenience overload: supplies Nothing as userState.
        Me.JK_generuj_deklaracje_per_pracownikAsync(_DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac, _DkN_PraID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_generuj_deklaracje_per_pracownikAsync(ByVal _DkN_TypDeklar As String, ByVal _DkN_Wersja As String, ByVal _DkN_RokMiesiac As String, ByVal _DkN_PraID As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is bound once per instance and reused by later calls.
        If (Me.JK_generuj_deklaracje_per_pracownikOperationCompleted Is Nothing) Then
            Me.JK_generuj_deklaracje_per_pracownikOperationCompleted = AddressOf Me.OnJK_generuj_deklaracje_per_pracownikOperationCompleted
        End If
        ' Five strings in the same order as the synchronous call. A mismatch here would silently
        ' put values under the wrong parameters on the server side.
        Me.InvokeAsync("JK_generuj_deklaracje_per_pracownik", New Object() {_DkN_TypDeklar, _DkN_Wersja, _DkN_RokMiesiac, _DkN_PraID, _KEY}, Me.JK_generuj_deklaracje_per_pracownikOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync and skips all work when no handler is attached.
    ''' </summary>
    Private Sub OnJK_generuj_deklaracje_per_pracownikOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_generuj_deklaracje_per_pracownikCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class completion data in the operation-specific args type that
            ' subscribers receive.
            RaiseEvent JK_generuj_deklaracje_per_pracownikCompleted(Me, New JK_generuj_deklaracje_per_pracownikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_deklaracje", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_deklaracje(ByVal _DkN_DkNID As String, ByVal _KEY As String) As String
        ' Two strings, _DkN_DkNID then _KEY. Whatever the server does with them is reported only
        ' through the returned string; no exception is raised unless the server sends a fault.
        Dim results() As Object = Me.Invoke("JK_usun_deklaracje", New Object() {_DkN_DkNID, _KEY})
        ' The returned string is the caller's only signal of the outcome when no fault occurred.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_deklaracjeAsync(ByVal _DkN_DkNID As String, ByVal _KEY As String)
        ' Passes Nothing, so this call is not tracked by userState.
        Me.JK_usun_deklaracjeAsync(_DkN_DkNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_deklaracjeAsync(ByVal _DkN_DkNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Shares its delegate field with every later JK_usun_deklaracjeAsync call on the same
        ' instance.
        If (Me.JK_usun_deklaracjeOperationCompleted Is Nothing) Then
            Me.JK_usun_deklaracjeOperationCompleted = AddressOf Me.OnJK_usun_deklaracjeOperationCompleted
        End If
        ' The array order must match the synchronous JK_usun_deklaracje, because both map to one
        ' web method.
        Me.InvokeAsync("JK_usun_deklaracje", New Object() {_DkN_DkNID, _KEY}, Me.JK_usun_deklaracjeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for JK_usun_deklaracjeAsync.
    ''' </summary>
    Private Sub OnJK_usun_deklaracjeOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_deklaracjeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call is reported in Error together with any partial data the base class
            ' supplied.
            RaiseEvent JK_usun_deklaracjeCompleted(Me, New JK_usun_deklaracjeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_deklaracje_rokmiesiac", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_deklaracje_rokmiesiac(ByVal _DkN_RokMiesiac As String, ByVal _DkN_TypDeklar As String, ByVal _KEY As String) As String
        ' Here _DkN_RokMiesiac comes before _DkN_TypDeklar, the reverse of JK_generuj_deklaracje.
        ' Code that builds both calls from the same values must not reuse one argument order.
        Dim results() As Object = Me.Invoke("JK_usun_deklaracje_rokmiesiac", New Object() {_DkN_RokMiesiac, _DkN_TypDeklar, _KEY})
        ' Returns element 0 as a string, as every other operation in this class does.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_deklaracje_rokmiesiacAsync(ByVal _DkN_RokMiesiac As String, ByVal _DkN_TypDeklar As String, ByVal _KEY As String)
        ' Forwards with userState Nothing.
        Me.JK_usun_deklaracje_rokmiesiacAsync(_DkN_RokMiesiac, _DkN_TypDeklar, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_deklaracje_rokmiesiacAsync(ByVal _DkN_RokMiesiac As String, ByVal _DkN_TypDeklar As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy one-time binding of the completion delegate for this operation.
        If (Me.JK_usun_deklaracje_rokmiesiacOperationCompleted Is Nothing) Then
            Me.JK_usun_deklaracje_rokmiesiacOperationCompleted = AddressOf Me.OnJK_usun_deklaracje_rokmiesiacOperationCompleted
        End If
        ' Keeps the reversed order, _DkN_RokMiesiac then _DkN_TypDeklar, exactly as the
        ' synchronous version does.
        Me.InvokeAsync("JK_usun_deklaracje_rokmiesiac", New Object() {_DkN_RokMiesiac, _DkN_TypDeklar, _KEY}, Me.JK_usun_deklaracje_rokmiesiacOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_usun_deklaracje_rokmiesiacCompleted if anyone listens.
    ''' </summary>
    Private Sub OnJK_usun_deklaracje_rokmiesiacOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_deklaracje_rokmiesiacCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was stopped through CancelAsync with its
            ' userState.
            RaiseEvent JK_usun_deklaracje_rokmiesiacCompleted(Me, New JK_usun_deklaracje_rokmiesiacCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_baz", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_baz(ByVal _Co_Oddac As String, ByVal _KEY As String) As String
        ' _Co_Oddac is forwarded as a plain string; the client does not validate it, and the reply
        ' must be parsed by the caller.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_baz", New Object() {_Co_Oddac, _KEY})
        ' The cast to String matches the single string output of this web method.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_bazAsync(ByVal _Co_Oddac As String, ByVal _KEY As String)
        ' Supplies Nothing for userState.
        Me.JK_pobierz_liste_bazAsync(_Co_Oddac, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_bazAsync(ByVal _Co_Oddac As String, ByVal _KEY As String, ByVal userState As Object)
        ' Binds the completion callback on first use only.
        If (Me.JK_pobierz_liste_bazOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_bazOperationCompleted = AddressOf Me.OnJK_pobierz_liste_bazOperationCompleted
        End If
        ' Arguments go in the same order as in the synchronous call.
        Me.InvokeAsync("JK_pobierz_liste_baz", New Object() {_Co_Oddac, _KEY}, Me.JK_pobierz_liste_bazOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for JK_pobierz_liste_bazAsync.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_bazOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_bazCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the reply from the typed args after checking Error.
            RaiseEvent JK_pobierz_liste_bazCompleted(Me, New JK_pobierz_liste_bazCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Login", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Login(ByVal _Baza As String, ByVal _User As String, ByVal _Pass As String) As String
        ' Takes no _KEY. The three strings _Baza, _User and _Pass are sent in that order as
        ' ordinary elements of the SOAP body.
        Dim results() As Object = Me.Invoke("JK_Login", New Object() {_Baza, _User, _Pass})
        ' The reply string is returned unchanged; nothing in this class stores it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_LoginAsync(ByVal _Baza As String, ByVal _User As String, ByVal _Pass As String)
        ' Forwards with userState Nothing.
        Me.JK_LoginAsync(_Baza, _User, _Pass, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_LoginAsync(ByVal _Baza As String, ByVal _User As String, ByVal _Pass As String, ByVal userState As Object)
        ' The delegate field is separate from the one used by JK_JSON_LoginAsync, even though both
        ' take the same arguments.
        If (Me.JK_LoginOperationCompleted Is Nothing) Then
            Me.JK_LoginOperationCompleted = AddressOf Me.OnJK_LoginOperationCompleted
        End If
        ' Same argument order as the synchronous JK_Login.
        Me.InvokeAsync("JK_Login", New Object() {_Baza, _User, _Pass}, Me.JK_LoginOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_LoginCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnJK_LoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_LoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Carries the reply in the typed args, unlike the JSON variant's completion.
            RaiseEvent JK_LoginCompleted(Me, New JK_LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_Login", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub JK_JSON_Login(ByVal _Baza As String, ByVal _User As String, ByVal _Pass As String)
        ' Declared as a Sub, so the array returned by Invoke is ignored and no reply value reaches
        ' the caller; only a thrown fault tells the caller that something failed.
        Me.Invoke("JK_JSON_Login", New Object() {_Baza, _User, _Pass})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_LoginAsync(ByVal _Baza As String, ByVal _User As String, ByVal _Pass As String)
        ' Forwards with userState Nothing.
        Me.JK_JSON_LoginAsync(_Baza, _User, _Pass, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_LoginAsync(ByVal _Baza As String, ByVal _User As String, ByVal _Pass As String, ByVal userState As Object)
        ' Bound once per instance like the other completion delegates.
        If (Me.JK_JSON_LoginOperationCompleted Is Nothing) Then
            Me.JK_JSON_LoginOperationCompleted = AddressOf Me.OnJK_JSON_LoginOperationCompleted
        End If
        ' Sends the same three strings as JK_Login, but to a different web method name.
        Me.InvokeAsync("JK_JSON_Login", New Object() {_Baza, _User, _Pass}, Me.JK_JSON_LoginOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for a call that has no return value.
    ''' </summary>
    Private Sub OnJK_JSON_LoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_JSON_LoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no reply value, the event carries a plain AsyncCompletedEventArgs built without
            ' Results, so subscribers learn only success, error or cancellation.
            RaiseEvent JK_JSON_LoginCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Logout", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Logout(ByVal _API_KEY As String) As String
        ' Its only argument is _API_KEY, sent as the sole element of the request.
        Dim results() As Object = Me.Invoke("JK_Logout", New Object() {_API_KEY})
        ' The reply string is returned as is.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_LogoutAsync(ByVal _API_KEY As String)
        ' Supplies Nothing for userState.
        Me.JK_LogoutAsync(_API_KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_LogoutAsync(ByVal _API_KEY As String, ByVal userState As Object)
        ' Lazy binding of the JK_Logout completion delegate.
        If (Me.JK_LogoutOperationCompleted Is Nothing) Then
            Me.JK_LogoutOperationCompleted = AddressOf Me.OnJK_LogoutOperationCompleted
        End If
        ' A one-element argument array, matching the single parameter of the synchronous call.
        Me.InvokeAsync("JK_Logout", New Object() {_API_KEY}, Me.JK_LogoutOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_LogoutCompleted only if subscribed.
    ''' </summary>
    Private Sub OnJK_LogoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_LogoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results and status unchanged.
            RaiseEvent JK_LogoutCompleted(Me, New JK_LogoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_czas_serwera", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_czas_serwera() As String
        ' New Object(-1) {} is a zero-length array (upper bound -1), so the request carries no
        ' parameters and no key.
        Dim results() As Object = Me.Invoke("JK_czas_serwera", New Object(-1) {})
        ' The only output value is read from index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_czas_serweraAsync()
        ' The parameterless overload passes Nothing as userState.
        Me.JK_czas_serweraAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_czas_serweraAsync(ByVal userState As Object)
        ' The delegate is bound on first use and reused afterwards.
        If (Me.JK_czas_serweraOperationCompleted Is Nothing) Then
            Me.JK_czas_serweraOperationCompleted = AddressOf Me.OnJK_czas_serweraOperationCompleted
        End If
        ' Also sends an empty argument array, matching the synchronous call.
        Me.InvokeAsync("JK_czas_serwera", New Object(-1) {}, Me.JK_czas_serweraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for JK_czas_serweraAsync.
    ''' </summary>
    Private Sub OnJK_czas_serweraOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_czas_serweraCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply string travels inside the typed args.
            RaiseEvent JK_czas_serweraCompleted(Me, New JK_czas_serweraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Licencja", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Licencja() As String
        ' No arguments: the empty array yields a request with an empty wrapper element.
        Dim results() As Object = Me.Invoke("JK_Licencja", New Object(-1) {})
        ' Returns the single string output.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_LicencjaAsync()
        ' Forwards with userState Nothing.
        Me.JK_LicencjaAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_LicencjaAsync(ByVal userState As Object)
        ' Binds the completion callback once per instance.
        If (Me.JK_LicencjaOperationCompleted Is Nothing) Then
            Me.JK_LicencjaOperationCompleted = AddressOf Me.OnJK_LicencjaOperationCompleted
        End If
        ' The empty array keeps the asynchronous request identical to the synchronous one.
        Me.InvokeAsync("JK_Licencja", New Object(-1) {}, Me.JK_LicencjaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_LicencjaCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnJK_LicencjaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_LicencjaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through for subscribers to check first.
            RaiseEvent JK_LicencjaCompleted(Me, New JK_LicencjaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_kategorii_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_kategorii_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' All six pagination arguments are strings, including _Od and _Ile, so the caller must
        ' convert numbers. No range check is done here: an _Ile of zero or a negative _Od is
        ' forwarded as is, and _Warunek and _Sortowanie reach the server unchanged.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_kategorii_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The page comes back as one string for the caller to parse.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_kategorii_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with userState Nothing.
        Me.JK_pobierz_liste_kategorii_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_kategorii_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is bound once and shared by every later call of this operation.
        If (Me.JK_pobierz_liste_kategorii_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_kategorii_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_kategorii_paginationOperationCompleted
        End If
        ' The six arguments keep the synchronous order: _Kolumny, _Warunek, _Sortowanie, _Od,
        ' _Ile, _KEY.
        Me.InvokeAsync("JK_pobierz_liste_kategorii_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_kategorii_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the category pagination call.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_kategorii_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_kategorii_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the page string and status to subscribers.
            RaiseEvent JK_pobierz_liste_kategorii_paginationCompleted(Me, New JK_pobierz_liste_kategorii_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_stawek_VAT_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_stawek_VAT_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Same six-argument shape as the category list; only the operation name string differs,
        ' and that name selects another web method.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_stawek_VAT_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns element 0 of the reply array.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_stawek_VAT_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Supplies Nothing for userState.
        Me.JK_pobierz_liste_stawek_VAT_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_stawek_VAT_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Binds the completion delegate lazily.
        If (Me.JK_pobierz_liste_stawek_VAT_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_stawek_VAT_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_stawek_VAT_paginationOperationCompleted
        End If
        ' The argument order must stay identical to the synchronous call.
        Me.InvokeAsync("JK_pobierz_liste_stawek_VAT_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_stawek_VAT_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_pobierz_liste_stawek_VAT_paginationCompleted only when subscribed.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_stawek_VAT_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_stawek_VAT_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results and status are passed through unchanged.
            RaiseEvent JK_pobierz_liste_stawek_VAT_paginationCompleted(Me, New JK_pobierz_liste_stawek_VAT_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_urzedow_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_urzedow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' A third list operation with the same six string arguments. Its name string must match
        ' this method's name for the attribute lookup to succeed.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_urzedow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The reply is returned as a single string.
        Return CType(results(0),String)
    End Function
    
End Class
