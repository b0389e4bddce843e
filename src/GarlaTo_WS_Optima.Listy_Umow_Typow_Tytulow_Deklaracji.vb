' Client-side SOAP proxy that calls a remote web service's list operations over HTTP and returns
' each response as one string. Each operation has the same four-part shape: a blocking function
' that calls the inherited Invoke and returns the first result; a short Async overload that
' forwards with a Nothing user state; a full Async overload that caches a completion delegate in a
' per-operation field and calls InvokeAsync; and a private handler that repackages the base
' class's InvokeCompletedEventArgs into that operation's own event. Every operation takes
' _Kolumny, _Warunek and _Sortowanie first and _KEY last, and the pagination variants insert _Od
' and _Ile before _KEY. The endpoint URL, credentials and timeout come from the inherited
' SoapHttpClientProtocol state, which is shared by every call made on one instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute supplies the SOAPAction value and the request and response namespaces. With
    ''' Literal use and Wrapped style, the arguments are serialized as child elements of a wrapper
    ''' element named after the operation, and each element takes its parameter's name. Renaming or
    ''' reordering these parameters therefore changes the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_umow_pracownikow_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_umow_pracownikow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Invoke looks up this method's SOAP metadata by the name passed, so the string must match
        ' the method's own name exactly. The array values are matched to parameters by position,
        ' so their order must follow the parameter list. The call blocks until the response
        ' arrives or the inherited Timeout expires, and a SOAP fault from the server surfaces as a
        ' SoapException.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_umow_pracownikow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The results array holds the deserialized response values, with the operation's return
        ' value at index 0. Only that element is read here and converted to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload for callers that start one request at a time. It passes Nothing as user
    ''' state, so UserState on the completion event will be Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_umow_pracownikow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_umow_pracownikow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request and returns at once; the outcome arrives only through the Completed
    ''' event, so attach a handler before the call finishes. userState is carried unchanged to the
    ''' event's UserState, so a caller with several requests in flight can tell which one finished.
    ''' It is also the value CancelAsync takes to cancel this particular request.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_umow_pracownikow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The null test makes delegate creation a one-time step per instance. Later calls reuse
        ' the cached callback instead of building a new delegate each time.
        If (Me.JK_pobierz_liste_umow_pracownikow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_umow_pracownikow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_umow_pracownikow_paginationOperationCompleted
        End If
        ' InvokeAsync serializes the same argument array, in the same order, as the blocking call.
        ' When the exchange ends it calls the cached delegate with an InvokeCompletedEventArgs.
        ' That callback is posted through the synchronization context captured at the start of the
        ' call, so in a UI application the handler runs on the thread that started the request.
        Me.InvokeAsync("JK_pobierz_liste_umow_pracownikow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_umow_pracownikow_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the request above. The parameter is typed Object so the method fits
    ''' the SendOrPostCallback delegate that InvokeAsync expects.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_umow_pracownikow_paginationOperationCompleted(ByVal arg As Object)
        ' In VB, an event's backing delegate field is named after the event with Event appended.
        ' Testing it skips the cast and the allocation when no handler is attached. In that case
        ' the result and any error are dropped without notice.
        If (Not (Me.JK_pobierz_liste_umow_pracownikow_paginationCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches.
            ' Error carries the exception the blocking call would have thrown, and Cancelled is
            ' True after CancelAsync was called with this request's user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four parts are forwarded unchanged. Results has the same layout as the blocking
            ' call's results array, so the returned string is at index 0.
            RaiseEvent JK_pobierz_liste_umow_pracownikow_paginationCompleted(Me, New JK_pobierz_liste_umow_pracownikow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Non-paged form of the operation above. The wrapper carries only four elements, with no _Od
    ''' or _Ile, so a request built for one form cannot be sent to the other.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_umow_pracownikow", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_umow_pracownikow(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Here _KEY sits at index 3, but in the paged operations it sits at index 5. Code that
        ' builds these arrays must keep each operation's own positions.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_umow_pracownikow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' Same extraction as the paged calls: element 0 converted to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state. This suits a caller with a single outstanding request
    ''' whose handler needs no correlation value.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_umow_pracownikowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_umow_pracownikowAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_umow_pracownikowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' Each operation has its own cached delegate field. A completion is therefore routed to
        ' this operation's handler and never raises another operation's event.
        If (Me.JK_pobierz_liste_umow_pracownikowOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_umow_pracownikowOperationCompleted = AddressOf Me.OnJK_pobierz_liste_umow_pracownikowOperationCompleted
        End If
        ' Passes the same four-element array as the blocking call, together with the cached
        ' callback and the caller's user state.
        Me.InvokeAsync("JK_pobierz_liste_umow_pracownikow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_umow_pracownikowOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_umow_pracownikowOperationCompleted(ByVal arg As Object)
        ' No handler means no event, so attach one before the request completes.
        If (Not (Me.JK_pobierz_liste_umow_pracownikowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args wrap the same Results array, Error, Cancelled flag and
            ' UserState that the base class produced.
            RaiseEvent JK_pobierz_liste_umow_pracownikowCompleted(Me, New JK_pobierz_liste_umow_pracownikowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like the contracts list above, this operation has no paging parameters and sends four
    ''' wrapper elements under its own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_typow_wyplat", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_typow_wyplat(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' The operation name string passed to Invoke must equal the name of this attributed
        ' method, or the metadata lookup fails.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_typow_wyplat", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' The value at index 0 is returned as String; its content format is defined by the
        ' service.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorter overload. Callers wanting cancellation or correlation should use the next overload
    ''' with a distinct userState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_typow_wyplatAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_typow_wyplatAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_typow_wyplatAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy one-time setup of this operation's callback. The field is written only when it is
        ' still Nothing.
        If (Me.JK_pobierz_liste_typow_wyplatOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_typow_wyplatOperationCompleted = AddressOf Me.OnJK_pobierz_liste_typow_wyplatOperationCompleted
        End If
        ' The callback is invoked later with an InvokeCompletedEventArgs, which the handler below
        ' unpacks.
        Me.InvokeAsync("JK_pobierz_liste_typow_wyplat", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_typow_wyplatOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_typow_wyplatOperationCompleted(ByVal arg As Object)
        ' Skipping the raise when nobody listens also means a server error on this call is not
        ' reported anywhere.
        If (Not (Me.JK_pobierz_liste_typow_wyplatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should check Error and Cancelled on the event args before relying on the
            ' result.
            RaiseEvent JK_pobierz_liste_typow_wyplatCompleted(Me, New JK_pobierz_liste_typow_wyplatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged form of the payment-type list. Its six wrapper elements follow the parameter order,
    ''' with _Od and _Ile placed between _Sortowanie and _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_typow_wyplat_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_typow_wyplat_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The array order _Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY must match the
        ' parameter order shown in the signature.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_typow_wyplat_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Only the first response value is used, and it is converted to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all six arguments and Nothing as user state.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_typow_wyplat_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_typow_wyplat_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_typow_wyplat_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Caches this operation's completion delegate on first use, so later calls skip the
        ' allocation.
        If (Me.JK_pobierz_liste_typow_wyplat_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_typow_wyplat_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_typow_wyplat_paginationOperationCompleted
        End If
        ' The asynchronous request sends exactly the same six elements as the blocking call above.
        Me.InvokeAsync("JK_pobierz_liste_typow_wyplat_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_typow_wyplat_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_typow_wyplat_paginationOperationCompleted(ByVal arg As Object)
        ' The test reads the event's backing delegate field, so the raise happens only when a
        ' handler is attached.
        If (Not (Me.JK_pobierz_liste_typow_wyplat_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A paged request's result reaches the handler exactly as the blocking call would
            ' return it, through the first element of Results.
            RaiseEvent JK_pobierz_liste_typow_wyplat_paginationCompleted(Me, New JK_pobierz_liste_typow_wyplat_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged list operation with the standard six-argument layout. _Od and _Ile are sent as
    ''' strings, so any numeric conversion is left to the caller and the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_typow_nieobecnosci_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_typow_nieobecnosci_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Positional mapping again: index 3 is _Od, index 4 is _Ile and index 5 is _KEY.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_typow_nieobecnosci_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The returned string is passed back as received; the proxy does not parse or check it.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Two-level overloads let callers omit userState; the shorter one always supplies Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_typow_nieobecnosci_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_typow_nieobecnosci_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_typow_nieobecnosci_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The per-instance cache means one delegate serves every asynchronous call of this
        ' operation on the instance.
        If (Me.JK_pobierz_liste_typow_nieobecnosci_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_typow_nieobecnosci_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_typow_nieobecnosci_paginationOperationCompleted
        End If
        ' Control returns to the caller before the server answers. The answer is delivered through
        ' the handler below.
        Me.InvokeAsync("JK_pobierz_liste_typow_nieobecnosci_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_typow_nieobecnosci_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_typow_nieobecnosci_paginationOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completion is ignored, including failures and cancellations.
        If (Not (Me.JK_pobierz_liste_typow_nieobecnosci_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied straight from the base class's event args.
            RaiseEvent JK_pobierz_liste_typow_nieobecnosci_paginationCompleted(Me, New JK_pobierz_liste_typow_nieobecnosci_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged operation with the same wrapper layout as the other pagination calls, under its own
    ''' SOAPAction and element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_tytulow_ubezpieczenia_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_tytulow_ubezpieczenia_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Blocks the calling thread for the whole round trip, so on a UI thread the Async
        ' overloads avoid freezing the interface.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_tytulow_ubezpieczenia_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Index 0 carries the operation's return value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Nothing is supplied as user state, so this request cannot be cancelled individually through
    ''' a distinct state object.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_tytulow_ubezpieczenia_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_tytulow_ubezpieczenia_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_tytulow_ubezpieczenia_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation only.
        If (Me.JK_pobierz_liste_tytulow_ubezpieczenia_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_tytulow_ubezpieczenia_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_tytulow_ubezpieczenia_paginationOperationCompleted
        End If
        ' The user state given here comes back unchanged as UserState on the raised event.
        Me.InvokeAsync("JK_pobierz_liste_tytulow_ubezpieczenia_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_tytulow_ubezpieczenia_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_tytulow_ubezpieczenia_paginationOperationCompleted(ByVal arg As Object)
        ' The raise is guarded by a test of the event's backing delegate.
        If (Not (Me.JK_pobierz_liste_tytulow_ubezpieczenia_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args give the handler this operation's result together with the base
            ' class's error and cancellation flags.
            RaiseEvent JK_pobierz_liste_tytulow_ubezpieczenia_paginationCompleted(Me, New JK_pobierz_liste_tytulow_ubezpieczenia_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another paged list call; its six parameters map, in order, to six wrapper elements under the
    ''' shared request namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_tytulow_wyrejestrowania_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_tytulow_wyrejestrowania_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Any change to the parameter list must be mirrored in this array, because values are
        ' matched by position.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_tytulow_wyrejestrowania_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The string at index 0 is returned unchanged to the caller.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_tytulow_wyrejestrowania_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_tytulow_wyrejestrowania_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_tytulow_wyrejestrowania_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The field acts as a lazily built cache of the callback delegate.
        If (Me.JK_pobierz_liste_tytulow_wyrejestrowania_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_tytulow_wyrejestrowania_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_tytulow_wyrejestrowania_paginationOperationCompleted
        End If
        ' Starts the exchange and returns immediately; the cached delegate runs when it completes.
        Me.InvokeAsync("JK_pobierz_liste_tytulow_wyrejestrowania_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_tytulow_wyrejestrowania_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_tytulow_wyrejestrowania_paginationOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, nothing is raised and the outcome is lost.
        If (Not (Me.JK_pobierz_liste_tytulow_wyrejestrowania_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results, error, cancellation flag and user state in this operation's event
            ' args type.
            RaiseEvent JK_pobierz_liste_tytulow_wyrejestrowania_paginationCompleted(Me, New JK_pobierz_liste_tytulow_wyrejestrowania_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged variant with the standard argument layout, sent with its own SOAPAction value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_tytulow_umow_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_tytulow_umow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' A fault reply from the server turns into a SoapException thrown from this line.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_tytulow_umow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The first response element is the returned string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Omits userState, which then reaches the handler as Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_tytulow_umow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_tytulow_umow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_tytulow_umow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created only on the first asynchronous call on this instance.
        If (Me.JK_pobierz_liste_tytulow_umow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_tytulow_umow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_tytulow_umow_paginationOperationCompleted
        End If
        ' Serializes the six arguments in the same order as the blocking call.
        Me.InvokeAsync("JK_pobierz_liste_tytulow_umow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_tytulow_umow_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_tytulow_umow_paginationOperationCompleted(ByVal arg As Object)
        ' The backing-field test avoids building event args when no handler is attached.
        If (Not (Me.JK_pobierz_liste_tytulow_umow_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged to the handler.
            RaiseEvent JK_pobierz_liste_tytulow_umow_paginationCompleted(Me, New JK_pobierz_liste_tytulow_umow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged list operation; like the others, it returns the server's answer as a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_symboli_list_plac_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_symboli_list_plac_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Index 5 carries _KEY, the last argument in every paged operation.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_symboli_list_plac_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The returned value is converted to String before it reaches the caller.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short overload that supplies Nothing as user state.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_symboli_list_plac_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_symboli_list_plac_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_symboli_list_plac_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Reuses the cached delegate when it is already set.
        If (Me.JK_pobierz_liste_symboli_list_plac_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_symboli_list_plac_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_symboli_list_plac_paginationOperationCompleted
        End If
        ' The completion is posted through the synchronization context captured when this call
        ' starts.
        Me.InvokeAsync("JK_pobierz_liste_symboli_list_plac_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_symboli_list_plac_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_symboli_list_plac_paginationOperationCompleted(ByVal arg As Object)
        ' Only attached handlers receive the outcome.
        If (Not (Me.JK_pobierz_liste_symboli_list_plac_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the response values together with any error or cancellation status.
            RaiseEvent JK_pobierz_liste_symboli_list_plac_paginationCompleted(Me, New JK_pobierz_liste_symboli_list_plac_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged list operation with the same six-element wrapper layout as the other paged calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_liste_deklaracji_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The name string must match this method's name for Invoke to find its SOAP metadata.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns element 0 of the response as a string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_deklaracji_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_deklaracji_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_liste_deklaracji_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' One-time lazy creation of this operation's callback delegate.
        If (Me.JK_pobierz_liste_deklaracji_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_deklaracji_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_paginationOperationCompleted
        End If
        ' Passes the caller's user state so the handler and CancelAsync can identify this request.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_deklaracji_paginationOperationCompleted(ByVal arg As Object)
        ' Skips the raise when no handler is attached, so unobserved errors vanish.
        If (Not (Me.JK_pobierz_liste_deklaracji_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base class's completion data in this operation's typed args.
            RaiseEvent JK_pobierz_liste_deklaracji_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged operation with the same six-argument layout, so callers can use it exactly like the
    ''' list calls above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://wsdl-vendor.example/wsdl/JK_pobierz_elementy_deklaracji_pagination", RequestNamespace:="http://wsdl-vendor.example/wsdl/", ResponseNamespace:="http://wsdl-vendor.example/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_elementy_deklaracji_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Blocking round trip. _Od and _Ile are positions 3 and 4, and _KEY is last at position 5.
        Dim results() As Object = Me.Invoke("JK_pobierz_elementy_deklaracji_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Element 0 of the response is returned as String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorter entry point that passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub JK_pobierz_elementy_deklaracji_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_elementy_deklaracji_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_pobierz_elementy_deklaracji_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The completion delegate is built on first use and reused afterwards.
        If (Me.JK_pobierz_elementy_deklaracji_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_elementy_deklaracji_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_elementy_deklaracji_paginationOperationCompleted
        End If
        ' The request runs without blocking the caller, and the cached callback receives its
        ' outcome.
        Me.InvokeAsync("JK_pobierz_elementy_deklaracji_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_elementy_deklaracji_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_elementy_deklaracji_paginationOperationCompleted(ByVal arg As Object)
        ' No subscriber means no notification, even when the call failed.
        If (Not (Me.JK_pobierz_elementy_deklaracji_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the result, error, cancellation flag and caller's user state to this
            ' operation's handlers.
            RaiseEvent JK_pobierz_elementy_deklaracji_paginationCompleted(Me, New JK_pobierz_elementy_deklaracji_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
