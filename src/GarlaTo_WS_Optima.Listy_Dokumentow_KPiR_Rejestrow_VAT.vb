' Exposes the operations of one remote SOAP service as methods on a client proxy, each in a
' blocking form and an event-based asynchronous form. The blocking form packs its string arguments
' into an object array in signature order, passes it with the operation name to the inherited
' Invoke, and casts the first reply element to String. The asynchronous form passes the same array
' to InvokeAsync along with a per-operation completion delegate that is created on first use and
' kept in a field. When the call ends, that delegate runs a private handler, which raises the
' matching Completed event only if a handler is attached. The short async overloads forward to the
' long ones with Nothing as user state.
Option Strict Off
Option Explicit On



Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_dokumentow", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_dokumentow(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Invoke looks up this method by the exact name string and reads its SoapDocumentMethod
        ' attribute to build a wrapped, literal request, so renaming the method without changing
        ' the string breaks the lookup. Each array element is serialized as the parameter in the
        ' same position, so the order must follow the signature.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_dokumentow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' The operation returns a single string, so only element 0 is read. If that element is
        ' Nothing, the cast passes Nothing through to the caller instead of an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_dokumentowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Forwards with Nothing as user state. The base class needs a distinct state object for
        ' each call still pending, so a second overlapping call made this way fails; use the
        ' longer overload to run calls side by side.
        Me.JK_pobierz_liste_dokumentowAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_dokumentowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' The completion delegate is built once and cached in the field, so later calls reuse it.
        ' The check takes no lock, but two threads racing here would only assign equivalent
        ' delegates.
        If (Me.JK_pobierz_liste_dokumentowOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_dokumentowOperationCompleted = AddressOf Me.OnJK_pobierz_liste_dokumentowOperationCompleted
        End If
        ' Returns at once without waiting. The reply, or any fault or cancellation, reaches the
        ' cached delegate later, together with the userState given here.
        Me.InvokeAsync("JK_pobierz_liste_dokumentow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_dokumentowOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_dokumentowOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field directly. With no subscriber, the outcome is dropped
        ' silently, including any error.
        If (Not (Me.JK_pobierz_liste_dokumentowCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast matches
            ' what the base class supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the operation-specific args
            ' type. A failed call is reported through Error here rather than thrown.
            RaiseEvent JK_pobierz_liste_dokumentowCompleted(Me, New JK_pobierz_liste_dokumentowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_elementy_dokumentu", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_elementy_dokumentu(ByVal _Kolumny As String, ByVal _TRN_TRNID As String, ByVal _KEY As String) As String
        ' _TRN_TRNID is sent as a string like every other argument. The proxy neither parses nor
        ' validates it, so a malformed value travels unchanged to the service.
        Dim results() As Object = Me.Invoke("JK_pobierz_elementy_dokumentu", New Object() {_Kolumny, _TRN_TRNID, _KEY})
        ' As with the list call, only the single returned string in element 0 is passed back.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_dokumentuAsync(ByVal _Kolumny As String, ByVal _TRN_TRNID As String, ByVal _KEY As String)
        ' Same forwarding as the other short overloads, so the same limit of one pending call
        ' without a distinct state object applies.
        Me.JK_pobierz_elementy_dokumentuAsync(_Kolumny, _TRN_TRNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_dokumentuAsync(ByVal _Kolumny As String, ByVal _TRN_TRNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' This operation has its own delegate field, so its completions never reach the list
        ' operation's handler.
        If (Me.JK_pobierz_elementy_dokumentuOperationCompleted Is Nothing) Then
            Me.JK_pobierz_elementy_dokumentuOperationCompleted = AddressOf Me.OnJK_pobierz_elementy_dokumentuOperationCompleted
        End If
        ' The array has three elements in signature order; a mismatch in count or order would
        ' serialize the values under the wrong parameter names.
        Me.InvokeAsync("JK_pobierz_elementy_dokumentu", New Object() {_Kolumny, _TRN_TRNID, _KEY}, Me.JK_pobierz_elementy_dokumentuOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_elementy_dokumentuOperationCompleted(ByVal arg As Object)
        ' Skips the work entirely when no handler is attached to this operation's Completed event.
        If (Not (Me.JK_pobierz_elementy_dokumentuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised from the base class's completion path, not from the thread that
            ' started the call.
            RaiseEvent JK_pobierz_elementy_dokumentuCompleted(Me, New JK_pobierz_elementy_dokumentuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_zapisy_KPiR_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_zapisy_KPiR_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' _Od and _Ile are plain strings, not numbers. For example, "0" and "50" go unchanged into
        ' positions 3 and 4 of the six-element array, and any numeric meaning is left to the
        ' service.
        Dim results() As Object = Me.Invoke("JK_pobierz_zapisy_KPiR_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The whole page comes back as one string in element 0; the proxy does not split it or
        ' count rows.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_zapisy_KPiR_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards all six values in the same order, with Nothing as user state.
        Me.JK_pobierz_zapisy_KPiR_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_zapisy_KPiR_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Each paged and unpaged operation keeps a separate cached delegate, so running both at
        ' once raises two distinct events.
        If (Me.JK_pobierz_zapisy_KPiR_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_zapisy_KPiR_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_zapisy_KPiR_paginationOperationCompleted
        End If
        ' The argument array must mirror the one in the blocking method exactly, because both are
        ' serialized against the same method metadata.
        Me.InvokeAsync("JK_pobierz_zapisy_KPiR_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_zapisy_KPiR_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_zapisy_KPiR_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_zapisy_KPiR_paginationCompletedEvent) Is Nothing) Then
            ' Results holds the reply elements in the same layout the blocking call reads, so
            ' element 0 is the returned string here too.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the outcome from the typed args; Cancelled and Error should be
            ' checked before using the result.
            RaiseEvent JK_pobierz_zapisy_KPiR_paginationCompleted(Me, New JK_pobierz_zapisy_KPiR_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_zapisy_KPiR", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_zapisy_KPiR(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' The unpaged form sends four values, with no _Od or _Ile, so the service is asked for the
        ' full result in a single reply.
        Dim results() As Object = Me.Invoke("JK_pobierz_zapisy_KPiR", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' For a large result this single string can be big, since the paged variant is the only
        ' one that limits it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_zapisy_KPiRAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Supplies Nothing as user state, which is fine for a single pending call.
        Me.JK_pobierz_zapisy_KPiRAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_zapisy_KPiRAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' Built only on the first asynchronous call of this operation; until then the field stays
        ' Nothing.
        If (Me.JK_pobierz_zapisy_KPiROperationCompleted Is Nothing) Then
            Me.JK_pobierz_zapisy_KPiROperationCompleted = AddressOf Me.OnJK_pobierz_zapisy_KPiROperationCompleted
        End If
        ' The operation name string must match the blocking method name, because InvokeAsync
        ' resolves metadata by it just as Invoke does.
        Me.InvokeAsync("JK_pobierz_zapisy_KPiR", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_zapisy_KPiROperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_zapisy_KPiROperationCompleted(ByVal arg As Object)
        ' The handler count is read once here, before the cast, and the event is raised only when
        ' the count is non-zero.
        If (Not (Me.JK_pobierz_zapisy_KPiRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_zapisy_KPiRCompleted(Me, New JK_pobierz_zapisy_KPiRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_rejestr_VAT_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_rejestr_VAT_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Same six-argument shape as the other paged calls: columns, condition, sort, the two
        ' paging strings, then _KEY last.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_rejestr_VAT_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The reply element is cast with CType; under Option Strict Off a non-string value would
        ' be converted rather than rejected at compile time.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_rejestr_VAT_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Delegates to the seven-argument overload, so all asynchronous setup lives in one place.
        Me.JK_pobierz_liste_rejestr_VAT_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_rejestr_VAT_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Caches the handler for this paged VAT register operation on first use.
        If (Me.JK_pobierz_liste_rejestr_VAT_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_rejestr_VAT_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_rejestr_VAT_paginationOperationCompleted
        End If
        ' Passes the cached delegate; if the field were Nothing, no completion callback would run
        ' and the event would never fire.
        Me.InvokeAsync("JK_pobierz_liste_rejestr_VAT_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_rejestr_VAT_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_rejestr_VAT_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_rejestr_VAT_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args type is specific to this operation, so handlers of other operations
            ' cannot be attached to this event by mistake.
            RaiseEvent JK_pobierz_liste_rejestr_VAT_paginationCompleted(Me, New JK_pobierz_liste_rejestr_VAT_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_pobierz_liste_rejestr_VAT_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_JSON_pobierz_liste_rejestr_VAT_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' This JSON-named variant takes exactly the same arguments as its sibling and differs only
        ' in the operation it calls on the service. Both still return a string, and the proxy does
        ' not parse its content.
        Dim results() As Object = Me.Invoke("JK_JSON_pobierz_liste_rejestr_VAT_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_rejestr_VAT_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with Nothing, following the same pattern as every short overload in the class.
        Me.JK_JSON_pobierz_liste_rejestr_VAT_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_rejestr_VAT_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Kept separate from the non-JSON sibling's field, so each variant raises only its own
        ' Completed event.
        If (Me.JK_JSON_pobierz_liste_rejestr_VAT_paginationOperationCompleted Is Nothing) Then
            Me.JK_JSON_pobierz_liste_rejestr_VAT_paginationOperationCompleted = AddressOf Me.OnJK_JSON_pobierz_liste_rejestr_VAT_paginationOperationCompleted
        End If
        ' The six values are sent in the same order as the blocking JSON call.
        Me.InvokeAsync("JK_JSON_pobierz_liste_rejestr_VAT_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_JSON_pobierz_liste_rejestr_VAT_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_pobierz_liste_rejestr_VAT_paginationOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the JSON reply is discarded when the call completes.
        If (Not (Me.JK_JSON_pobierz_liste_rejestr_VAT_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_JSON_pobierz_liste_rejestr_VAT_paginationCompleted(Me, New JK_JSON_pobierz_liste_rejestr_VAT_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_rejestr_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_rejestr_VAT(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Unpaged register query with four arguments; the string returned in element 0 is the
        ' whole result.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_rejestr_VAT", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Short overload that forwards with no user state.
        Me.JK_pobierz_liste_rejestr_VATAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazily assigns this operation's completion delegate so later asynchronous calls reuse
        ' it.
        If (Me.JK_pobierz_liste_rejestr_VATOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_rejestr_VATOperationCompleted = AddressOf Me.OnJK_pobierz_liste_rejestr_VATOperationCompleted
        End If
        ' Starts the request and returns at once; the result arrives through the Completed event.
        Me.InvokeAsync("JK_pobierz_liste_rejestr_VAT", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_rejestr_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_rejestr_VATOperationCompleted(ByVal arg As Object)
        ' Raising happens only when subscribers exist; otherwise the completed call leaves no
        ' trace.
        If (Not (Me.JK_pobierz_liste_rejestr_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_rejestr_VATCompleted(Me, New JK_pobierz_liste_rejestr_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_pobierz_liste_rejestr_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_JSON_pobierz_liste_rejestr_VAT(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Unpaged JSON-named variant with the same four arguments as the plain register query.
        Dim results() As Object = Me.Invoke("JK_JSON_pobierz_liste_rejestr_VAT", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Passes Nothing as user state to the full overload.
        Me.JK_JSON_pobierz_liste_rejestr_VATAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' One cached delegate per operation, created on the first asynchronous call.
        If (Me.JK_JSON_pobierz_liste_rejestr_VATOperationCompleted Is Nothing) Then
            Me.JK_JSON_pobierz_liste_rejestr_VATOperationCompleted = AddressOf Me.OnJK_JSON_pobierz_liste_rejestr_VATOperationCompleted
        End If
        ' Same argument order as the blocking JSON call above.
        Me.InvokeAsync("JK_JSON_pobierz_liste_rejestr_VAT", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_JSON_pobierz_liste_rejestr_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_pobierz_liste_rejestr_VATOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before casting and raising, so an unobserved call costs only the
        ' check.
        If (Not (Me.JK_JSON_pobierz_liste_rejestr_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_JSON_pobierz_liste_rejestr_VATCompleted(Me, New JK_JSON_pobierz_liste_rejestr_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_elementy_dokumentu_rejestr_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_elementy_dokumentu_rejestr_VAT(ByVal _Kolumny As String, ByVal _VaT_VaNID As String, ByVal _KEY As String) As String
        ' _VaT_VaNID is passed as a string without parsing, in the middle position between
        ' _Kolumny and _KEY.
        Dim results() As Object = Me.Invoke("JK_pobierz_elementy_dokumentu_rejestr_VAT", New Object() {_Kolumny, _VaT_VaNID, _KEY})
        ' Returns the single string in element 0 of the reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_dokumentu_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _VaT_VaNID As String, ByVal _KEY As String)
        ' Forwards the three arguments and Nothing as user state.
        Me.JK_pobierz_elementy_dokumentu_rejestr_VATAsync(_Kolumny, _VaT_VaNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_dokumentu_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _VaT_VaNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Caches the completion delegate for this item query on first use.
        If (Me.JK_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted Is Nothing) Then
            Me.JK_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted = AddressOf Me.OnJK_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted
        End If
        ' The three-element array must keep the blocking method's order, since both serialize
        ' against the same parameter list.
        Me.InvokeAsync("JK_pobierz_elementy_dokumentu_rejestr_VAT", New Object() {_Kolumny, _VaT_VaNID, _KEY}, Me.JK_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_elementy_dokumentu_rejestr_VATCompletedEvent) Is Nothing) Then
            ' The callback argument carries the reply, error, cancellation flag and user state
            ' that InvokeAsync recorded.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_elementy_dokumentu_rejestr_VATCompleted(Me, New JK_pobierz_elementy_dokumentu_rejestr_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_pobierz_elementy_dokumentu_rejestr_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_JSON_pobierz_elementy_dokumentu_rejestr_VAT(ByVal _Kolumny As String, ByVal _VaT_VaNID As String, ByVal _KEY As String) As String
        ' JSON-named item query with the same three arguments as the plain one.
        Dim results() As Object = Me.Invoke("JK_JSON_pobierz_elementy_dokumentu_rejestr_VAT", New Object() {_Kolumny, _VaT_VaNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_elementy_dokumentu_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _VaT_VaNID As String, ByVal _KEY As String)
        ' Short overload that forwards with Nothing.
        Me.JK_JSON_pobierz_elementy_dokumentu_rejestr_VATAsync(_Kolumny, _VaT_VaNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_elementy_dokumentu_rejestr_VATAsync(ByVal _Kolumny As String, ByVal _VaT_VaNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' This operation's own delegate field keeps its completions separate from the plain item
        ' query's.
        If (Me.JK_JSON_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted Is Nothing) Then
            Me.JK_JSON_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted = AddressOf Me.OnJK_JSON_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted
        End If
        ' Starts the call and returns immediately.
        Me.InvokeAsync("JK_JSON_pobierz_elementy_dokumentu_rejestr_VAT", New Object() {_Kolumny, _VaT_VaNID, _KEY}, Me.JK_JSON_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply is dropped.
        If (Not (Me.JK_JSON_pobierz_elementy_dokumentu_rejestr_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_JSON_pobierz_elementy_dokumentu_rejestr_VATCompleted(Me, New JK_JSON_pobierz_elementy_dokumentu_rejestr_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowa", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowa(ByVal _Kolumny As String, ByVal _Va7_VaNID As String, ByVal _KEY As String) As String
        ' _Va7_VaNID is sent as a plain string in the second position; like the other identifiers,
        ' it is not checked locally.
        Dim results() As Object = Me.Invoke("JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowa", New Object() {_Kolumny, _Va7_VaNID, _KEY})
        ' Element 0 holds the returned string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaAsync(ByVal _Kolumny As String, ByVal _Va7_VaNID As String, ByVal _KEY As String)
        ' Forwards to the full overload with no user state.
        Me.JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaAsync(_Kolumny, _Va7_VaNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaAsync(ByVal _Kolumny As String, ByVal _Va7_VaNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Creates this operation's completion delegate on the first asynchronous call only.
        If (Me.JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaOperationCompleted Is Nothing) Then
            Me.JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaOperationCompleted = AddressOf Me.OnJK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaOperationCompleted
        End If
        ' Sends the same three values as the blocking method, in the same order.
        Me.InvokeAsync("JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowa", New Object() {_Kolumny, _Va7_VaNID, _KEY}, Me.JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class outcome in this operation's own event args type before raising.
            RaiseEvent JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaCompleted(Me, New JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_deklaracji_VAT7_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_VAT7_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Paged query with the usual six arguments; _Od and _Ile travel as strings, exactly as in
        ' the other paged calls.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_VAT7_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The page is returned as one string taken from element 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_deklaracji_VAT7_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards all six arguments with Nothing as user state to the seven-argument overload of
        ' this operation.
        Me.JK_pobierz_liste_deklaracji_VAT7_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
End Class
