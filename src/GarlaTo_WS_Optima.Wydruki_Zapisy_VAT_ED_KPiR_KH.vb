' Exposes the remote SOAP operations of one web service as methods on the proxy, each sending only
' strings and returning the string from the reply. Most operations come in three forms: a blocking
' function that calls Invoke and unwraps element zero of the result array, an Async overload that
' forwards Nothing as userState, and an Async overload that lazily binds a per-operation
' completion callback and calls InvokeAsync. The callback converts the base class's
' InvokeCompletedEventArgs into an operation-specific args object and raises the matching
' Completed event. The name string passed to Invoke and InvokeAsync, the SOAP action in the
' attribute and the order of the argument array must stay in step with the method signature,
' because the base class serializes arguments by position against that method.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Wydruk_Spis", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Wydruk_Spis(ByVal _Warunek As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Invoke looks up the operation by this method name in the proxy's own metadata,
        ' serializes the four arguments in declared order as a wrapped literal request, and blocks
        ' until the reply arrives. A SOAP fault or transport failure surfaces as an exception, not
        ' as a return value, so callers needing to survive a failed request must catch it here.
        Dim results() As Object = Me.Invoke("JK_Wydruk_Spis", New Object() {_Warunek, _Od, _Ile, _KEY})
        ' The reply is unwrapped into an array whose element zero holds the operation's return
        ' value; CType turns it into a String, and an absent result element comes back as Nothing
        ' rather than raising an error.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_Wydruk_SpisAsync(ByVal _Warunek As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        ' Forwards Nothing as userState, so completions started through this overload cannot be
        ' told apart by their event arguments when several run at once.
        Me.JK_Wydruk_SpisAsync(_Warunek, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_Wydruk_SpisAsync(ByVal _Warunek As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created on first use and cached in this field, so later calls reuse one
        ' callback instead of allocating a new delegate each time.
        If (Me.JK_Wydruk_SpisOperationCompleted Is Nothing) Then
            Me.JK_Wydruk_SpisOperationCompleted = AddressOf Me.OnJK_Wydruk_SpisOperationCompleted
        End If
        ' InvokeAsync returns at once and reports through the cached callback. userState comes
        ' back unchanged in the completion arguments, and a non-Nothing userState must be unique
        ' among operations still pending on this proxy, or the base class throws
        ' InvalidOperationException.
        Me.InvokeAsync("JK_Wydruk_Spis", New Object() {_Warunek, _Od, _Ile, _KEY}, Me.JK_Wydruk_SpisOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion notice for this operation; InvokeAsync posts it through
    ''' the asynchronous-operation context captured when the call started, so in a UI application it
    ''' arrives on the thread that made the call.
    ''' </summary>
    Private Sub OnJK_Wydruk_SpisOperationCompleted(ByVal arg As Object)
        ' JK_Wydruk_SpisCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' JK_Wydruk_SpisCompleted event; with no subscriber, the result, any error and the cancel
        ' flag are dropped without notice.
        If (Not (Me.JK_Wydruk_SpisCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds for
            ' calls started by the overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed into the operation-specific args;
            ' subscribers should check Error and Cancelled before relying on the result.
            RaiseEvent JK_Wydruk_SpisCompleted(Me, New JK_Wydruk_SpisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Sprawdz_Cron", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Sprawdz_Cron(ByVal _Cron_ID As String, ByVal _Cron_KEY As String, ByVal _KEY As String) As String
        ' Arguments go out as _Cron_ID, _Cron_KEY, _KEY. Since all three are String, swapping two
        ' entries in this array would still compile but would send each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("JK_Sprawdz_Cron", New Object() {_Cron_ID, _Cron_KEY, _KEY})
        ' Element zero of the reply is the only value read; any further out values the reply might
        ' carry would be ignored.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_Sprawdz_CronAsync(ByVal _Cron_ID As String, ByVal _Cron_KEY As String, ByVal _KEY As String)
        ' Delegates to the stateful overload with Nothing, keeping one place where the callback is
        ' bound and the request is started.
        Me.JK_Sprawdz_CronAsync(_Cron_ID, _Cron_KEY, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_Sprawdz_CronAsync(ByVal _Cron_ID As String, ByVal _Cron_KEY As String, ByVal _KEY As String, ByVal userState As Object)
        ' Each operation has its own cached delegate field, which is how a completion is routed
        ' back to the handler and event of the operation that started it.
        If (Me.JK_Sprawdz_CronOperationCompleted Is Nothing) Then
            Me.JK_Sprawdz_CronOperationCompleted = AddressOf Me.OnJK_Sprawdz_CronOperationCompleted
        End If
        ' The argument array here must match the one built by the blocking JK_Sprawdz_Cron,
        ' because both are serialized against the same method signature.
        Me.InvokeAsync("JK_Sprawdz_Cron", New Object() {_Cron_ID, _Cron_KEY, _KEY}, Me.JK_Sprawdz_CronOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_Sprawdz_CronOperationCompleted(ByVal arg As Object)
        ' Raising only when a handler is attached avoids building an args object nobody will read.
        If (Not (Me.JK_Sprawdz_CronCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_Sprawdz_CronCompleted(Me, New JK_Sprawdz_CronCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_zapis_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_zapis_VAT(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _JSON_KwotyDod As String, ByVal _JSON_Platnosci As String, ByVal _KEY As String) As String
        ' Five strings are sent: _JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, then
        ' _KEY. Nothing but position ties each value to its request element, so reordering
        ' parameters requires reordering this array too.
        Dim results() As Object = Me.Invoke("JK_dodaj_zapis_VAT", New Object() {_JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_zapis_VATAsync(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _JSON_KwotyDod As String, ByVal _JSON_Platnosci As String, ByVal _KEY As String)
        ' Same forwarding pattern: userState is Nothing, so concurrent calls through this overload
        ' share no distinguishing token.
        Me.JK_dodaj_zapis_VATAsync(_JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_zapis_VATAsync(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _JSON_KwotyDod As String, ByVal _JSON_Platnosci As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy binding of this operation's own completion delegate, done once per proxy instance.
        If (Me.JK_dodaj_zapis_VATOperationCompleted Is Nothing) Then
            Me.JK_dodaj_zapis_VATOperationCompleted = AddressOf Me.OnJK_dodaj_zapis_VATOperationCompleted
        End If
        ' The operation name string must equal the function name exactly; the base class uses it
        ' to find the method whose attribute and parameters describe the request.
        Me.InvokeAsync("JK_dodaj_zapis_VAT", New Object() {_JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, _KEY}, Me.JK_dodaj_zapis_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_zapis_VATOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_zapis_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args are specific to JK_dodaj_zapis_VAT, so subscribers of other
            ' operations never see this result.
            RaiseEvent JK_dodaj_zapis_VATCompleted(Me, New JK_dodaj_zapis_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_dodaj_zapis_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_JSON_dodaj_zapis_VAT(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _JSON_KwotyDod As String, ByVal _JSON_Platnosci As String, ByVal _KEY As String) As String
        ' Same parameter list as JK_dodaj_zapis_VAT, yet the name string and the SOAP action in
        ' the attribute select a different remote operation; only those strings tell the server
        ' which one is meant, so the two methods must not be merged or have their names swapped.
        Dim results() As Object = Me.Invoke("JK_JSON_dodaj_zapis_VAT", New Object() {_JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_dodaj_zapis_VATAsync(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _JSON_KwotyDod As String, ByVal _JSON_Platnosci As String, ByVal _KEY As String)
        ' Forwards Nothing as userState to the stateful overload.
        Me.JK_JSON_dodaj_zapis_VATAsync(_JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_dodaj_zapis_VATAsync(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _JSON_KwotyDod As String, ByVal _JSON_Platnosci As String, ByVal _KEY As String, ByVal userState As Object)
        ' The cached field is checked for Nothing so the delegate is bound once, regardless of how
        ' many calls are started.
        If (Me.JK_JSON_dodaj_zapis_VATOperationCompleted Is Nothing) Then
            Me.JK_JSON_dodaj_zapis_VATOperationCompleted = AddressOf Me.OnJK_JSON_dodaj_zapis_VATOperationCompleted
        End If
        ' Starts the request under the name JK_JSON_dodaj_zapis_VAT, distinct from the
        ' similar-looking JK_dodaj_zapis_VAT call above.
        Me.InvokeAsync("JK_JSON_dodaj_zapis_VAT", New Object() {_JSON_Nag, _JSON_Elem, _JSON_KwotyDod, _JSON_Platnosci, _KEY}, Me.JK_JSON_dodaj_zapis_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_dodaj_zapis_VATOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completion is discarded, including any error from the server.
        If (Not (Me.JK_JSON_dodaj_zapis_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors reach subscribers only through the Error value carried in these args, never
            ' as an exception on the calling thread.
            RaiseEvent JK_JSON_dodaj_zapis_VATCompleted(Me, New JK_JSON_dodaj_zapis_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_zapis_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_zapis_VAT(ByVal _VaN_VaNID As String, ByVal _KEY As String) As String
        ' Takes a single identifier string plus _KEY; the identifier is passed through unchanged,
        ' so any parsing or validation happens on the server.
        Dim results() As Object = Me.Invoke("JK_usun_zapis_VAT", New Object() {_VaN_VaNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_zapis_VATAsync(ByVal _VaN_VaNID As String, ByVal _KEY As String)
        ' userState Nothing: the completion event is still raised, but with no caller token.
        Me.JK_usun_zapis_VATAsync(_VaN_VaNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_zapis_VATAsync(ByVal _VaN_VaNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Binds this operation's completion delegate once and reuses it.
        If (Me.JK_usun_zapis_VATOperationCompleted Is Nothing) Then
            Me.JK_usun_zapis_VATOperationCompleted = AddressOf Me.OnJK_usun_zapis_VATOperationCompleted
        End If
        ' The two-element array must keep _VaN_VaNID first and _KEY second to match the method
        ' signature.
        Me.InvokeAsync("JK_usun_zapis_VAT", New Object() {_VaN_VaNID, _KEY}, Me.JK_usun_zapis_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_zapis_VATOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_zapis_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base results into JK_usun_zapis_VATCompletedEventArgs for subscribers of
            ' this event.
            RaiseEvent JK_usun_zapis_VATCompleted(Me, New JK_usun_zapis_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_ksieguj_VAT_do_KH", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_ksieguj_VAT_do_KH(ByVal _rejestr_Z_S As String, ByVal _DataKs As String, ByVal _VaN_VaNId As String, ByVal _SKN_SKNID As String, ByVal _KEY As String) As String
        ' All five values travel as strings; _DataKs is not converted or checked here, so its
        ' format is whatever the caller puts in it, and order must stay _rejestr_Z_S, _DataKs,
        ' _VaN_VaNId, _SKN_SKNID, _KEY.
        Dim results() As Object = Me.Invoke("JK_ksieguj_VAT_do_KH", New Object() {_rejestr_Z_S, _DataKs, _VaN_VaNId, _SKN_SKNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_ksieguj_VAT_do_KHAsync(ByVal _rejestr_Z_S As String, ByVal _DataKs As String, ByVal _VaN_VaNId As String, ByVal _SKN_SKNID As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_ksieguj_VAT_do_KHAsync(_rejestr_Z_S, _DataKs, _VaN_VaNId, _SKN_SKNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_ksieguj_VAT_do_KHAsync(ByVal _rejestr_Z_S As String, ByVal _DataKs As String, ByVal _VaN_VaNId As String, ByVal _SKN_SKNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy, once-per-instance binding of this operation's callback.
        If (Me.JK_ksieguj_VAT_do_KHOperationCompleted Is Nothing) Then
            Me.JK_ksieguj_VAT_do_KHOperationCompleted = AddressOf Me.OnJK_ksieguj_VAT_do_KHOperationCompleted
        End If
        ' Same five-argument order as the blocking JK_ksieguj_VAT_do_KH, which must be kept
        ' identical.
        Me.InvokeAsync("JK_ksieguj_VAT_do_KH", New Object() {_rejestr_Z_S, _DataKs, _VaN_VaNId, _SKN_SKNID, _KEY}, Me.JK_ksieguj_VAT_do_KHOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_ksieguj_VAT_do_KHOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_ksieguj_VAT_do_KHCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion args carry the server's string result or the error, plus the cancel flag
            ' and userState.
            RaiseEvent JK_ksieguj_VAT_do_KHCompleted(Me, New JK_ksieguj_VAT_do_KHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_ksieguj_VAT_do_KPiR", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_ksieguj_VAT_do_KPiR(ByVal _VaN_VaNID As String, ByVal _KEY As String) As String
        ' Sends one identifier and _KEY; the reply string is returned without interpretation.
        Dim results() As Object = Me.Invoke("JK_ksieguj_VAT_do_KPiR", New Object() {_VaN_VaNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_ksieguj_VAT_do_KPiRAsync(ByVal _VaN_VaNID As String, ByVal _KEY As String)
        ' Nothing is passed as userState.
        Me.JK_ksieguj_VAT_do_KPiRAsync(_VaN_VaNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_ksieguj_VAT_do_KPiRAsync(ByVal _VaN_VaNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' The cached delegate is bound only if the field is still empty.
        If (Me.JK_ksieguj_VAT_do_KPiROperationCompleted Is Nothing) Then
            Me.JK_ksieguj_VAT_do_KPiROperationCompleted = AddressOf Me.OnJK_ksieguj_VAT_do_KPiROperationCompleted
        End If
        ' Starts JK_ksieguj_VAT_do_KPiR without blocking; completion arrives through
        ' OnJK_ksieguj_VAT_do_KPiROperationCompleted.
        Me.InvokeAsync("JK_ksieguj_VAT_do_KPiR", New Object() {_VaN_VaNID, _KEY}, Me.JK_ksieguj_VAT_do_KPiROperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_ksieguj_VAT_do_KPiROperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_ksieguj_VAT_do_KPiRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached to JK_ksieguj_VAT_do_KPiRCompleted.
            RaiseEvent JK_ksieguj_VAT_do_KPiRCompleted(Me, New JK_ksieguj_VAT_do_KPiRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_zapis_ED", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_zapis_ED(ByVal _JSON_Nag As String, ByVal _JSON_KwotyDod As String, ByVal _KEY As String) As String
        ' Three strings, ordered _JSON_Nag, _JSON_KwotyDod, _KEY; unlike the VAT calls there is no
        ' element or payment argument.
        Dim results() As Object = Me.Invoke("JK_dodaj_zapis_ED", New Object() {_JSON_Nag, _JSON_KwotyDod, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_zapis_EDAsync(ByVal _JSON_Nag As String, ByVal _JSON_KwotyDod As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_dodaj_zapis_EDAsync(_JSON_Nag, _JSON_KwotyDod, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_zapis_EDAsync(ByVal _JSON_Nag As String, ByVal _JSON_KwotyDod As String, ByVal _KEY As String, ByVal userState As Object)
        ' Binds this operation's completion delegate on first use.
        If (Me.JK_dodaj_zapis_EDOperationCompleted Is Nothing) Then
            Me.JK_dodaj_zapis_EDOperationCompleted = AddressOf Me.OnJK_dodaj_zapis_EDOperationCompleted
        End If
        ' The argument array mirrors the blocking call so both paths send the same request shape.
        Me.InvokeAsync("JK_dodaj_zapis_ED", New Object() {_JSON_Nag, _JSON_KwotyDod, _KEY}, Me.JK_dodaj_zapis_EDOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_zapis_EDOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_zapis_EDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive JK_dodaj_zapis_EDCompletedEventArgs built from the base
            ' completion values.
            RaiseEvent JK_dodaj_zapis_EDCompleted(Me, New JK_dodaj_zapis_EDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_zapis_ED", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_zapis_ED(ByVal _EdN_EdNID As String, ByVal _KEY As String) As String
        ' One identifier and _KEY make up the request.
        Dim results() As Object = Me.Invoke("JK_usun_zapis_ED", New Object() {_EdN_EdNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_zapis_EDAsync(ByVal _EdN_EdNID As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_usun_zapis_EDAsync(_EdN_EdNID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_zapis_EDAsync(ByVal _EdN_EdNID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy binding, once per proxy instance.
        If (Me.JK_usun_zapis_EDOperationCompleted Is Nothing) Then
            Me.JK_usun_zapis_EDOperationCompleted = AddressOf Me.OnJK_usun_zapis_EDOperationCompleted
        End If
        ' Argument order must stay _EdN_EdNID then _KEY.
        Me.InvokeAsync("JK_usun_zapis_ED", New Object() {_EdN_EdNID, _KEY}, Me.JK_usun_zapis_EDOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_zapis_EDOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_zapis_EDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion reaches subscribers only if JK_usun_zapis_EDCompleted has a handler.
            RaiseEvent JK_usun_zapis_EDCompleted(Me, New JK_usun_zapis_EDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_zapis_KPiR", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_zapis_KPiR(ByVal _JSON As String, ByVal _KEY As String) As String
        ' The whole payload is one _JSON string followed by _KEY; the proxy sends it as is,
        ' without parsing.
        Dim results() As Object = Me.Invoke("JK_dodaj_zapis_KPiR", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_zapis_KPiRAsync(ByVal _JSON As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_dodaj_zapis_KPiRAsync(_JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_zapis_KPiRAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        ' Binds the completion delegate once.
        If (Me.JK_dodaj_zapis_KPiROperationCompleted Is Nothing) Then
            Me.JK_dodaj_zapis_KPiROperationCompleted = AddressOf Me.OnJK_dodaj_zapis_KPiROperationCompleted
        End If
        ' Two-element array in the same order as the blocking call.
        Me.InvokeAsync("JK_dodaj_zapis_KPiR", New Object() {_JSON, _KEY}, Me.JK_dodaj_zapis_KPiROperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_zapis_KPiROperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_zapis_KPiRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds JK_dodaj_zapis_KPiRCompletedEventArgs from the base completion values.
            RaiseEvent JK_dodaj_zapis_KPiRCompleted(Me, New JK_dodaj_zapis_KPiRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_zapis_KPiR", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_zapis_KPiR(ByVal _KPR_KPRID As String, ByVal _KEY As String) As String
        ' Sends one identifier and _KEY and returns the reply's first element.
        Dim results() As Object = Me.Invoke("JK_usun_zapis_KPiR", New Object() {_KPR_KPRID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_zapis_KPiRAsync(ByVal _KPR_KPRID As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_usun_zapis_KPiRAsync(_KPR_KPRID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_zapis_KPiRAsync(ByVal _KPR_KPRID As String, ByVal _KEY As String, ByVal userState As Object)
        ' Delegate created on first use and kept in the field.
        If (Me.JK_usun_zapis_KPiROperationCompleted Is Nothing) Then
            Me.JK_usun_zapis_KPiROperationCompleted = AddressOf Me.OnJK_usun_zapis_KPiROperationCompleted
        End If
        ' Argument order must stay _KPR_KPRID then _KEY.
        Me.InvokeAsync("JK_usun_zapis_KPiR", New Object() {_KPR_KPRID, _KEY}, Me.JK_usun_zapis_KPiROperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_zapis_KPiROperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_zapis_KPiRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when JK_usun_zapis_KPiRCompleted has a subscriber.
            RaiseEvent JK_usun_zapis_KPiRCompleted(Me, New JK_usun_zapis_KPiRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_dekret_KH", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_dekret_KH(ByVal _Acc_OObId As String, ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _KEY As String) As String
        ' Order is _Acc_OObId, _JSON_Nag, _JSON_Elem, _KEY; the leading _Acc_OObId is the
        ' difference from the other header-and-element operations, so it must stay first in the
        ' array.
        Dim results() As Object = Me.Invoke("JK_dodaj_dekret_KH", New Object() {_Acc_OObId, _JSON_Nag, _JSON_Elem, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_dekret_KHAsync(ByVal _Acc_OObId As String, ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_dodaj_dekret_KHAsync(_Acc_OObId, _JSON_Nag, _JSON_Elem, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_dekret_KHAsync(ByVal _Acc_OObId As String, ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _KEY As String, ByVal userState As Object)
        ' Binds the completion delegate once per instance.
        If (Me.JK_dodaj_dekret_KHOperationCompleted Is Nothing) Then
            Me.JK_dodaj_dekret_KHOperationCompleted = AddressOf Me.OnJK_dodaj_dekret_KHOperationCompleted
        End If
        ' Same four-element array as the blocking JK_dodaj_dekret_KH.
        Me.InvokeAsync("JK_dodaj_dekret_KH", New Object() {_Acc_OObId, _JSON_Nag, _JSON_Elem, _KEY}, Me.JK_dodaj_dekret_KHOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_dekret_KHOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_dekret_KHCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive JK_dodaj_dekret_KHCompletedEventArgs.
            RaiseEvent JK_dodaj_dekret_KHCompleted(Me, New JK_dodaj_dekret_KHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_dekret_KH", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_dekret_KH(ByVal _DeN_DeNId As String, ByVal _KEY As String) As String
        ' One identifier plus _KEY; the reply string is returned unchanged.
        Dim results() As Object = Me.Invoke("JK_usun_dekret_KH", New Object() {_DeN_DeNId, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_dekret_KHAsync(ByVal _DeN_DeNId As String, ByVal _KEY As String)
        ' Forwards with Nothing as userState.
        Me.JK_usun_dekret_KHAsync(_DeN_DeNId, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_dekret_KHAsync(ByVal _DeN_DeNId As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy binding of this operation's delegate.
        If (Me.JK_usun_dekret_KHOperationCompleted Is Nothing) Then
            Me.JK_usun_dekret_KHOperationCompleted = AddressOf Me.OnJK_usun_dekret_KHOperationCompleted
        End If
        ' Argument order must stay _DeN_DeNId then _KEY.
        Me.InvokeAsync("JK_usun_dekret_KH", New Object() {_DeN_DeNId, _KEY}, Me.JK_usun_dekret_KHOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_dekret_KHOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_dekret_KHCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when JK_usun_dekret_KHCompleted has a handler.
            RaiseEvent JK_usun_dekret_KHCompleted(Me, New JK_usun_dekret_KHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_przelicz_Zestawienie_KH", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_przelicz_Zestawienie_KH(ByVal _ZKN_ZKNId As String, ByVal _KEY As String) As String
        ' Sends one identifier and _KEY and blocks until the server replies or throws.
        Dim results() As Object = Me.Invoke("JK_przelicz_Zestawienie_KH", New Object() {_ZKN_ZKNId, _KEY})
        ' Element zero of the reply, cast to String, is the result; an absent value gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_przelicz_Zestawienie_KHAsync(ByVal _ZKN_ZKNId As String, ByVal _KEY As String)
        ' Passes Nothing as userState, so the completion carries no caller token.
        Me.JK_przelicz_Zestawienie_KHAsync(_ZKN_ZKNId, _KEY, Nothing)
    End Sub
    
End Class
