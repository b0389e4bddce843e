' Exposes remote SOAP operations as .NET calls, each in a blocking form and an event-based
' asynchronous form. The blocking function packs its arguments into an object array and hands it,
' with the operation name, to the inherited Invoke, which sends a wrapped document-literal request
' and returns the decoded response parts, whose first item is the string result. The asynchronous
' pair fills a missing userState with Nothing, lazily caches one completion delegate per
' operation, and starts InvokeAsync. When the call ends, the matching private handler wraps the
' outcome in an args object and raises that operation's Completed event. Every operation takes
' _KEY as its last argument, and all but JK_JSON_dodaj_kontrahenta return a string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an asynchronous JK_edytuj_kategorie call finishes and is the target of that
    ''' operation's cached completion delegate, so it is reached only through InvokeAsync, never
    ''' called directly.
    ''' </summary>
    Private Sub OnJK_edytuj_kategorieOperationCompleted(ByVal arg As Object)
        ' JK_edytuj_kategorieCompletedEvent is the backing field Visual Basic generates for the
        ' event; it is Nothing while no handler is attached, so the args object is built only when
        ' someone listens and the outcome is otherwise dropped silently.
        If (Not (Me.JK_edytuj_kategorieCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs as the callback argument; any other
            ' type would make this CType throw InvalidCastException on the callback thread.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the decoded response parts, Error the exception of a failed call,
            ' Cancelled whether CancelAsync stopped it, and UserState the token the caller
            ' supplied; all four are handed on unchanged.
            RaiseEvent JK_edytuj_kategorieCompleted(Me, New JK_edytuj_kategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_kategorie", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_kategorie(ByVal _Kat_KatID As String, ByVal _KEY As String) As String
        ' Invoke locates the SOAP metadata on the method of this class named JK_usun_kategorie,
        ' serializes the array against its parameters by position, and blocks until the reply
        ' arrives; a SOAP fault or a transport failure surfaces here as an exception rather than
        ' as a return value.
        Dim results() As Object = Me.Invoke("JK_usun_kategorie", New Object() {_Kat_KatID, _KEY})
        ' The single return part lands at index 0; CType turns a missing value into Nothing
        ' instead of throwing, so callers should be ready for Nothing as well as a string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_kategorieAsync(ByVal _Kat_KatID As String, ByVal _KEY As String)
        ' The two-argument overload forwards with Nothing as userState, so the completion event
        ' reports Nothing in UserState and the caller cannot tell overlapping calls apart by
        ' token.
        Me.JK_usun_kategorieAsync(_Kat_KatID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_kategorieAsync(ByVal _Kat_KatID As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created on first use and then reused, so every later JK_usun_kategorie
        ' call on this instance shares one callback object instead of allocating a new one each
        ' time.
        If (Me.JK_usun_kategorieOperationCompleted Is Nothing) Then
            Me.JK_usun_kategorieOperationCompleted = AddressOf Me.OnJK_usun_kategorieOperationCompleted
        End If
        ' Returns at once; the request runs in the background and the completion handler is posted
        ' through the synchronization context captured here, so in a UI application the event
        ' arrives on the thread that started the call.
        Me.InvokeAsync("JK_usun_kategorie", New Object() {_Kat_KatID, _KEY}, Me.JK_usun_kategorieOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_kategorieOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_kategorieCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the response in JK_usun_kategorieCompletedEventArgs so handlers can read the
            ' result string; when Error is set the call failed and the Results array should not be
            ' relied on.
            RaiseEvent JK_usun_kategorieCompleted(Me, New JK_usun_kategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_kontrahenta", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_kontrahenta(ByVal _JSON As String, ByVal _KEY As String) As String
        ' _JSON is sent as an opaque string; nothing on this side checks that it parses, so
        ' malformed content is reported only through the server's reply or a fault.
        Dim results() As Object = Me.Invoke("JK_dodaj_kontrahenta", New Object() {_JSON, _KEY})
        ' The string returned by the server is passed back as is, with no interpretation or
        ' success check here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_kontrahentaAsync(ByVal _JSON As String, ByVal _KEY As String)
        ' Same delegation as the other short overloads: userState becomes Nothing and all work
        ' happens in the three-argument form.
        Me.JK_dodaj_kontrahentaAsync(_JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_kontrahentaAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazy initialization here is not synchronized; two threads starting the first call
        ' together may each assign a delegate, but both point at the same handler, so either one
        ' works.
        If (Me.JK_dodaj_kontrahentaOperationCompleted Is Nothing) Then
            Me.JK_dodaj_kontrahentaOperationCompleted = AddressOf Me.OnJK_dodaj_kontrahentaOperationCompleted
        End If
        ' The argument array must keep the same order as the blocking JK_dodaj_kontrahenta
        ' signature, because the request is serialized against that method's parameter list.
        Me.InvokeAsync("JK_dodaj_kontrahenta", New Object() {_JSON, _KEY}, Me.JK_dodaj_kontrahentaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_kontrahentaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_kontrahentaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState returned here is the same object passed to the three-argument overload,
            ' which lets one handler match replies to the calls that caused them.
            RaiseEvent JK_dodaj_kontrahentaCompleted(Me, New JK_dodaj_kontrahentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_dodaj_kontrahenta", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub JK_JSON_dodaj_kontrahenta(ByVal _JSON As String, ByVal _KEY As String)
        ' This operation is a Sub: the results array from Invoke is discarded, so success shows
        ' only as the absence of an exception.
        Me.Invoke("JK_JSON_dodaj_kontrahenta", New Object() {_JSON, _KEY})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_dodaj_kontrahentaAsync(ByVal _JSON As String, ByVal _KEY As String)
        ' Forwards with a Nothing userState, exactly like the overloads of the string-returning
        ' operations.
        Me.JK_JSON_dodaj_kontrahentaAsync(_JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_JSON_dodaj_kontrahentaAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        ' Uses its own delegate field, separate from JK_dodaj_kontrahenta, so the two similarly
        ' named operations never share a completion path.
        If (Me.JK_JSON_dodaj_kontrahentaOperationCompleted Is Nothing) Then
            Me.JK_JSON_dodaj_kontrahentaOperationCompleted = AddressOf Me.OnJK_JSON_dodaj_kontrahentaOperationCompleted
        End If
        ' Even with no return value, the call completes asynchronously and the event still fires,
        ' carrying only error, cancellation and userState.
        Me.InvokeAsync("JK_JSON_dodaj_kontrahenta", New Object() {_JSON, _KEY}, Me.JK_JSON_dodaj_kontrahentaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_dodaj_kontrahentaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_JSON_dodaj_kontrahentaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is used because there is no result to carry;
            ' invokeArgs.Results is not passed on, so handlers can only inspect Error and
            ' Cancelled.
            RaiseEvent JK_JSON_dodaj_kontrahentaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_kontrahenta", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_kontrahenta(ByVal _KnT_KnTID As String, ByVal _KEY As String) As String
        ' _KnT_KnTID is sent under that exact element name; wrapped literal style names each XML
        ' element after the Visual Basic parameter, so renaming the parameter changes the request.
        Dim results() As Object = Me.Invoke("JK_usun_kontrahenta", New Object() {_KnT_KnTID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_kontrahentaAsync(ByVal _KnT_KnTID As String, ByVal _KEY As String)
        ' Passing Nothing as userState is allowed; the base class still tracks the call, but the
        ' event args will report Nothing as UserState.
        Me.JK_usun_kontrahentaAsync(_KnT_KnTID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_kontrahentaAsync(ByVal _KnT_KnTID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_kontrahentaOperationCompleted Is Nothing) Then
            Me.JK_usun_kontrahentaOperationCompleted = AddressOf Me.OnJK_usun_kontrahentaOperationCompleted
        End If
        ' The identifier travels as a string, so an empty string or Nothing is sent to the server
        ' unchanged and any rejection comes back in the reply or as an error.
        Me.InvokeAsync("JK_usun_kontrahenta", New Object() {_KnT_KnTID, _KEY}, Me.JK_usun_kontrahentaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_kontrahentaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_kontrahentaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the full Results array; index 0 holds the returned string, as
            ' in the blocking form.
            RaiseEvent JK_usun_kontrahentaCompleted(Me, New JK_usun_kontrahentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_kontrahenta", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_kontrahenta(ByVal _JSON As String, ByVal _KnT_KnTID As String, ByVal _KEY As String) As String
        ' Order matters: Invoke maps array items to parameters by position, so _JSON must stay
        ' first, the identifier second and _KEY last; swapping two items would send each value
        ' under the wrong element name.
        Dim results() As Object = Me.Invoke("JK_edytuj_kontrahenta", New Object() {_JSON, _KnT_KnTID, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_edytuj_kontrahentaAsync(ByVal _JSON As String, ByVal _KnT_KnTID As String, ByVal _KEY As String)
        ' Four-argument overload kept in step with the blocking signature, adding only Nothing as
        ' userState.
        Me.JK_edytuj_kontrahentaAsync(_JSON, _KnT_KnTID, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_edytuj_kontrahentaAsync(ByVal _JSON As String, ByVal _KnT_KnTID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_kontrahentaOperationCompleted Is Nothing) Then
            Me.JK_edytuj_kontrahentaOperationCompleted = AddressOf Me.OnJK_edytuj_kontrahentaOperationCompleted
        End If
        ' Same three-item array as the blocking call, built fresh each time so concurrent calls do
        ' not share argument storage.
        Me.InvokeAsync("JK_edytuj_kontrahenta", New Object() {_JSON, _KnT_KnTID, _KEY}, Me.JK_edytuj_kontrahentaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_kontrahentaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_kontrahentaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers reading the result must check Error first, since a faulted call still
            ' raises this event.
            RaiseEvent JK_edytuj_kontrahentaCompleted(Me, New JK_edytuj_kontrahentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_pracownika(ByVal _PRA_PraId As String, ByVal _KEY As String) As String
        ' The identifier parameter here is spelled _PRA_PraId; it is the element name on the wire,
        ' so it must match what the server's schema expects.
        Dim results() As Object = Me.Invoke("JK_usun_pracownika", New Object() {_PRA_PraId, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_pracownikaAsync(ByVal _PRA_PraId As String, ByVal _KEY As String)
        Me.JK_usun_pracownikaAsync(_PRA_PraId, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_pracownikaAsync(ByVal _PRA_PraId As String, ByVal _KEY As String, ByVal userState As Object)
        ' Each operation owns one cached callback; the pattern repeats per operation so that
        ' completions are dispatched to the matching handler and event.
        If (Me.JK_usun_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_usun_pracownikaOperationCompleted = AddressOf Me.OnJK_usun_pracownikaOperationCompleted
        End If
        ' The call goes out in the background; exceptions during the request are not thrown here
        ' but delivered later through the event's Error property.
        Me.InvokeAsync("JK_usun_pracownika", New Object() {_PRA_PraId, _KEY}, Me.JK_usun_pracownikaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' If no handler is attached at completion time, the reply is discarded; attaching a
            ' handler after starting the call still works provided it is attached before the call
            ' finishes.
            RaiseEvent JK_usun_pracownikaCompleted(Me, New JK_usun_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_pracownika(ByVal _JSON As String, ByVal _KEY As String) As String
        ' Blocking call; the thread waits for the full round trip, limited only by the protocol's
        ' Timeout setting inherited from the base class.
        Dim results() As Object = Me.Invoke("JK_dodaj_pracownika", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_pracownikaAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_pracownikaAsync(_JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_pracownikaAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_dodaj_pracownikaOperationCompleted = AddressOf Me.OnJK_dodaj_pracownikaOperationCompleted
        End If
        ' Completion will come through OnJK_dodaj_pracownikaOperationCompleted via the delegate
        ' ensured just above, so the check must stay ahead of this line.
        Me.InvokeAsync("JK_dodaj_pracownika", New Object() {_JSON, _KEY}, Me.JK_dodaj_pracownikaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_pracownikaCompleted(Me, New JK_dodaj_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_pracownika(ByVal _JSON As String, ByVal _PRE_PraId As String, ByVal _KEY As String) As String
        ' The identifier parameter is spelled _PRE_PraId here, while JK_usun_pracownika uses
        ' _PRA_PraId; because each parameter name becomes its XML element name, renaming either
        ' one changes what the server receives.
        Dim results() As Object = Me.Invoke("JK_edytuj_pracownika", New Object() {_JSON, _PRE_PraId, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_edytuj_pracownikaAsync(ByVal _JSON As String, ByVal _PRE_PraId As String, ByVal _KEY As String)
        ' Keeps the _PRE_PraId spelling through to the full overload, so both the blocking and the
        ' asynchronous forms send the same element names.
        Me.JK_edytuj_pracownikaAsync(_JSON, _PRE_PraId, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_edytuj_pracownikaAsync(ByVal _JSON As String, ByVal _PRE_PraId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_edytuj_pracownikaOperationCompleted = AddressOf Me.OnJK_edytuj_pracownikaOperationCompleted
        End If
        ' The array order _JSON, _PRE_PraId, _KEY mirrors the blocking signature, which is what
        ' the serializer uses to name the elements.
        Me.InvokeAsync("JK_edytuj_pracownika", New Object() {_JSON, _PRE_PraId, _KEY}, Me.JK_edytuj_pracownikaOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is copied by reference into the typed args; the handler sees the same array
            ' the base class decoded.
            RaiseEvent JK_edytuj_pracownikaCompleted(Me, New JK_edytuj_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_liste_plac", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_liste_plac(ByVal _LPL_LplId As String, ByVal _KEY As String) As String
        ' Takes the identifier and _KEY only, mirroring the other delete-style operations in this
        ' class.
        Dim results() As Object = Me.Invoke("JK_usun_liste_plac", New Object() {_LPL_LplId, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_liste_placAsync(ByVal _LPL_LplId As String, ByVal _KEY As String)
        Me.JK_usun_liste_placAsync(_LPL_LplId, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_liste_placAsync(ByVal _LPL_LplId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_liste_placOperationCompleted Is Nothing) Then
            Me.JK_usun_liste_placOperationCompleted = AddressOf Me.OnJK_usun_liste_placOperationCompleted
        End If
        ' Starting a second call before the first finishes is allowed; each completion raises the
        ' event separately, so handlers should use UserState to tell them apart.
        Me.InvokeAsync("JK_usun_liste_plac", New Object() {_LPL_LplId, _KEY}, Me.JK_usun_liste_placOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_liste_placOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_liste_placCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised through the captured synchronization context, so handlers that touch UI
            ' controls need no further marshalling in a forms application.
            RaiseEvent JK_usun_liste_placCompleted(Me, New JK_usun_liste_placCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_liste_plac", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_liste_plac(ByVal _JSON As String, ByVal _KEY As String) As String
        ' Like the other JSON-carrying operations, the payload is passed through without
        ' inspection and the server's reply string is returned verbatim.
        Dim results() As Object = Me.Invoke("JK_dodaj_liste_plac", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_liste_placAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_liste_placAsync(_JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_liste_placAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_liste_placOperationCompleted Is Nothing) Then
            Me.JK_dodaj_liste_placOperationCompleted = AddressOf Me.OnJK_dodaj_liste_placOperationCompleted
        End If
        ' Both the delegate and the operation name identify JK_dodaj_liste_plac; the name must
        ' match the blocking method exactly, or the base class cannot find the SOAP metadata.
        Me.InvokeAsync("JK_dodaj_liste_plac", New Object() {_JSON, _KEY}, Me.JK_dodaj_liste_placOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_liste_placOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_liste_placCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args type is specific to this operation, so its Result can be typed rather than
            ' read from the raw Results array.
            RaiseEvent JK_dodaj_liste_placCompleted(Me, New JK_dodaj_liste_placCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_liste_plac", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_liste_plac(ByVal _JSON As String, ByVal _LPL_LplId As String, ByVal _KEY As String) As String
        ' The identifier is named _LPL_LplId here and in JK_usun_liste_plac, so both operations
        ' send the same element name for it.
        Dim results() As Object = Me.Invoke("JK_edytuj_liste_plac", New Object() {_JSON, _LPL_LplId, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_edytuj_liste_placAsync(ByVal _JSON As String, ByVal _LPL_LplId As String, ByVal _KEY As String)
        Me.JK_edytuj_liste_placAsync(_JSON, _LPL_LplId, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_edytuj_liste_placAsync(ByVal _JSON As String, ByVal _LPL_LplId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_liste_placOperationCompleted Is Nothing) Then
            Me.JK_edytuj_liste_placOperationCompleted = AddressOf Me.OnJK_edytuj_liste_placOperationCompleted
        End If
        ' Three items in the same order as the blocking call; a mismatch in count against the
        ' blocking signature would make serialization fail before anything is sent.
        Me.InvokeAsync("JK_edytuj_liste_plac", New Object() {_JSON, _LPL_LplId, _KEY}, Me.JK_edytuj_liste_placOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_liste_placOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_liste_placCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when CancelAsync was called with this call's userState before
            ' completion; in that case the result should be ignored.
            RaiseEvent JK_edytuj_liste_placCompleted(Me, New JK_edytuj_liste_placCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_kwote_deklaracji_PIT36", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_kwote_deklaracji_PIT36(ByVal _PraID As String, ByVal _PPM_Rok As String, ByVal _PPM_Miesia As String, ByVal _JSON As String, ByVal _KEY As String) As String
        ' Five arguments in fixed order; year and month travel as strings, so no range or format
        ' check happens on this side and a month of 13 would be sent unchanged.
        Dim results() As Object = Me.Invoke("JK_dodaj_kwote_deklaracji_PIT36", New Object() {_PraID, _PPM_Rok, _PPM_Miesia, _JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_kwote_deklaracji_PIT36Async(ByVal _PraID As String, ByVal _PPM_Rok As String, ByVal _PPM_Miesia As String, ByVal _JSON As String, ByVal _KEY As String)
        ' The six-argument overload receives the five values plus Nothing for userState.
        Me.JK_dodaj_kwote_deklaracji_PIT36Async(_PraID, _PPM_Rok, _PPM_Miesia, _JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_kwote_deklaracji_PIT36Async(ByVal _PraID As String, ByVal _PPM_Rok As String, ByVal _PPM_Miesia As String, ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_kwote_deklaracji_PIT36OperationCompleted Is Nothing) Then
            Me.JK_dodaj_kwote_deklaracji_PIT36OperationCompleted = AddressOf Me.OnJK_dodaj_kwote_deklaracji_PIT36OperationCompleted
        End If
        ' The five-item array must follow the blocking signature's order _PraID, _PPM_Rok,
        ' _PPM_Miesia, _JSON, _KEY, since elements are named by position against it.
        Me.InvokeAsync("JK_dodaj_kwote_deklaracji_PIT36", New Object() {_PraID, _PPM_Rok, _PPM_Miesia, _JSON, _KEY}, Me.JK_dodaj_kwote_deklaracji_PIT36OperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_kwote_deklaracji_PIT36OperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_kwote_deklaracji_PIT36CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Same dispatch as the other operations: built only when a handler exists, carrying
            ' Results, Error, Cancelled and UserState.
            RaiseEvent JK_dodaj_kwote_deklaracji_PIT36Completed(Me, New JK_dodaj_kwote_deklaracji_PIT36CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_kwote_deklaracji_PIT36", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_kwote_deklaracji_PIT36(ByVal _PPM_PPMId As String, ByVal _KEY As String) As String
        ' Removal is addressed by a single identifier, _PPM_PPMId, rather than by the worker, year
        ' and month used when adding.
        Dim results() As Object = Me.Invoke("JK_usun_kwote_deklaracji_PIT36", New Object() {_PPM_PPMId, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_usun_kwote_deklaracji_PIT36Async(ByVal _PPM_PPMId As String, ByVal _KEY As String)
        Me.JK_usun_kwote_deklaracji_PIT36Async(_PPM_PPMId, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_usun_kwote_deklaracji_PIT36Async(ByVal _PPM_PPMId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_kwote_deklaracji_PIT36OperationCompleted Is Nothing) Then
            Me.JK_usun_kwote_deklaracji_PIT36OperationCompleted = AddressOf Me.OnJK_usun_kwote_deklaracji_PIT36OperationCompleted
        End If
        ' Background call; a failure is delivered through the event's Error property, not thrown
        ' from this method.
        Me.InvokeAsync("JK_usun_kwote_deklaracji_PIT36", New Object() {_PPM_PPMId, _KEY}, Me.JK_usun_kwote_deklaracji_PIT36OperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_kwote_deklaracji_PIT36OperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_kwote_deklaracji_PIT36CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When no handler is attached to JK_usun_kwote_deklaracji_PIT36Completed, the outcome
            ' of the call, including any error, goes unobserved.
            RaiseEvent JK_usun_kwote_deklaracji_PIT36Completed(Me, New JK_usun_kwote_deklaracji_PIT36CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_umowe_C_P", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_umowe_C_P(ByVal _JSON As String, ByVal _KEY As String) As String
        ' Another JSON-plus-key operation; the reply string at index 0 is returned unchanged.
        Dim results() As Object = Me.Invoke("JK_dodaj_umowe_C_P", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_umowe_C_PAsync(ByVal _JSON As String, ByVal _KEY As String)
        ' Forwards to the three-argument overload with Nothing as userState.
        Me.JK_dodaj_umowe_C_PAsync(_JSON, _KEY, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub JK_dodaj_umowe_C_PAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazily binds the operation's completion delegate on the first asynchronous call made by
        ' this instance.
        If (Me.JK_dodaj_umowe_C_POperationCompleted Is Nothing) Then
            Me.JK_dodaj_umowe_C_POperationCompleted = AddressOf Me.OnJK_dodaj_umowe_C_POperationCompleted
        End If
        ' Sends the same two items as the blocking JK_dodaj_umowe_C_P, and the handler bound above
        ' receives the result.
        Me.InvokeAsync("JK_dodaj_umowe_C_P", New Object() {_JSON, _KEY}, Me.JK_dodaj_umowe_C_POperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_umowe_C_POperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_umowe_C_PCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last handler follows the shared pattern: the typed args carry the reply, or the
            ' error if the call failed or was cancelled.
            RaiseEvent JK_dodaj_umowe_C_PCompleted(Me, New JK_dodaj_umowe_C_PCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
