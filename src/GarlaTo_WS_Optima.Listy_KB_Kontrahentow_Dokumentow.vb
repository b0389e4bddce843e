' Acts as a SOAP client for a remote service, and exposes every operation three ways: a blocking
' call, a pair of asynchronous overloads, and a private completion callback that turns the base
' class's result into a typed event. The blocking path sends string arguments through Invoke and
' returns the first element of the reply array. The asynchronous path sends the same argument
' array through InvokeAsync, and the outcome later surfaces through that operation's Completed
' event. Each operation keeps a callback delegate field that is created on first asynchronous use
' and reused afterwards. Handlers must be attached to the Completed event before the asynchronous
' call starts, because the callback drops the outcome when no handler is present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_urzedow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with a Nothing user state, so a handler cannot tell this call apart from
        ' another call of the same operation that is still running.
        Me.JK_pobierz_liste_urzedow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_urzedow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is built once and cached in the field, so later calls through either
        ' overload reuse the same callback. If two threads reach this check together, both assign
        ' an equivalent delegate to the same target, so either one works.
        If (Me.JK_pobierz_liste_urzedow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_urzedow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_urzedow_paginationOperationCompleted
        End If
        ' The name string must match a method of this class that carries the SOAP method
        ' attribute, because the base class reads the message layout from that method. The array
        ' must list the values in that method's parameter order. The call returns at once, and the
        ' reply later arrives at the cached callback.
        Me.InvokeAsync("JK_pobierz_liste_urzedow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_urzedow_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes and is posted through the context captured when the call
    ''' began, so a handler normally runs on the thread that started the call.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_urzedow_paginationOperationCompleted(ByVal arg As Object)
        ' The Event-suffixed field is the backing delegate of the event and stays Nothing while no
        ' handler is attached. In that case the reply, including any error, is discarded without
        ' notice.
        If (Not (Me.JK_pobierz_liste_urzedow_paginationCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object, and InvokeAsync supplies
            ' InvokeCompletedEventArgs, so this cast holds for calls started by the overload
            ' above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on unchanged so the args type can read the reply from it. Error
            ' and Cancelled travel with it, so a handler should check them before it uses the
            ' result.
            RaiseEvent JK_pobierz_liste_urzedow_paginationCompleted(Me, New JK_pobierz_liste_urzedow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_form_platnosci_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_form_platnosci_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Blocks until the reply arrives. A SOAP fault from the service surfaces here as
        ' SoapException, and HTTP or connection failures surface as WebException, so callers must
        ' be ready for both.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_form_platnosci_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' With the wrapped literal style, the reply array holds one element for the string return
        ' value, so index 0 is the whole answer. A nil reply value comes back as Nothing, not as
        ' an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_form_platnosci_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with no user state, like the other short overloads. Overlapping calls of this
        ' operation therefore reach the handler without anything to tell them apart.
        Me.JK_pobierz_liste_form_platnosci_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_form_platnosci_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' This operation has its own callback field, separate from the one used by the previous
        ' operation.
        If (Me.JK_pobierz_liste_form_platnosci_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_form_platnosci_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_form_platnosci_paginationOperationCompleted
        End If
        ' _Od and _Ile are passed as strings exactly as given. Nothing here checks that they hold
        ' numbers, so any text reaches the service, and a rejection comes back only through the
        ' event's Error.
        Me.InvokeAsync("JK_pobierz_liste_form_platnosci_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_form_platnosci_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_form_platnosci_paginationOperationCompleted(ByVal arg As Object)
        ' Each operation raises its own event, so a handler on this one never sees replies from
        ' the other operations in the class.
        If (Not (Me.JK_pobierz_liste_form_platnosci_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Every attached handler receives the same args object. An exception thrown by a
            ' handler propagates out of this callback into the context that posted it.
            RaiseEvent JK_pobierz_liste_form_platnosci_paginationCompleted(Me, New JK_pobierz_liste_form_platnosci_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_pieczatke_firmy", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_pieczatke_firmy(ByVal _KEY As String) As String
        ' Only _KEY is sent, so the array has a single element. _KEY is also the last value in
        ' every other operation in this class.
        Dim results() As Object = Me.Invoke("JK_pobierz_pieczatke_firmy", New Object() {_KEY})
        ' Returns the reply string from index 0, or throws as the other blocking functions do.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_pieczatke_firmyAsync(ByVal _KEY As String)
        ' Passes Nothing as the user state, so handlers receive Nothing in UserState.
        Me.JK_pobierz_pieczatke_firmyAsync(_KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_pieczatke_firmyAsync(ByVal _KEY As String, ByVal userState As Object)
        ' The callback is created here on first use; calling the blocking function first does not
        ' create it.
        If (Me.JK_pobierz_pieczatke_firmyOperationCompleted Is Nothing) Then
            Me.JK_pobierz_pieczatke_firmyOperationCompleted = AddressOf Me.OnJK_pobierz_pieczatke_firmyOperationCompleted
        End If
        ' The one-element array must stay in step with the single parameter of the blocking
        ' function that has the same name.
        Me.InvokeAsync("JK_pobierz_pieczatke_firmy", New Object() {_KEY}, Me.JK_pobierz_pieczatke_firmyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_pieczatke_firmyOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the reply for this single-value call is lost, just as it is
        ' for the paged calls.
        If (Not (Me.JK_pobierz_pieczatke_firmyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply string travels inside Results and reaches handlers through this
            ' operation's own args type.
            RaiseEvent JK_pobierz_pieczatke_firmyCompleted(Me, New JK_pobierz_pieczatke_firmyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_rejestrow_KB_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_rejestrow_KB_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' For example, with _Od = "0" and _Ile = "20", the array is {_Kolumny, _Warunek,
        ' _Sortowanie, "0", "20", _KEY}. All six values are strings, so swapping two of them would
        ' still compile and would send each value under the wrong parameter element.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_rejestrow_KB_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The cast uses Option Strict Off conversion rules. A non-string element would be
        ' converted, or would fail, at run time rather than at compile time.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_rejestrow_KB_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Short overload; the seven-argument form below does all the work.
        Me.JK_pobierz_liste_rejestrow_KB_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_rejestrow_KB_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy wiring, as in the other operations: the first asynchronous call of this operation
        ' creates the delegate.
        If (Me.JK_pobierz_liste_rejestrow_KB_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_rejestrow_KB_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_rejestrow_KB_paginationOperationCompleted
        End If
        ' The values are sent in the same six-value order as the blocking function above. A change
        ' to one list must be made to the other as well.
        Me.InvokeAsync("JK_pobierz_liste_rejestrow_KB_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_rejestrow_KB_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_rejestrow_KB_paginationOperationCompleted(ByVal arg As Object)
        ' Subscribing after the call has started can still work if the handler is attached before
        ' this check runs, but it can also miss the reply, so handlers belong before the call.
        If (Not (Me.JK_pobierz_liste_rejestrow_KB_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state given to the seven-argument overload comes back here unchanged in
            ' UserState.
            RaiseEvent JK_pobierz_liste_rejestrow_KB_paginationCompleted(Me, New JK_pobierz_liste_rejestrow_KB_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_raportow_KB_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_raportow_KB_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Uses the same six-string request shape as the other paged operations. Only the operation
        ' name decides which service method runs.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_raportow_KB_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Index 0 is the single return value of the wrapped reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_raportow_KB_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Supplies Nothing as the user state and delegates to the full overload.
        Me.JK_pobierz_liste_raportow_KB_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_raportow_KB_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The field is checked before every call, but it is assigned only once for the life of
        ' this client instance.
        If (Me.JK_pobierz_liste_raportow_KB_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_raportow_KB_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_raportow_KB_paginationOperationCompleted
        End If
        ' The callback passed here is the cached field, not a fresh AddressOf, so every call of
        ' this operation completes through the same method.
        Me.InvokeAsync("JK_pobierz_liste_raportow_KB_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_raportow_KB_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_raportow_KB_paginationOperationCompleted(ByVal arg As Object)
        ' Without subscribers, errors from this operation vanish as well as results, so failures
        ' go unnoticed unless a handler is attached.
        If (Not (Me.JK_pobierz_liste_raportow_KB_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is taken from the base class, which marks it when the call was cancelled
            ' before it completed.
            RaiseEvent JK_pobierz_liste_raportow_KB_paginationCompleted(Me, New JK_pobierz_liste_raportow_KB_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_zapisow_KB_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_zapisow_KB_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The blocking call holds the calling thread for the whole round trip. On a UI thread, the
        ' asynchronous overloads avoid freezing the window.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_zapisow_KB_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns Nothing when the service sends a nil value, so callers should test for Nothing
        ' before they parse.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_zapisow_KB_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Passes a Nothing user state through to the full overload.
        Me.JK_pobierz_liste_zapisow_KB_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_zapisow_KB_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Each operation needs its own delegate field because each callback raises a different
        ' event.
        If (Me.JK_pobierz_liste_zapisow_KB_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_zapisow_KB_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_zapisow_KB_paginationOperationCompleted
        End If
        ' The six-string array is sent, and the matching method's attribute supplies the SOAP
        ' action and namespaces used on the wire.
        Me.InvokeAsync("JK_pobierz_liste_zapisow_KB_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_zapisow_KB_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_zapisow_KB_paginationOperationCompleted(ByVal arg As Object)
        ' The event's backing field is read here, at completion time, so only handlers present at
        ' that moment are called.
        If (Not (Me.JK_pobierz_liste_zapisow_KB_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is handed over whole; the args type decides how to read element 0.
            RaiseEvent JK_pobierz_liste_zapisow_KB_paginationCompleted(Me, New JK_pobierz_liste_zapisow_KB_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_bankow_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_bankow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Uses the same paged request layout: column list, condition, sort order, the two string
        ' paging values, and the key.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_bankow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Single return element, read from index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_bankow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' The short form carries no user state; use the seven-argument overload to tag a call.
        Me.JK_pobierz_liste_bankow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_bankow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Same lazy callback setup, kept in this operation's own field.
        If (Me.JK_pobierz_liste_bankow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_bankow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_bankow_paginationOperationCompleted
        End If
        ' The user state is handed to the base class and comes back unchanged in the completion
        ' args.
        Me.InvokeAsync("JK_pobierz_liste_bankow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_bankow_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_bankow_paginationOperationCompleted(ByVal arg As Object)
        ' The reply is dropped when no handler is attached.
        If (Not (Me.JK_pobierz_liste_bankow_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with this client as the sender, so one handler can tell apart several client
            ' instances.
            RaiseEvent JK_pobierz_liste_bankow_paginationCompleted(Me, New JK_pobierz_liste_bankow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_kontrahentow_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_kontrahentow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' This paged variant sends six values. The non-paged operation further down sends four, so
        ' the two must not share an argument array.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_kontrahentow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Index 0 holds the reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_kontrahentow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Delegates with Nothing for the user state.
        Me.JK_pobierz_liste_kontrahentow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_kontrahentow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The first asynchronous call creates the callback for this operation.
        If (Me.JK_pobierz_liste_kontrahentow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_kontrahentow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_kontrahentow_paginationOperationCompleted
        End If
        ' The array order must match the six parameters of the blocking function of the same name.
        Me.InvokeAsync("JK_pobierz_liste_kontrahentow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_kontrahentow_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_kontrahentow_paginationOperationCompleted(ByVal arg As Object)
        ' This check is made fresh on each completion, so removing the last handler stops later
        ' replies from being raised.
        If (Not (Me.JK_pobierz_liste_kontrahentow_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full outcome is copied into this operation's own args type.
            RaiseEvent JK_pobierz_liste_kontrahentow_paginationCompleted(Me, New JK_pobierz_liste_kontrahentow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_pobierz_liste_kategorii_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub JK_JSON_pobierz_liste_kategorii_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' The reply array is ignored because this operation has no return value. The caller gets
        ' no data back, only an exception if the service faults.
        Me.Invoke("JK_JSON_pobierz_liste_kategorii_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_kategorii_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Short overload; the JSON operations follow the same forwarding pattern as the
        ' string-returning ones.
        Me.JK_JSON_pobierz_liste_kategorii_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_kategorii_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The callback is cached just like the others, even though this operation has no result to
        ' deliver.
        If (Me.JK_JSON_pobierz_liste_kategorii_paginationOperationCompleted Is Nothing) Then
            Me.JK_JSON_pobierz_liste_kategorii_paginationOperationCompleted = AddressOf Me.OnJK_JSON_pobierz_liste_kategorii_paginationOperationCompleted
        End If
        ' The request still carries all six values, although nothing comes back in the reply.
        Me.InvokeAsync("JK_JSON_pobierz_liste_kategorii_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_JSON_pobierz_liste_kategorii_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_pobierz_liste_kategorii_paginationOperationCompleted(ByVal arg As Object)
        ' Handlers here learn only whether the call succeeded, failed or was cancelled.
        If (Not (Me.JK_JSON_pobierz_liste_kategorii_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the base AsyncCompletedEventArgs is raised because there is no result to carry,
            ' so invokeArgs.Results is not passed on.
            RaiseEvent JK_JSON_pobierz_liste_kategorii_paginationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_kontrahentow", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_kontrahentow(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Non-paged variant that sends exactly four values in this order: {_Kolumny, _Warunek,
        ' _Sortowanie, _KEY}. Keep this array in line with the parameter list when changing either
        ' one.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_kontrahentow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' Index 0 is the reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_kontrahentowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Forwards the four values with a Nothing user state.
        Me.JK_pobierz_liste_kontrahentowAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_kontrahentowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' This field is separate from the paged operation's field, so each of the two operations
        ' raises only its own event.
        If (Me.JK_pobierz_liste_kontrahentowOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_kontrahentowOperationCompleted = AddressOf Me.OnJK_pobierz_liste_kontrahentowOperationCompleted
        End If
        ' The four-value array mirrors the blocking function of the same name.
        Me.InvokeAsync("JK_pobierz_liste_kontrahentow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_kontrahentowOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_kontrahentowOperationCompleted(ByVal arg As Object)
        ' Replies are dropped silently when no handler is attached.
        If (Not (Me.JK_pobierz_liste_kontrahentowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result travels in Results, which is read through this operation's args type.
            RaiseEvent JK_pobierz_liste_kontrahentowCompleted(Me, New JK_pobierz_liste_kontrahentowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_pobierz_liste_kontrahentow", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub JK_JSON_pobierz_liste_kontrahentow(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Sends four values and discards the reply array, since the operation declares no return
        ' value.
        Me.Invoke("JK_JSON_pobierz_liste_kontrahentow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_kontrahentowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        ' Short form with no user state.
        Me.JK_JSON_pobierz_liste_kontrahentowAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_pobierz_liste_kontrahentowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' The callback is created on first use and reused after that.
        If (Me.JK_JSON_pobierz_liste_kontrahentowOperationCompleted Is Nothing) Then
            Me.JK_JSON_pobierz_liste_kontrahentowOperationCompleted = AddressOf Me.OnJK_JSON_pobierz_liste_kontrahentowOperationCompleted
        End If
        ' Sends the same four values as the blocking call above; the call completes only through
        ' the callback.
        Me.InvokeAsync("JK_JSON_pobierz_liste_kontrahentow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_JSON_pobierz_liste_kontrahentowOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_pobierz_liste_kontrahentowOperationCompleted(ByVal arg As Object)
        ' With no subscribers, even a failure of this call goes unreported.
        If (Not (Me.JK_JSON_pobierz_liste_kontrahentowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises only error, cancellation and user state, because no reply data is defined for
            ' this operation.
            RaiseEvent JK_JSON_pobierz_liste_kontrahentowCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_dokumentow_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_dokumentow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Uses the six-string paged layout; for example, _Od = "40" and _Ile = "20" land in the
        ' fourth and fifth positions.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_dokumentow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns element 0, or Nothing for a nil reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_dokumentow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with a Nothing user state to the full overload.
        Me.JK_pobierz_liste_dokumentow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_dokumentow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Created once per client instance, then reused.
        If (Me.JK_pobierz_liste_dokumentow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_dokumentow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_dokumentow_paginationOperationCompleted
        End If
        ' The six values are sent in the order declared by the blocking function of the same name.
        Me.InvokeAsync("JK_pobierz_liste_dokumentow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_dokumentow_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_dokumentow_paginationOperationCompleted(ByVal arg As Object)
        ' The reply is reported only when a handler is attached at completion time.
        If (Not (Me.JK_pobierz_liste_dokumentow_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in this operation's own args type for handlers to read.
            RaiseEvent JK_pobierz_liste_dokumentow_paginationCompleted(Me, New JK_pobierz_liste_dokumentow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
