' Client-side SOAP proxy methods that send string arguments to remote web-service operations and
' return each operation's single string reply. Every operation is exposed three ways: a blocking
' function, a short Async overload that passes Nothing as user state, and a full Async overload.
' The full Async overload lazily binds a per-operation completion callback, queues the call
' through InvokeAsync, and later raises a typed Completed event. The blocking function and the
' Async pair share the operation name string and the positional argument order, so the two paths
' always hit the same remote operation with the same element layout. With Option Strict Off, late
' binding and implicit narrowing are allowed here, but every result is still converted explicitly
' with CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute sets the SOAP action, literal encoding and wrapped style, so the serializer
    ''' sends the arguments as child elements of a wrapper named after the method. Those elements
    ''' take their names from the parameter names, so renaming _JSON or _KEY changes what goes on
    ''' the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_rejestr_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_rejestr_KB(ByVal _JSON As String, ByVal _KEY As String) As String
        ' Invoke finds this method by its name to read its SOAP metadata, so the string must match
        ' the function name exactly. The object array is positional and must follow the declared
        ' parameter order. A SOAP fault comes back as an exception thrown from this call, not as a
        ' return value.
        Dim results() As Object = Me.Invoke("JK_dodaj_rejestr_KB", New Object() {_JSON, _KEY})
        ' A wrapped response with one return part gives a one-element array, and the reply is its
        ' first slot. If the server sends a nil element, CType of Nothing to String yields Nothing
        ' rather than throwing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This is a convenience overload with no user state. Callers that start several overlapping
    ''' calls should use the overload below so they can tell the Completed events apart.
    ''' </summary>
    Public Overloads Sub JK_dodaj_rejestr_KBAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_rejestr_KBAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' This is the event-based asynchronous entry point. It returns at once, and the outcome,
    ''' including any exception, arrives only through the JK_dodaj_rejestr_KBCompleted event.
    ''' </summary>
    Public Overloads Sub JK_dodaj_rejestr_KBAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        ' The callback delegate is built once per proxy instance on the first async call and then
        ' reused, because InvokeAsync needs a non-null callback to route the finished call back to
        ' this class.
        If (Me.JK_dodaj_rejestr_KBOperationCompleted Is Nothing) Then
            Me.JK_dodaj_rejestr_KBOperationCompleted = AddressOf Me.OnJK_dodaj_rejestr_KBOperationCompleted
        End If
        ' The same operation name and argument order as the blocking call are used here, so
        ' changing one path without the other would make the two disagree. The userState value is
        ' handed back untouched in the event args.
        Me.InvokeAsync("JK_dodaj_rejestr_KB", New Object() {_JSON, _KEY}, Me.JK_dodaj_rejestr_KBOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this when the queued call finishes, passing an InvokeCompletedEventArgs
    ''' boxed as Object.
    ''' </summary>
    Private Sub OnJK_dodaj_rejestr_KBOperationCompleted(ByVal arg As Object)
        ' Not applies to the whole Is test, so the body runs only when at least one handler is
        ' attached to the hidden event field. With no subscribers, the result is simply dropped.
        If (Not (Me.JK_dodaj_rejestr_KBCompletedEvent) Is Nothing) Then
            ' The cast can be a direct CType because InvokeAsync is the only source of arg for
            ' this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied as they are into the typed args.
            ' On failure, Error is set and Results should not be relied on.
            RaiseEvent JK_dodaj_rejestr_KBCompleted(Me, New JK_dodaj_rejestr_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The wrapped request carries three elements in the order _JSON, _BRa_BRaID, _KEY, named after
    ''' these parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_rejestr_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_rejestr_KB(ByVal _JSON As String, ByVal _BRa_BRaID As String, ByVal _KEY As String) As String
        ' The ID travels as a string between the JSON payload and _KEY. Swapping the array order
        ' would send the payload under the ID element.
        Dim results() As Object = Me.Invoke("JK_edytuj_rejestr_KB", New Object() {_JSON, _BRa_BRaID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_edytuj_rejestr_KBAsync(ByVal _JSON As String, ByVal _BRa_BRaID As String, ByVal _KEY As String)
        Me.JK_edytuj_rejestr_KBAsync(_JSON, _BRa_BRaID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' This follows the same lazy-delegate and InvokeAsync pattern as the other operations, with
    ''' its own callback field, so completions of different operations never share a handler.
    ''' </summary>
    Public Overloads Sub JK_edytuj_rejestr_KBAsync(ByVal _JSON As String, ByVal _BRa_BRaID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_rejestr_KBOperationCompleted Is Nothing) Then
            Me.JK_edytuj_rejestr_KBOperationCompleted = AddressOf Me.OnJK_edytuj_rejestr_KBOperationCompleted
        End If
        ' The array has to keep the same three-element order as the blocking JK_edytuj_rejestr_KB
        ' call.
        Me.InvokeAsync("JK_edytuj_rejestr_KB", New Object() {_JSON, _BRa_BRaID, _KEY}, Me.JK_edytuj_rejestr_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_rejestr_KBOperationCompleted(ByVal arg As Object)
        ' Handlers are checked per operation, so a subscriber to another operation's Completed
        ' event does not cause this one to be raised.
        If (Not (Me.JK_edytuj_rejestr_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_rejestr_KBCompleted(Me, New JK_edytuj_rejestr_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the identifier and _KEY are sent here, with no JSON payload, unlike the add and edit
    ''' calls for the same register.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_rejestr_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_rejestr_KB(ByVal _BRa_BRaID As String, ByVal _KEY As String) As String
        ' This is a two-element positional array: the _BRa_BRaID value first, _KEY second.
        Dim results() As Object = Me.Invoke("JK_usun_rejestr_KB", New Object() {_BRa_BRaID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_usun_rejestr_KBAsync(ByVal _BRa_BRaID As String, ByVal _KEY As String)
        Me.JK_usun_rejestr_KBAsync(_BRa_BRaID, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_usun_rejestr_KBAsync(ByVal _BRa_BRaID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_rejestr_KBOperationCompleted Is Nothing) Then
            Me.JK_usun_rejestr_KBOperationCompleted = AddressOf Me.OnJK_usun_rejestr_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_usun_rejestr_KB", New Object() {_BRa_BRaID, _KEY}, Me.JK_usun_rejestr_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_rejestr_KBOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_rejestr_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_rejestr_KBCompleted(Me, New JK_usun_rejestr_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six string parameters are sent as six child elements. Every value, including _KntID, is
    ''' passed as text, so any numeric formatting is up to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_rachunek_KNT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_rachunek_KNT(ByVal _KntID As String, ByVal _Fpl_Nazwa As String, ByVal _BNa_Numer As String, ByVal _Opis As String, ByVal _RachunekNr As String, ByVal _KEY As String) As String
        ' All six values go through unchanged, in declaration order, with _KEY last as in every
        ' operation in this class.
        Dim results() As Object = Me.Invoke("JK_dodaj_rachunek_KNT", New Object() {_KntID, _Fpl_Nazwa, _BNa_Numer, _Opis, _RachunekNr, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_rachunek_KNTAsync(ByVal _KntID As String, ByVal _Fpl_Nazwa As String, ByVal _BNa_Numer As String, ByVal _Opis As String, ByVal _RachunekNr As String, ByVal _KEY As String)
        Me.JK_dodaj_rachunek_KNTAsync(_KntID, _Fpl_Nazwa, _BNa_Numer, _Opis, _RachunekNr, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The seven-parameter overload adds userState after the six wire arguments. userState is never
    ''' serialized.
    ''' </summary>
    Public Overloads Sub JK_dodaj_rachunek_KNTAsync(ByVal _KntID As String, ByVal _Fpl_Nazwa As String, ByVal _BNa_Numer As String, ByVal _Opis As String, ByVal _RachunekNr As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_rachunek_KNTOperationCompleted Is Nothing) Then
            Me.JK_dodaj_rachunek_KNTOperationCompleted = AddressOf Me.OnJK_dodaj_rachunek_KNTOperationCompleted
        End If
        ' The argument list must stay aligned with the synchronous JK_dodaj_rachunek_KNT call
        ' above.
        Me.InvokeAsync("JK_dodaj_rachunek_KNT", New Object() {_KntID, _Fpl_Nazwa, _BNa_Numer, _Opis, _RachunekNr, _KEY}, Me.JK_dodaj_rachunek_KNTOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_rachunek_KNTOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_rachunek_KNTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_rachunek_KNTCompleted(Me, New JK_dodaj_rachunek_KNTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The parameter list is identical to JK_dodaj_rachunek_KNT, but the SOAP action and wrapper
    ''' element differ, so the server dispatches it as a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_JSON_dodaj_rachunek_KNT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_JSON_dodaj_rachunek_KNT(ByVal _KntID As String, ByVal _Fpl_Nazwa As String, ByVal _BNa_Numer As String, ByVal _Opis As String, ByVal _RachunekNr As String, ByVal _KEY As String) As String
        ' Only the operation name separates this call from the one above. Copying code between the
        ' two without changing the string would send requests to the wrong operation.
        Dim results() As Object = Me.Invoke("JK_JSON_dodaj_rachunek_KNT", New Object() {_KntID, _Fpl_Nazwa, _BNa_Numer, _Opis, _RachunekNr, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_JSON_dodaj_rachunek_KNTAsync(ByVal _KntID As String, ByVal _Fpl_Nazwa As String, ByVal _BNa_Numer As String, ByVal _Opis As String, ByVal _RachunekNr As String, ByVal _KEY As String)
        Me.JK_JSON_dodaj_rachunek_KNTAsync(_KntID, _Fpl_Nazwa, _BNa_Numer, _Opis, _RachunekNr, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_JSON_dodaj_rachunek_KNTAsync(ByVal _KntID As String, ByVal _Fpl_Nazwa As String, ByVal _BNa_Numer As String, ByVal _Opis As String, ByVal _RachunekNr As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_JSON_dodaj_rachunek_KNTOperationCompleted Is Nothing) Then
            Me.JK_JSON_dodaj_rachunek_KNTOperationCompleted = AddressOf Me.OnJK_JSON_dodaj_rachunek_KNTOperationCompleted
        End If
        Me.InvokeAsync("JK_JSON_dodaj_rachunek_KNT", New Object() {_KntID, _Fpl_Nazwa, _BNa_Numer, _Opis, _RachunekNr, _KEY}, Me.JK_JSON_dodaj_rachunek_KNTOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_JSON_dodaj_rachunek_KNTOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_JSON_dodaj_rachunek_KNTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_JSON_dodaj_rachunek_KNTCompleted(Me, New JK_JSON_dodaj_rachunek_KNTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request carries one JSON string plus _KEY, with the same shape as JK_dodaj_rejestr_KB
    ''' but a different action and wrapper name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_zapis_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_zapis_KB(ByVal _JSON As String, ByVal _KEY As String) As String
        ' The reply is returned as a raw string. Any structure inside it is left to the caller to
        ' parse.
        Dim results() As Object = Me.Invoke("JK_dodaj_zapis_KB", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_zapis_KBAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_zapis_KBAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion callback for this operation is bound on the first use of this method per
    ''' instance.
    ''' </summary>
    Public Overloads Sub JK_dodaj_zapis_KBAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_zapis_KBOperationCompleted Is Nothing) Then
            Me.JK_dodaj_zapis_KBOperationCompleted = AddressOf Me.OnJK_dodaj_zapis_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_dodaj_zapis_KB", New Object() {_JSON, _KEY}, Me.JK_dodaj_zapis_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_zapis_KBOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_zapis_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_zapis_KBCompleted(Me, New JK_dodaj_zapis_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three elements are sent: the JSON body, the _BZp_BZpID identifier, then _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_zapis_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_zapis_KB(ByVal _JSON As String, ByVal _BZp_BZpID As String, ByVal _KEY As String) As String
        ' The order matches the signature. The identifier sits in the middle, as in
        ' JK_edytuj_rejestr_KB.
        Dim results() As Object = Me.Invoke("JK_edytuj_zapis_KB", New Object() {_JSON, _BZp_BZpID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_edytuj_zapis_KBAsync(ByVal _JSON As String, ByVal _BZp_BZpID As String, ByVal _KEY As String)
        Me.JK_edytuj_zapis_KBAsync(_JSON, _BZp_BZpID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The async variant passes the same three values plus userState, which comes back through
    ''' JK_edytuj_zapis_KBCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub JK_edytuj_zapis_KBAsync(ByVal _JSON As String, ByVal _BZp_BZpID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_zapis_KBOperationCompleted Is Nothing) Then
            Me.JK_edytuj_zapis_KBOperationCompleted = AddressOf Me.OnJK_edytuj_zapis_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_edytuj_zapis_KB", New Object() {_JSON, _BZp_BZpID, _KEY}, Me.JK_edytuj_zapis_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_zapis_KBOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_zapis_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_zapis_KBCompleted(Me, New JK_edytuj_zapis_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This call takes only the _BZp_BZpID identifier and _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_zapis_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_zapis_KB(ByVal _BZp_BZpID As String, ByVal _KEY As String) As String
        ' Any error reported by the service inside a normal reply string is not detected here.
        ' Only transport errors and SOAP faults raise exceptions.
        Dim results() As Object = Me.Invoke("JK_usun_zapis_KB", New Object() {_BZp_BZpID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_usun_zapis_KBAsync(ByVal _BZp_BZpID As String, ByVal _KEY As String)
        Me.JK_usun_zapis_KBAsync(_BZp_BZpID, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_usun_zapis_KBAsync(ByVal _BZp_BZpID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_zapis_KBOperationCompleted Is Nothing) Then
            Me.JK_usun_zapis_KBOperationCompleted = AddressOf Me.OnJK_usun_zapis_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_usun_zapis_KB", New Object() {_BZp_BZpID, _KEY}, Me.JK_usun_zapis_KBOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This has the same handler-present guard as the other completion callbacks. Removing it would
    ''' raise the event with no subscribers, which is harmless, but it is kept consistent with the
    ''' others.
    ''' </summary>
    Private Sub OnJK_usun_zapis_KBOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_zapis_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_zapis_KBCompleted(Me, New JK_usun_zapis_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three strings are sent: the _TrN_TrNID identifier, the _Rejestr value and _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Ksieguj_dokument_do_VAT", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Ksieguj_dokument_do_VAT(ByVal _TrN_TrNID As String, ByVal _Rejestr As String, ByVal _KEY As String) As String
        ' _Rejestr is passed through unchecked. Validating it is left to the remote side.
        Dim results() As Object = Me.Invoke("JK_Ksieguj_dokument_do_VAT", New Object() {_TrN_TrNID, _Rejestr, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_Ksieguj_dokument_do_VATAsync(ByVal _TrN_TrNID As String, ByVal _Rejestr As String, ByVal _KEY As String)
        Me.JK_Ksieguj_dokument_do_VATAsync(_TrN_TrNID, _Rejestr, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The full async overload routes completion to JK_Ksieguj_dokument_do_VATCompleted.
    ''' </summary>
    Public Overloads Sub JK_Ksieguj_dokument_do_VATAsync(ByVal _TrN_TrNID As String, ByVal _Rejestr As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_Ksieguj_dokument_do_VATOperationCompleted Is Nothing) Then
            Me.JK_Ksieguj_dokument_do_VATOperationCompleted = AddressOf Me.OnJK_Ksieguj_dokument_do_VATOperationCompleted
        End If
        Me.InvokeAsync("JK_Ksieguj_dokument_do_VAT", New Object() {_TrN_TrNID, _Rejestr, _KEY}, Me.JK_Ksieguj_dokument_do_VATOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_Ksieguj_dokument_do_VATOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_Ksieguj_dokument_do_VATCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_Ksieguj_dokument_do_VATCompleted(Me, New JK_Ksieguj_dokument_do_VATCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two separate JSON strings are sent, _JSON_Nag and _JSON_Elem, as distinct elements, followed
    ''' by _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_dokumentHA", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_dokumentHA(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _KEY As String) As String
        ' The two JSON arguments keep their declared order. Swapping them would put each payload
        ' under the other's element name.
        Dim results() As Object = Me.Invoke("JK_dodaj_dokumentHA", New Object() {_JSON_Nag, _JSON_Elem, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_dokumentHAAsync(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _KEY As String)
        Me.JK_dodaj_dokumentHAAsync(_JSON_Nag, _JSON_Elem, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both JSON strings and _KEY are forwarded in the same order as the blocking call.
    ''' </summary>
    Public Overloads Sub JK_dodaj_dokumentHAAsync(ByVal _JSON_Nag As String, ByVal _JSON_Elem As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_dokumentHAOperationCompleted Is Nothing) Then
            Me.JK_dodaj_dokumentHAOperationCompleted = AddressOf Me.OnJK_dodaj_dokumentHAOperationCompleted
        End If
        Me.InvokeAsync("JK_dodaj_dokumentHA", New Object() {_JSON_Nag, _JSON_Elem, _KEY}, Me.JK_dodaj_dokumentHAOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_dokumentHAOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_dokumentHACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_dokumentHACompleted(Me, New JK_dodaj_dokumentHACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This call takes the same _TrN_TrNID identifier used by JK_Ksieguj_dokument_do_VAT and
    ''' JK_ksieguj_HA_do_KH.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_dokumentHA", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_dokumentHA(ByVal _TrN_TrNID As String, ByVal _KEY As String) As String
        ' This is a two-element positional array, identifier first.
        Dim results() As Object = Me.Invoke("JK_usun_dokumentHA", New Object() {_TrN_TrNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_usun_dokumentHAAsync(ByVal _TrN_TrNID As String, ByVal _KEY As String)
        Me.JK_usun_dokumentHAAsync(_TrN_TrNID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field for this operation is created on first use and then reused for later
    ''' calls.
    ''' </summary>
    Public Overloads Sub JK_usun_dokumentHAAsync(ByVal _TrN_TrNID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_dokumentHAOperationCompleted Is Nothing) Then
            Me.JK_usun_dokumentHAOperationCompleted = AddressOf Me.OnJK_usun_dokumentHAOperationCompleted
        End If
        Me.InvokeAsync("JK_usun_dokumentHA", New Object() {_TrN_TrNID, _KEY}, Me.JK_usun_dokumentHAOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_dokumentHAOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_dokumentHACompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_dokumentHACompleted(Me, New JK_usun_dokumentHACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five strings are sent in this order: _TypDok, _DataKs, _TrN_TrNID, _SKN_SKNID, then _KEY.
    ''' _DataKs is sent as plain text, so its date format is set by the caller, not by this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_ksieguj_HA_do_KH", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_ksieguj_HA_do_KH(ByVal _TypDok As String, ByVal _DataKs As String, ByVal _TrN_TrNID As String, ByVal _SKN_SKNID As String, ByVal _KEY As String) As String
        ' The array order must match the parameter order, since the serializer pairs each slot
        ' with the parameter in the same position.
        Dim results() As Object = Me.Invoke("JK_ksieguj_HA_do_KH", New Object() {_TypDok, _DataKs, _TrN_TrNID, _SKN_SKNID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_ksieguj_HA_do_KHAsync(ByVal _TypDok As String, ByVal _DataKs As String, ByVal _TrN_TrNID As String, ByVal _SKN_SKNID As String, ByVal _KEY As String)
        Me.JK_ksieguj_HA_do_KHAsync(_TypDok, _DataKs, _TrN_TrNID, _SKN_SKNID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' This forwards the five wire values and keeps userState separate, to be returned in
    ''' JK_ksieguj_HA_do_KHCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub JK_ksieguj_HA_do_KHAsync(ByVal _TypDok As String, ByVal _DataKs As String, ByVal _TrN_TrNID As String, ByVal _SKN_SKNID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_ksieguj_HA_do_KHOperationCompleted Is Nothing) Then
            Me.JK_ksieguj_HA_do_KHOperationCompleted = AddressOf Me.OnJK_ksieguj_HA_do_KHOperationCompleted
        End If
        ' The operation name string must match the blocking method name so that InvokeAsync
        ' resolves the same SOAP metadata.
        Me.InvokeAsync("JK_ksieguj_HA_do_KH", New Object() {_TypDok, _DataKs, _TrN_TrNID, _SKN_SKNID, _KEY}, Me.JK_ksieguj_HA_do_KHOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_ksieguj_HA_do_KHOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_ksieguj_HA_do_KHCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_ksieguj_HA_do_KHCompleted(Me, New JK_ksieguj_HA_do_KHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five string parameters, starting with _Wydruk_Filtr and ending with _KEY, become the
    ''' wrapper's child elements in this order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Wydruk_Generuj", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Wydruk_Generuj(ByVal _Wydruk_Filtr As String, ByVal _Wydruk_TYP As String, ByVal _Wydruk_ID As String, ByVal _Wydruk_Nazwa As String, ByVal _KEY As String) As String
        ' The reply is taken from results(0) like every other call in this class. Whatever the
        ' generated output is, it reaches the caller only as that string.
        Dim results() As Object = Me.Invoke("JK_Wydruk_Generuj", New Object() {_Wydruk_Filtr, _Wydruk_TYP, _Wydruk_ID, _Wydruk_Nazwa, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_Wydruk_GenerujAsync(ByVal _Wydruk_Filtr As String, ByVal _Wydruk_TYP As String, ByVal _Wydruk_ID As String, ByVal _Wydruk_Nazwa As String, ByVal _KEY As String)
        Me.JK_Wydruk_GenerujAsync(_Wydruk_Filtr, _Wydruk_TYP, _Wydruk_ID, _Wydruk_Nazwa, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' This is the last async entry point in the class. It follows the same lazy binding and
    ''' InvokeAsync steps as the others.
    ''' </summary>
    Public Overloads Sub JK_Wydruk_GenerujAsync(ByVal _Wydruk_Filtr As String, ByVal _Wydruk_TYP As String, ByVal _Wydruk_ID As String, ByVal _Wydruk_Nazwa As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_Wydruk_GenerujOperationCompleted Is Nothing) Then
            Me.JK_Wydruk_GenerujOperationCompleted = AddressOf Me.OnJK_Wydruk_GenerujOperationCompleted
        End If
        ' If the proxy is cancelled or the call fails, the event still fires, with Cancelled or
        ' Error set, and the caller has to check those before reading the result.
        Me.InvokeAsync("JK_Wydruk_Generuj", New Object() {_Wydruk_Filtr, _Wydruk_TYP, _Wydruk_ID, _Wydruk_Nazwa, _KEY}, Me.JK_Wydruk_GenerujOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once for each completed JK_Wydruk_Generuj async call.
    ''' </summary>
    Private Sub OnJK_Wydruk_GenerujOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_Wydruk_GenerujCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results array, and the single string reply sits in its
            ' first slot, as in the blocking path.
            RaiseEvent JK_Wydruk_GenerujCompleted(Me, New JK_Wydruk_GenerujCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
