' Implements part of a SOAP client proxy, built on SoapHttpClientProtocol. Each remote operation
' gets a blocking call and an event-based asynchronous pair, and both go through the inherited
' Invoke and InvokeAsync. A blocking method puts its string arguments into an object array in
' declared order, sends it, and returns element 0 of the reply as String. An asynchronous call
' creates a callback delegate the first time and keeps it in a field for that operation, then
' starts the request. When the request finishes, that callback turns the library's
' InvokeCompletedEventArgs into a typed completion event. The arguments are passed through with no
' local check, so empty or Nothing strings are sent to the server as they are.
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
    Public Overloads Sub JK_pobierz_liste_deklaracji_VAT7_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The callback delegate is built on the first asynchronous call and kept in the field, so
        ' later calls reuse it instead of allocating a new delegate. The Is Nothing test is what
        ' limits its creation.
        If (Me.JK_pobierz_liste_deklaracji_VAT7_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_deklaracji_VAT7_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_VAT7_paginationOperationCompleted
        End If
        ' The operation name must match a method on this proxy that carries the SOAP attribute,
        ' because InvokeAsync reads that method's metadata to build the message. The array must
        ' list the six values in that method's parameter order. userState comes back unchanged in
        ' the completion arguments.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_VAT7_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_VAT7_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the request finishes, whether it succeeded, failed or was cancelled. By default
    ''' the library posts it to the synchronization context that was current when InvokeAsync was
    ''' called, so in a UI application subscribers run on the UI thread.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_deklaracji_VAT7_paginationOperationCompleted(ByVal arg As Object)
        ' Reads the backing field that Visual Basic generates for the event. When nobody has
        ' subscribed, the outcome is dropped and no arguments object is built.
        If (Not (Me.JK_pobierz_liste_deklaracji_VAT7_paginationCompletedEvent) Is Nothing) Then
            ' The library passes its InvokeCompletedEventArgs as a plain Object, so this cast only
            ' recovers the real type. Any other object here would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they are, so a failed or
            ' cancelled request still raises the event. Subscribers must check Error and Cancelled
            ' before relying on the result.
            RaiseEvent JK_pobierz_liste_deklaracji_VAT7_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_VAT7_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_deklaracji_VAT_UE_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_VAT_UE_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Blocks until the reply arrives. Invoke finds the attributed method by this name and
        ' serializes the six strings as wrapped literal elements. On a SOAP fault or transport
        ' error it throws instead of returning. For example, _Od "0" and _Ile "50" are sent as
        ' those two strings, since every argument here is a String.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_VAT_UE_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' The reply array holds the return value at index 0. If that element is Nothing, CType
        ' passes Nothing through and the method returns Nothing rather than throwing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_deklaracji_VAT_UE_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Convenience overload that passes Nothing as userState. Without a token, the caller
        ' cannot tell two pending calls of this operation apart in the handler, or cancel one of
        ' them on its own through CancelAsync.
        Me.JK_pobierz_liste_deklaracji_VAT_UE_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_deklaracji_VAT_UE_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Same lazy set-up as the other operations. Each operation owns its own delegate field, so
        ' the callbacks of different operations share no state.
        If (Me.JK_pobierz_liste_deklaracji_VAT_UE_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_deklaracji_VAT_UE_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_VAT_UE_paginationOperationCompleted
        End If
        ' Starts the request and returns at once. Network and SOAP errors are not thrown here;
        ' they arrive later through the Error property of the completion arguments.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_VAT_UE_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_VAT_UE_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_deklaracji_VAT_UE_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_deklaracji_VAT_UE_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments object wraps the library's Results array. The string reply sits
            ' at element 0, the same position the blocking method reads.
            RaiseEvent JK_pobierz_liste_deklaracji_VAT_UE_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_VAT_UE_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_deklaracji_VAT_7_UE_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_deklaracji_VAT_7_UE_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Same six-value request shape as the other paginated calls. The order _Kolumny, _Warunek,
        ' _Sortowanie, _Od, _Ile, _KEY must stay aligned with the parameter list above, because
        ' array positions, not names, are mapped to parameters.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_deklaracji_VAT_7_UE_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Invoke deserializes the reply using this method's declared return type, so element 0
        ' arrives as a String or Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_deklaracji_VAT_7_UE_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards to the seven-argument overload, so the request logic for this operation lives
        ' in one place.
        Me.JK_pobierz_liste_deklaracji_VAT_7_UE_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_deklaracji_VAT_7_UE_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_deklaracji_VAT_7_UE_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_deklaracji_VAT_7_UE_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_deklaracji_VAT_7_UE_paginationOperationCompleted
        End If
        ' The delegate passed here is the field checked just above, so it is set by the time the
        ' request starts.
        Me.InvokeAsync("JK_pobierz_liste_deklaracji_VAT_7_UE_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_deklaracji_VAT_7_UE_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_deklaracji_VAT_7_UE_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_deklaracji_VAT_7_UE_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new arguments object is created for each completion, so handlers of different
            ' calls share nothing through it.
            RaiseEvent JK_pobierz_liste_deklaracji_VAT_7_UE_paginationCompleted(Me, New JK_pobierz_liste_deklaracji_VAT_7_UE_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_pracownikow_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_pracownikow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Paginated counterpart of JK_pobierz_liste_pracownikow. It differs only by the _Od and
        ' _Ile values, which are sent between _Sortowanie and _KEY.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_pracownikow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_pracownikow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Passing Nothing for userState is allowed; the completion arguments then carry Nothing in
        ' UserState.
        Me.JK_pobierz_liste_pracownikow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_pracownikow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' If the handler method is renamed, this AddressOf must change with it. The handler keeps
        ' the single Object parameter that the callback delegate expects.
        If (Me.JK_pobierz_liste_pracownikow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_pracownikow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_pracownikow_paginationOperationCompleted
        End If
        ' The six values are captured into the array when this line runs, so changing the caller's
        ' variables afterwards does not alter the request in flight.
        Me.InvokeAsync("JK_pobierz_liste_pracownikow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_pracownikow_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_pracownikow_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_pracownikow_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent passes Me as sender, so a handler shared by several proxy instances can
            ' tell which one finished.
            RaiseEvent JK_pobierz_liste_pracownikow_paginationCompleted(Me, New JK_pobierz_liste_pracownikow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_pracownikow", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_pracownikow(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Non-paginated variant: only four values are sent, and any limit on result size is left
        ' to the server. The array length must match the four declared parameters of this method.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_pracownikow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' Returns the server's reply string unchanged; any parsing is left to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_pracownikowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_pracownikowAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_pracownikowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_pracownikowOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_pracownikowOperationCompleted = AddressOf Me.OnJK_pobierz_liste_pracownikowOperationCompleted
        End If
        ' The name passed to InvokeAsync is the blocking method's name, so both paths share the
        ' SOAP action and namespaces from its attribute.
        Me.InvokeAsync("JK_pobierz_liste_pracownikow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_pracownikowOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_pracownikowOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_pracownikowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_pracownikowCompleted(Me, New JK_pobierz_liste_pracownikowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_etaty_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_etaty_pracownika(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Four-value request like JK_pobierz_liste_pracownikow. Invoke blocks the calling thread,
        ' so calling it from a UI thread freezes the interface until the server answers or the
        ' inherited Timeout elapses.
        Dim results() As Object = Me.Invoke("JK_pobierz_etaty_pracownika", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_etaty_pracownikaAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_etaty_pracownikaAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_etaty_pracownikaAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_etaty_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_pobierz_etaty_pracownikaOperationCompleted = AddressOf Me.OnJK_pobierz_etaty_pracownikaOperationCompleted
        End If
        ' Calling this again before the first request completes starts a second request. Give each
        ' call a distinct userState to match results to calls.
        Me.InvokeAsync("JK_pobierz_etaty_pracownika", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_etaty_pracownikaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_etaty_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_etaty_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event fires once per finished request, including failed and cancelled
            ' ones.
            RaiseEvent JK_pobierz_etaty_pracownikaCompleted(Me, New JK_pobierz_etaty_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_etaty_pracownika_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_etaty_pracownika_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Paginated form of JK_pobierz_etaty_pracownika. _Od and _Ile are inserted before _KEY,
        ' which keeps _KEY last in every request array of this class.
        Dim results() As Object = Me.Invoke("JK_pobierz_etaty_pracownika_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_etaty_pracownika_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_etaty_pracownika_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_etaty_pracownika_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_etaty_pracownika_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_etaty_pracownika_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_etaty_pracownika_paginationOperationCompleted
        End If
        ' userState travels with the request and is also the value CancelAsync expects in order to
        ' abort this particular call.
        Me.InvokeAsync("JK_pobierz_etaty_pracownika_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_etaty_pracownika_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_etaty_pracownika_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_etaty_pracownika_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Error is forwarded without being thrown, so an exception from the request
            ' appears only in the event arguments. If no handler is attached, this code reports it
            ' nowhere.
            RaiseEvent JK_pobierz_etaty_pracownika_paginationCompleted(Me, New JK_pobierz_etaty_pracownika_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_list_plac_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_list_plac_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Every argument, including _Od and _Ile, travels as text, so the caller formats any
        ' number before the call. For example, _Od "100" and _Ile "25" are sent as those exact
        ' strings.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_list_plac_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_list_plac_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_list_plac_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_list_plac_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_list_plac_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_list_plac_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_list_plac_paginationOperationCompleted
        End If
        ' The array is rebuilt on every call, so concurrent calls of this operation do not share
        ' argument storage.
        Me.InvokeAsync("JK_pobierz_liste_list_plac_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_list_plac_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_list_plac_paginationOperationCompleted(ByVal arg As Object)
        ' Handlers are detected through the event's backing field, whose name Visual Basic forms
        ' by appending Event to the event name.
        If (Not (Me.JK_pobierz_liste_list_plac_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_list_plac_paginationCompleted(Me, New JK_pobierz_liste_list_plac_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_list_plac", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_list_plac(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Four-value request like the other non-paginated lists; only the operation name
        ' distinguishes it from JK_pobierz_liste_pracownikow.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_list_plac", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_list_placAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_list_placAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_list_placAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_list_placOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_list_placOperationCompleted = AddressOf Me.OnJK_pobierz_liste_list_placOperationCompleted
        End If
        ' The same delegate instance is passed for every call of this operation, so the only
        ' per-call distinction is userState.
        Me.InvokeAsync("JK_pobierz_liste_list_plac", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_list_placOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_list_placOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_list_placCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_list_placCompleted(Me, New JK_pobierz_liste_list_placCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_wyplat_pracownikow", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_wyplat_pracownikow(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Blocking request with four values. A SOAP fault returned by the server reaches the
        ' caller as a SoapException thrown from Invoke.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_wyplat_pracownikow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_wyplat_pracownikowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_wyplat_pracownikowAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_wyplat_pracownikowAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_wyplat_pracownikowOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_wyplat_pracownikowOperationCompleted = AddressOf Me.OnJK_pobierz_liste_wyplat_pracownikowOperationCompleted
        End If
        ' Mirrors the blocking method above with the same four values in the same order, so both
        ' paths send identical request bodies.
        Me.InvokeAsync("JK_pobierz_liste_wyplat_pracownikow", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_wyplat_pracownikowOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_wyplat_pracownikowOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_wyplat_pracownikowCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The arguments object is built only after the handler check, so unobserved
            ' completions cost no allocation.
            RaiseEvent JK_pobierz_liste_wyplat_pracownikowCompleted(Me, New JK_pobierz_liste_wyplat_pracownikowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_elementy_wyplaty_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_elementy_wyplaty_pracownika(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _KEY As String) As String
        ' Only three values are sent here. There is no _Sortowanie, so this request carries
        ' _Kolumny, _Warunek and _KEY in that order.
        Dim results() As Object = Me.Invoke("JK_pobierz_elementy_wyplaty_pracownika", New Object() {_Kolumny, _Warunek, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_wyplaty_pracownikaAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _KEY As String)
        ' Forwards to the full overload with Nothing as userState, keeping the three-value shape.
        Me.JK_pobierz_elementy_wyplaty_pracownikaAsync(_Kolumny, _Warunek, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_elementy_wyplaty_pracownikaAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_elementy_wyplaty_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_pobierz_elementy_wyplaty_pracownikaOperationCompleted = AddressOf Me.OnJK_pobierz_elementy_wyplaty_pracownikaOperationCompleted
        End If
        ' The array has three elements to match the three declared parameters of the blocking
        ' method named in the first argument.
        Me.InvokeAsync("JK_pobierz_elementy_wyplaty_pracownika", New Object() {_Kolumny, _Warunek, _KEY}, Me.JK_pobierz_elementy_wyplaty_pracownikaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_elementy_wyplaty_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_elementy_wyplaty_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments class receives the four library values in this order: results,
            ' error, cancelled flag, user state.
            RaiseEvent JK_pobierz_elementy_wyplaty_pracownikaCompleted(Me, New JK_pobierz_elementy_wyplaty_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_nieobecnosci_pracownikow_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_pobierz_liste_nieobecnosci_pracownikow_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Paginated request; like every other operation in this class, it returns a single string
        ' taken from element 0 of the reply.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_nieobecnosci_pracownikow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_nieobecnosci_pracownikow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_nieobecnosci_pracownikow_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_pobierz_liste_nieobecnosci_pracownikow_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted
        End If
        ' Completion comes back through
        ' OnJK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted below, which
        ' turns it into the typed event.
        Me.InvokeAsync("JK_pobierz_liste_nieobecnosci_pracownikow_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted(ByVal arg As Object)
        ' The event is raised only if at least one handler is attached when the request completes;
        ' subscribing later does not replay a finished result.
        If (Not (Me.JK_pobierz_liste_nieobecnosci_pracownikow_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_nieobecnosci_pracownikow_paginationCompleted(Me, New JK_pobierz_liste_nieobecnosci_pracownikow_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
