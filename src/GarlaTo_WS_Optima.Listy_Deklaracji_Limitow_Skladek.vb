' Exposes operations of a remote SOAP web service as methods of a client proxy class. Most
' operations come in three forms: a blocking function, a pair of async overloads and a private
' completion callback that raises a typed event. The blocking function passes the operation name
' and an argument array to the inherited Invoke and returns the reply as a String. The async form
' starts the same request through InvokeAsync with a callback delegate stored in a field, and the
' callback passes the outcome to event handlers. Every operation uses the connection settings the
' proxy inherits from SoapHttpClientProtocol.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The base class reads this attribute by reflection when Invoke names this method, so the
    ''' SOAPAction URI, the namespaces and the method name must stay in step with the service
    ''' description; the request is a single wrapped, literal document element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_deklaracji_JOIN_elementy_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_JOIN_elementy_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Invoke looks the method up by this name string, not by the calling method, so renaming
        ' the function without changing the string breaks the call. The array must list the
        ' arguments in parameter order, because that is the order of the elements in the request.
        ' The call blocks until the reply arrives, and a server fault comes back as a
        ' SoapException.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_JOIN_elementy_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' With a wrapped response the return value is the first element of the results array; a
        ' Nothing element comes back as a null String, so callers should check for Nothing before
        ' using the reply.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards to the overload below with userState set to Nothing, so handlers receive Nothing as
    ''' UserState and cannot tell concurrent calls of this operation apart by it.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_deklaracji_JOIN_elementy_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_deklaracji_JOIN_elementy_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    ''' <summary>
    ''' userState travels with the request and comes back unchanged in the completion event args; it
    ''' is also the token that the inherited CancelAsync takes to cancel this particular pending
    ''' call.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_deklaracji_JOIN_elementy_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The callback delegate is created on the first async call and kept in the field, so later
        ' calls of this operation reuse the same instance instead of allocating a new one each
        ' time.
        If (Me.JK_pobierz_liste_deklaracji_JOIN_elementy_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_deklaracji_JOIN_elementy_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_JOIN_elementy_paginationOperationCompleted
        End If
        ' InvokeAsync returns at once. The outcome of the request, whether a result, an error or a
        ' cancellation, is reported only through the delegate, which the base class calls through
        ' the synchronization context captured when the call starts, so a call started on a UI
        ' thread completes on that thread.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_JOIN_elementy_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_JOIN_elementy_paginationOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' arg is the InvokeCompletedEventArgs that the base class builds; it carries the results
    ''' array, any exception, the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_deklaracji_JOIN_elementy_paginationOperationCompleted(ByVal arg As Object)
        ' VB names the hidden delegate field of an event after the event with "Event" appended.
        ' Not applies after the Is comparison, so the test means that at least one handler is
        ' attached; with no handler the result is dropped without building event args.
        If (Not (Me.JK_pobierz_liste_deklaracji_JOIN_elementy_paginationCompletedEvent) Is Nothing) Then
            ' The cast throws InvalidCastException if arg is anything other than the args object
            ' the base class supplies.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises the event; the exception arrives in the
            ' Error property instead of being thrown on this thread, so handlers must check Error
            ' and Cancelled first.
            RaiseEvent JK_pobierz_liste_deklaracji_JOIN_elementy_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_JOIN_elementy_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same binding as the other operations; only the action URI and the operation name
    ''' differ, so any new operation added here needs its own attribute with its exact action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_elementy_wydruku_deklaracji_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_elementy_wydruku_deklaracji_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Uses the same six-string argument shape as the other listing calls; the string must
        ' match this function's name so that Invoke finds the attribute above.
        Dim results() As Object = Me.Invoke("JK_pobierz_elementy_wydruku_deklaracji_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' CType converts the boxed reply at index zero to a String; a Nothing element stays
        ' Nothing.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Same as calling the seven-argument overload with userState Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_elementy_wydruku_deklaracji_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_elementy_wydruku_deklaracji_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    ''' <summary>
    ''' userState should differ between concurrent calls if handlers are to tell them apart or
    ''' CancelAsync is to cancel them one by one.
    ''' </summary>
    Public Overloads Sub JK_pobierz_elementy_wydruku_deklaracji_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Same lazy delegate setup as above; this field is shared by every async call of this
        ' operation on this proxy instance.
        If (Me.JK_pobierz_elementy_wydruku_deklaracji_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_elementy_wydruku_deklaracji_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_elementy_wydruku_deklaracji_paginationOperationCompleted
        End If
        ' The argument array matches the one in the blocking function, so both forms send the same
        ' request for the same inputs.
        Me.InvokeAsync("JK_pobierz_elementy_wydruku_deklaracji_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_elementy_wydruku_deklaracji_paginationOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once for each finished async request of this operation, including failed and cancelled
    ''' ones.
    ''' </summary>
    Private Sub OnJK_pobierz_elementy_wydruku_deklaracji_paginationOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the finished call leaves no trace: nothing is raised and
        ' any error is discarded.
        If (Not (Me.JK_pobierz_elementy_wydruku_deklaracji_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw results array, whose first element holds the reply
            ' string, as in the blocking form.
            RaiseEvent JK_pobierz_elementy_wydruku_deklaracji_paginationCompleted(Me, New JK_pobierz_elementy_wydruku_deklaracji_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' No RequestElementName is given, so the wrapper element of the request takes the method's
    ''' name by default; renaming the method changes the message the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_limitow_nieobecnosci_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_limitow_nieobecnosci_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Every argument is sent as text with no parsing or checking on this side; the service
        ' receives the strings exactly as given.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_limitow_nieobecnosci_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' If the service returns no value, the cast yields Nothing rather than throwing.
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Forwards to the overload below with a Nothing userState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_limitow_nieobecnosci_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_limitow_nieobecnosci_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_limitow_nieobecnosci_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' After the first async call of this operation, the delegate already stored is reused.
        If (Me.JK_pobierz_liste_limitow_nieobecnosci_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_limitow_nieobecnosci_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_limitow_nieobecnosci_paginationOperationCompleted
        End If
        ' The operation name here must match the blocking function's name, because InvokeAsync
        ' resolves the method in the same way as Invoke.
        Me.InvokeAsync("JK_pobierz_liste_limitow_nieobecnosci_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_limitow_nieobecnosci_paginationOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_liste_limitow_nieobecnosci_paginationOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the outcome of the request is dropped, including any error.
        If (Not (Me.JK_pobierz_liste_limitow_nieobecnosci_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The same four values that InvokeCompletedEventArgs exposes are copied into the typed
            ' args in their constructor order: results, error, cancelled flag, user state.
            RaiseEvent JK_pobierz_liste_limitow_nieobecnosci_paginationCompleted(Me, New JK_pobierz_liste_limitow_nieobecnosci_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI ends with the method name, as for every operation here; the server dispatches
    ''' on that action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_limitow_pracownika_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_limitow_pracownika_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The string and the array follow the common six-argument pattern; a mismatch in count or
        ' order between this array and the parameters would send the wrong element values.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_limitow_pracownika_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_liste_limitow_pracownika_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Starts the request with userState Nothing.
        Me.JK_pobierz_liste_limitow_pracownika_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_limitow_pracownika_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The stored delegate is set only once for this operation.
        If (Me.JK_pobierz_liste_limitow_pracownika_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_limitow_pracownika_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_limitow_pracownika_paginationOperationCompleted
        End If
        Me.InvokeAsync("JK_pobierz_liste_limitow_pracownika_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_limitow_pracownika_paginationOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_liste_limitow_pracownika_paginationOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the request started still receive the event, because this check
        ' runs only when the request completes.
        If (Not (Me.JK_pobierz_liste_limitow_pracownika_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_limitow_pracownika_paginationCompleted(Me, New JK_pobierz_liste_limitow_pracownika_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation has a different shape: three string arguments and no listing parameters, with
    ''' the same namespaces and message style as the others.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_daty_limitow_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_daty_limitow_pracownika(ByVal _PLN_PraId As String, ByVal _PLN_LnbId As String, ByVal _KEY As String) As String
        ' The array holds exactly three elements, in the same order as the parameters, so the
        ' request contains three elements in that order.
        Dim results() As Object = Me.Invoke("JK_pobierz_daty_limitow_pracownika", New Object() {_PLN_PraId, _PLN_LnbId, _KEY})
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Same as the four-argument overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_daty_limitow_pracownikaAsync(ByVal _PLN_PraId As String, ByVal _PLN_LnbId As String, ByVal _KEY As String)
        Me.JK_pobierz_daty_limitow_pracownikaAsync(_PLN_PraId, _PLN_LnbId, _KEY, Nothing)
    End Sub

    ''' <summary>
    ''' The argument list is shorter than the listing calls, but the async pattern is the same:
    ''' store the delegate once, then start the request.
    ''' </summary>
    Public Overloads Sub JK_pobierz_daty_limitow_pracownikaAsync(ByVal _PLN_PraId As String, ByVal _PLN_LnbId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_daty_limitow_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_pobierz_daty_limitow_pracownikaOperationCompleted = AddressOf Me.OnJK_pobierz_daty_limitow_pracownikaOperationCompleted
        End If
        ' The array must match the one the blocking function builds, or the two forms would send
        ' different requests.
        Me.InvokeAsync("JK_pobierz_daty_limitow_pracownika", New Object() {_PLN_PraId, _PLN_LnbId, _KEY}, Me.JK_pobierz_daty_limitow_pracownikaOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_daty_limitow_pracownikaOperationCompleted(ByVal arg As Object)
        ' The completion event is raised only when a handler is attached.
        If (Not (Me.JK_pobierz_daty_limitow_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results array is passed on unchanged, so a handler reads the reply from it
            ' the same way the blocking function reads results(0).
            RaiseEvent JK_pobierz_daty_limitow_pracownikaCompleted(Me, New JK_pobierz_daty_limitow_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Another paged listing operation with the common six-string argument shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_przyczyn_zwolnienia_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_przyczyn_zwolnienia_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The same name-and-array contract as the other blocking calls applies: the name must
        ' match the function and the array must follow parameter order.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_przyczyn_zwolnienia_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_liste_przyczyn_zwolnienia_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with a Nothing userState.
        Me.JK_pobierz_liste_przyczyn_zwolnienia_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_przyczyn_zwolnienia_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_przyczyn_zwolnienia_paginationOperationCompleted Is Nothing) Then
            ' The delegate is created once and kept for later calls.
            Me.JK_pobierz_liste_przyczyn_zwolnienia_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_przyczyn_zwolnienia_paginationOperationCompleted
        End If
        ' The request starts in the background; the result is delivered only to handlers of the
        ' matching completion event.
        Me.InvokeAsync("JK_pobierz_liste_przyczyn_zwolnienia_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_przyczyn_zwolnienia_paginationOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_liste_przyczyn_zwolnienia_paginationOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the result is not delivered anywhere.
        If (Not (Me.JK_pobierz_liste_przyczyn_zwolnienia_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An error from the request is delivered in the event args, not thrown.
            RaiseEvent JK_pobierz_liste_przyczyn_zwolnienia_paginationCompleted(Me, New JK_pobierz_liste_przyczyn_zwolnienia_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This operation takes only two arguments, so it has no column, sort or range strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_skladki_firma_ZUS", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_skladki_firma_ZUS(ByVal _Warunek As String, ByVal _KEY As String) As String
        ' The two-element array must keep _Warunek first and _KEY second to match the request
        ' elements.
        Dim results() As Object = Me.Invoke("JK_pobierz_skladki_firma_ZUS", New Object() {_Warunek, _KEY})
        ' The reply is read from index zero, as in every other blocking call here.
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_skladki_firma_ZUSAsync(ByVal _Warunek As String, ByVal _KEY As String)
        ' Forwards with a Nothing userState.
        Me.JK_pobierz_skladki_firma_ZUSAsync(_Warunek, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_skladki_firma_ZUSAsync(ByVal _Warunek As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created only on the first async call.
        If (Me.JK_pobierz_skladki_firma_ZUSOperationCompleted Is Nothing) Then
            Me.JK_pobierz_skladki_firma_ZUSOperationCompleted = AddressOf Me.OnJK_pobierz_skladki_firma_ZUSOperationCompleted
        End If
        ' The argument array mirrors the blocking function's two-element array.
        Me.InvokeAsync("JK_pobierz_skladki_firma_ZUS", New Object() {_Warunek, _KEY}, Me.JK_pobierz_skladki_firma_ZUSOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_skladki_firma_ZUSOperationCompleted(ByVal arg As Object)
        ' The result is dropped when no handler is attached.
        If (Not (Me.JK_pobierz_skladki_firma_ZUSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args carry results, error, cancel flag and user state in this order.
            RaiseEvent JK_pobierz_skladki_firma_ZUSCompleted(Me, New JK_pobierz_skladki_firma_ZUSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' A paged listing operation with its own action URI; the binding is otherwise the same as the
    ''' other listing operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_deklaracji_PIT4_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_PIT4_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The name string and the argument order follow the same contract as the other blocking
        ' calls.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_PIT4_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_liste_deklaracji_PIT4_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with a Nothing userState.
        Me.JK_pobierz_liste_deklaracji_PIT4_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_deklaracji_PIT4_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_deklaracji_PIT4_paginationOperationCompleted Is Nothing) Then
            ' The delegate for this operation is set up on the first async call.
            Me.JK_pobierz_liste_deklaracji_PIT4_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_PIT4_paginationOperationCompleted
        End If
        ' The request runs in the background, and the outcome arrives through the stored delegate.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_PIT4_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_PIT4_paginationOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_liste_deklaracji_PIT4_paginationOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, nothing is raised.
        If (Not (Me.JK_pobierz_liste_deklaracji_PIT4_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure is passed on in Error rather than thrown.
            RaiseEvent JK_pobierz_liste_deklaracji_PIT4_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_PIT4_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' A paged listing operation whose action URI and name differ from the previous one only in
    ''' their operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_deklaracji_PIT8_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_PIT8_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The arguments are serialized in array order as the request elements.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_PIT8_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_liste_deklaracji_PIT8_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with a Nothing userState.
        Me.JK_pobierz_liste_deklaracji_PIT8_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_deklaracji_PIT8_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_deklaracji_PIT8_paginationOperationCompleted Is Nothing) Then
            ' The same lazy delegate assignment as the other operations.
            Me.JK_pobierz_liste_deklaracji_PIT8_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_PIT8_paginationOperationCompleted
        End If
        ' The blocking and async forms send the same six-element array.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_PIT8_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_PIT8_paginationOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_liste_deklaracji_PIT8_paginationOperationCompleted(ByVal arg As Object)
        ' The result is dropped if no handler is attached.
        If (Not (Me.JK_pobierz_liste_deklaracji_PIT8_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cancel flag and the user state are passed on so handlers can tell which request
            ' ended and how.
            RaiseEvent JK_pobierz_liste_deklaracji_PIT8_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_PIT8_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The action URI is split across two lines with a string concatenation; the compiler joins it
    ''' into one constant, and the joined text must equal the full operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_pagina"& _
        "tion", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The name string here is not split and must match the function name exactly for Invoke to
        ' find the attribute.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards with a Nothing userState.
        Me.JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationOperationCompleted Is Nothing) Then
            ' The delegate for this operation is created on the first async call and reused
            ' afterwards.
            Me.JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationOperationCompleted
        End If
        ' The request starts in the background, and the outcome is reported through the stored
        ' delegate.
        Me.InvokeAsync("JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationOperationCompleted, userState)
    End Sub

    Private Sub OnJK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome is discarded.
        If (Not (Me.JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw results array; the reply string is its first element.
            RaiseEvent JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationCompleted(Me, New JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The last paged listing operation, with the same six-string argument shape and binding as the
    ''' others.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_dodatkow_per_pracownik_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_dodatkow_per_pracownik_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The name string must match the function name, and the array must keep parameter order.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_dodatkow_per_pracownik_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The reply at index zero is converted to a String; Nothing stays Nothing.
        Return CType(results(0),String)
    End Function

    Public Overloads Sub JK_pobierz_liste_dodatkow_per_pracownik_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards to the overload below with userState Nothing.
        Me.JK_pobierz_liste_dodatkow_per_pracownik_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub

    Public Overloads Sub JK_pobierz_liste_dodatkow_per_pracownik_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is stored on the first async call of this operation and reused by every
        ' later one.
        If (Me.JK_pobierz_liste_dodatkow_per_pracownik_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_dodatkow_per_pracownik_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_dodatkow_per_pracownik_paginationOperationCompleted
        End If
        ' InvokeAsync returns at once and reports the outcome only by calling the delegate stored
        ' just above.
        Me.InvokeAsync("JK_pobierz_liste_dodatkow_per_pracownik_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_dodatkow_per_pracownik_paginationOperationCompleted, userState)
    End Sub

End Class
