' Each method here exposes a remote SOAP operation through a web service client proxy that
' inherits SoapHttpClientProtocol. Every operation sends a few strings and receives one string.
' Most operations come in three forms. A blocking function calls Invoke and casts the first result
' element to String. A short Async overload forwards with a Nothing userState. A full Async
' overload creates a per-operation completion delegate once, stores it in a field and hands it to
' InvokeAsync. When the request finishes, the base class calls the matching private handler, which
' wraps the outcome in an operation-specific event args object and raises the matching Completed
' event if a handler is attached.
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
    ''' This method returns as soon as the request is started, and the reply arrives only through
    ''' the JK_dodaj_srodek_trwalyCompleted event. The userState given here comes back unchanged in
    ''' that event's args, so a caller with several overlapping requests can match each reply to its
    ''' request.
    ''' </summary>
    Public Overloads Sub JK_dodaj_srodek_trwalyAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and kept in the field, so every
        ' later call of this operation reuses the same instance instead of allocating a new one.
        If (Me.JK_dodaj_srodek_trwalyOperationCompleted Is Nothing) Then
            Me.JK_dodaj_srodek_trwalyOperationCompleted = AddressOf Me.OnJK_dodaj_srodek_trwalyOperationCompleted
        End If
        ' InvokeAsync finds the SOAP metadata by the operation name string, which must match a
        ' proxy method exactly. It matches array elements to that method's parameters by position,
        ' so _JSON must come before _KEY.
        Me.InvokeAsync("JK_dodaj_srodek_trwaly", New Object() {_JSON, _KEY}, Me.JK_dodaj_srodek_trwalyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this when the asynchronous request ends. The argument is typed Object
    ''' but carries an InvokeCompletedEventArgs, which is why it is cast before use.
    ''' </summary>
    Private Sub OnJK_dodaj_srodek_trwalyOperationCompleted(ByVal arg As Object)
        ' JK_dodaj_srodek_trwalyCompletedEvent is the backing field that Visual Basic generates
        ' for the event. Testing it for Nothing skips building the event args object when no
        ' handler is attached.
        If (Not (Me.JK_dodaj_srodek_trwalyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a SOAP fault or
            ' cancellation reaches the handler as data instead of being thrown on this path.
            RaiseEvent JK_dodaj_srodek_trwalyCompleted(Me, New JK_dodaj_srodek_trwalyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The action URI is sent as the SOAP action of the request. With Wrapped style and Literal
    ''' use, the three parameters become child elements named after the parameters, inside one
    ''' request element in the stated namespace. Renaming _JSON, _SrT_SrTID or _KEY therefore
    ''' changes the XML sent to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_srodek_trwaly", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_srodek_trwaly(ByVal _JSON As String, ByVal _SrT_SrTID As String, ByVal _KEY As String) As String
        ' Invoke blocks the calling thread until the reply is read, then returns an array whose
        ' first element holds the return value. A SOAP fault or network failure comes out of this
        ' call as an exception, not as a result.
        Dim results() As Object = Me.Invoke("JK_edytuj_srodek_trwaly", New Object() {_JSON, _SrT_SrTID, _KEY})
        ' The wrapped reply carries a single return value, so only element 0 is read and converted
        ' to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means every reply of this overload carries the same UserState.
    ''' Overlapping requests that must be told apart in the handler need the four-argument overload.
    ''' </summary>
    Public Overloads Sub JK_edytuj_srodek_trwalyAsync(ByVal _JSON As String, ByVal _SrT_SrTID As String, ByVal _KEY As String)
        Me.JK_edytuj_srodek_trwalyAsync(_JSON, _SrT_SrTID, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_edytuj_srodek_trwalyAsync(ByVal _JSON As String, ByVal _SrT_SrTID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_srodek_trwalyOperationCompleted Is Nothing) Then
            Me.JK_edytuj_srodek_trwalyOperationCompleted = AddressOf Me.OnJK_edytuj_srodek_trwalyOperationCompleted
        End If
        ' The array order must be _JSON, _SrT_SrTID, _KEY, as in the blocking function. If two
        ' elements were swapped, the code would still compile but would send each value under the
        ' other parameter's element name.
        Me.InvokeAsync("JK_edytuj_srodek_trwaly", New Object() {_JSON, _SrT_SrTID, _KEY}, Me.JK_edytuj_srodek_trwalyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_srodek_trwalyOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result of this call is discarded here.
        If (Not (Me.JK_edytuj_srodek_trwalyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Each operation uses its own event args type, so a handler for this event receives
            ' only replies of this operation, never replies of another one.
            RaiseEvent JK_edytuj_srodek_trwalyCompleted(Me, New JK_edytuj_srodek_trwalyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply for this operation is described by the same wrapped, literal binding as the
    ''' others, but the request carries only the identifier string and _KEY, with no JSON payload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_srodek_trwaly", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_srodek_trwaly(ByVal _SrT_SrTID As String, ByVal _KEY As String) As String
        ' A two-element array, in the same order as the parameters of JK_usun_srodek_trwaly.
        Dim results() As Object = Me.Invoke("JK_usun_srodek_trwaly", New Object() {_SrT_SrTID, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This overload only forwards with a Nothing userState. The delegate setup and the request are
    ''' in the overload below.
    ''' </summary>
    Public Overloads Sub JK_usun_srodek_trwalyAsync(ByVal _SrT_SrTID As String, ByVal _KEY As String)
        Me.JK_usun_srodek_trwalyAsync(_SrT_SrTID, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_usun_srodek_trwalyAsync(ByVal _SrT_SrTID As String, ByVal _KEY As String, ByVal userState As Object)
        ' The first asynchronous call assigns the field, and it stays set for the life of this
        ' proxy instance.
        If (Me.JK_usun_srodek_trwalyOperationCompleted Is Nothing) Then
            Me.JK_usun_srodek_trwalyOperationCompleted = AddressOf Me.OnJK_usun_srodek_trwalyOperationCompleted
        End If
        ' The same operation name and argument order as the blocking JK_usun_srodek_trwaly, so
        ' both paths send an identical request body.
        Me.InvokeAsync("JK_usun_srodek_trwaly", New Object() {_SrT_SrTID, _KEY}, Me.JK_usun_srodek_trwalyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_srodek_trwalyOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the completed outcome, including any Error, is silently
        ' dropped.
        If (Not (Me.JK_usun_srodek_trwalyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_srodek_trwalyCompleted(Me, New JK_usun_srodek_trwalyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' All seven parameters are declared String, so numeric-looking values are formatted by the
    ''' caller and sent as text. The proxy performs no validation, range check or conversion on
    ''' them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_generuj_AM_srodek_trwaly", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_generuj_AM_srodek_trwaly(ByVal _SrT_SrTID As String, ByVal _poczOORok As String, ByVal _poczOOMiesiac As String, ByVal _dlugoscOO As String, ByVal _rokAM As String, ByVal _miesiacAM As String, ByVal _KEY As String) As String
        ' Seven arguments produce a seven-element array in declaration order. If a parameter is
        ' added to the signature, it must be added at the same position here and in both Async
        ' overloads, or the values shift onto the wrong elements.
        Dim results() As Object = Me.Invoke("JK_generuj_AM_srodek_trwaly", New Object() {_SrT_SrTID, _poczOORok, _poczOOMiesiac, _dlugoscOO, _rokAM, _miesiacAM, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_generuj_AM_srodek_trwalyAsync(ByVal _SrT_SrTID As String, ByVal _poczOORok As String, ByVal _poczOOMiesiac As String, ByVal _dlugoscOO As String, ByVal _rokAM As String, ByVal _miesiacAM As String, ByVal _KEY As String)
        ' Forwards all seven strings unchanged, in the same order, and adds Nothing as userState.
        Me.JK_generuj_AM_srodek_trwalyAsync(_SrT_SrTID, _poczOORok, _poczOOMiesiac, _dlugoscOO, _rokAM, _miesiacAM, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_generuj_AM_srodek_trwalyAsync(ByVal _SrT_SrTID As String, ByVal _poczOORok As String, ByVal _poczOOMiesiac As String, ByVal _dlugoscOO As String, ByVal _rokAM As String, ByVal _miesiacAM As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_generuj_AM_srodek_trwalyOperationCompleted Is Nothing) Then
            Me.JK_generuj_AM_srodek_trwalyOperationCompleted = AddressOf Me.OnJK_generuj_AM_srodek_trwalyOperationCompleted
        End If
        ' The array here repeats the order used by the blocking JK_generuj_AM_srodek_trwaly, and
        ' the two must be kept identical.
        Me.InvokeAsync("JK_generuj_AM_srodek_trwaly", New Object() {_SrT_SrTID, _poczOORok, _poczOOMiesiac, _dlugoscOO, _rokAM, _miesiacAM, _KEY}, Me.JK_generuj_AM_srodek_trwalyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_generuj_AM_srodek_trwalyOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_generuj_AM_srodek_trwalyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args are created only after the null check passes, so nothing is allocated
            ' when no handler listens.
            RaiseEvent JK_generuj_AM_srodek_trwalyCompleted(Me, New JK_generuj_AM_srodek_trwalyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request element contains _SrH_SrHID and _KEY only, and the reply is a single string like
    ''' the other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_Ksieguj_AM_srodek_trwaly_do_KPiR", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_Ksieguj_AM_srodek_trwaly_do_KPiR(ByVal _SrH_SrHID As String, ByVal _KEY As String) As String
        ' Like the other blocking calls, this holds the caller's thread until the server replies
        ' or the request fails.
        Dim results() As Object = Me.Invoke("JK_Ksieguj_AM_srodek_trwaly_do_KPiR", New Object() {_SrH_SrHID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_Ksieguj_AM_srodek_trwaly_do_KPiRAsync(ByVal _SrH_SrHID As String, ByVal _KEY As String)
        Me.JK_Ksieguj_AM_srodek_trwaly_do_KPiRAsync(_SrH_SrHID, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_Ksieguj_AM_srodek_trwaly_do_KPiRAsync(ByVal _SrH_SrHID As String, ByVal _KEY As String, ByVal userState As Object)
        ' This is the same lazy, single assignment of the per-operation delegate, which keeps one
        ' callback instance per operation per proxy.
        If (Me.JK_Ksieguj_AM_srodek_trwaly_do_KPiROperationCompleted Is Nothing) Then
            Me.JK_Ksieguj_AM_srodek_trwaly_do_KPiROperationCompleted = AddressOf Me.OnJK_Ksieguj_AM_srodek_trwaly_do_KPiROperationCompleted
        End If
        Me.InvokeAsync("JK_Ksieguj_AM_srodek_trwaly_do_KPiR", New Object() {_SrH_SrHID, _KEY}, Me.JK_Ksieguj_AM_srodek_trwaly_do_KPiROperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_Ksieguj_AM_srodek_trwaly_do_KPiROperationCompleted(ByVal arg As Object)
        ' The check uses the event's backing field, because Visual Basic offers no other way to
        ' see from inside the class whether handlers are attached.
        If (Not (Me.JK_Ksieguj_AM_srodek_trwaly_do_KPiRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_Ksieguj_AM_srodek_trwaly_do_KPiRCompleted(Me, New JK_Ksieguj_AM_srodek_trwaly_do_KPiRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes the same parameter shape as JK_dodaj_forme_platnosci and
    ''' JK_dodaj_raport_KB: a JSON string followed by _KEY. Only the action URI and the operation
    ''' name string differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_srodek_transportu", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_srodek_transportu(ByVal _JSON As String, ByVal _KEY As String) As String
        ' A mistyped operation name string would not be caught by the compiler. The mismatch would
        ' appear only at run time, when the base class looks up the method metadata.
        Dim results() As Object = Me.Invoke("JK_dodaj_srodek_transportu", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_srodek_transportuAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_srodek_transportuAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState object is kept by reference and returned in the Completed event args.
    ''' </summary>
    Public Overloads Sub JK_dodaj_srodek_transportuAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_srodek_transportuOperationCompleted Is Nothing) Then
            Me.JK_dodaj_srodek_transportuOperationCompleted = AddressOf Me.OnJK_dodaj_srodek_transportuOperationCompleted
        End If
        Me.InvokeAsync("JK_dodaj_srodek_transportu", New Object() {_JSON, _KEY}, Me.JK_dodaj_srodek_transportuOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_srodek_transportuOperationCompleted(ByVal arg As Object)
        ' Completion handlers run once per finished request, whether it succeeded, failed or was
        ' cancelled.
        If (Not (Me.JK_dodaj_srodek_transportuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_srodek_transportuCompleted(Me, New JK_dodaj_srodek_transportuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This edit operation follows the JSON, identifier, _KEY order used by the other edit
    ''' operations. The identifier travels as a string element named _AuE_AuEID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_srodek_transportu", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_srodek_transportu(ByVal _JSON As String, ByVal _AuE_AuEID As String, ByVal _KEY As String) As String
        ' Three arguments, matched by position to the parameters of JK_edytuj_srodek_transportu.
        Dim results() As Object = Me.Invoke("JK_edytuj_srodek_transportu", New Object() {_JSON, _AuE_AuEID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_edytuj_srodek_transportuAsync(ByVal _JSON As String, ByVal _AuE_AuEID As String, ByVal _KEY As String)
        Me.JK_edytuj_srodek_transportuAsync(_JSON, _AuE_AuEID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call starts a separate request, and any number may be outstanding at once. All of them
    ''' share the single completion delegate stored in the field.
    ''' </summary>
    Public Overloads Sub JK_edytuj_srodek_transportuAsync(ByVal _JSON As String, ByVal _AuE_AuEID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_srodek_transportuOperationCompleted Is Nothing) Then
            Me.JK_edytuj_srodek_transportuOperationCompleted = AddressOf Me.OnJK_edytuj_srodek_transportuOperationCompleted
        End If
        Me.InvokeAsync("JK_edytuj_srodek_transportu", New Object() {_JSON, _AuE_AuEID, _KEY}, Me.JK_edytuj_srodek_transportuOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_srodek_transportuOperationCompleted(ByVal arg As Object)
        ' Skipping the raise when no handler is attached keeps the completion path free of work.
        If (Not (Me.JK_edytuj_srodek_transportuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_srodek_transportuCompleted(Me, New JK_edytuj_srodek_transportuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_srodek_transportu", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_srodek_transportu(ByVal _AuE_AuEID As String, ByVal _KEY As String) As String
        ' The identifier comes first and _KEY second, which is the same layout as the other delete
        ' operations.
        Dim results() As Object = Me.Invoke("JK_usun_srodek_transportu", New Object() {_AuE_AuEID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_usun_srodek_transportuAsync(ByVal _AuE_AuEID As String, ByVal _KEY As String)
        Me.JK_usun_srodek_transportuAsync(_AuE_AuEID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is per operation, so the delete and edit requests for the same kind of
    ''' record report through different events.
    ''' </summary>
    Public Overloads Sub JK_usun_srodek_transportuAsync(ByVal _AuE_AuEID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_srodek_transportuOperationCompleted Is Nothing) Then
            Me.JK_usun_srodek_transportuOperationCompleted = AddressOf Me.OnJK_usun_srodek_transportuOperationCompleted
        End If
        Me.InvokeAsync("JK_usun_srodek_transportu", New Object() {_AuE_AuEID, _KEY}, Me.JK_usun_srodek_transportuOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_srodek_transportuOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_srodek_transportuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_srodek_transportuCompleted(Me, New JK_usun_srodek_transportuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute values must agree with the service's description. A different namespace or
    ''' parameter style would produce XML the server does not expect.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_forme_platnosci", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_forme_platnosci(ByVal _JSON As String, ByVal _KEY As String) As String
        ' The server's reply string is returned as is, and any structure inside it is left for the
        ' caller to read.
        Dim results() As Object = Me.Invoke("JK_dodaj_forme_platnosci", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_forme_platnosciAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_forme_platnosciAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion handler below is attached lazily, on the first call to this overload.
    ''' </summary>
    Public Overloads Sub JK_dodaj_forme_platnosciAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_forme_platnosciOperationCompleted Is Nothing) Then
            Me.JK_dodaj_forme_platnosciOperationCompleted = AddressOf Me.OnJK_dodaj_forme_platnosciOperationCompleted
        End If
        Me.InvokeAsync("JK_dodaj_forme_platnosci", New Object() {_JSON, _KEY}, Me.JK_dodaj_forme_platnosciOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_forme_platnosciOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the reply of an asynchronous call is never seen by anyone.
        If (Not (Me.JK_dodaj_forme_platnosciCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_forme_platnosciCompleted(Me, New JK_dodaj_forme_platnosciCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The third parameter, _BRa_BRaID, identifies the target and is sent as text between _JSON and
    ''' _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_forme_platnosci", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_forme_platnosci(ByVal _JSON As String, ByVal _BRa_BRaID As String, ByVal _KEY As String) As String
        ' The parameter order of this array must stay aligned with both the signature and the
        ' Async overloads below.
        Dim results() As Object = Me.Invoke("JK_edytuj_forme_platnosci", New Object() {_JSON, _BRa_BRaID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_edytuj_forme_platnosciAsync(ByVal _JSON As String, ByVal _BRa_BRaID As String, ByVal _KEY As String)
        Me.JK_edytuj_forme_platnosciAsync(_JSON, _BRa_BRaID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The returned reply and any Error come back only through JK_edytuj_forme_platnosciCompleted,
    ''' never as a return value.
    ''' </summary>
    Public Overloads Sub JK_edytuj_forme_platnosciAsync(ByVal _JSON As String, ByVal _BRa_BRaID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_forme_platnosciOperationCompleted Is Nothing) Then
            Me.JK_edytuj_forme_platnosciOperationCompleted = AddressOf Me.OnJK_edytuj_forme_platnosciOperationCompleted
        End If
        Me.InvokeAsync("JK_edytuj_forme_platnosci", New Object() {_JSON, _BRa_BRaID, _KEY}, Me.JK_edytuj_forme_platnosciOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_forme_platnosciOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_forme_platnosciCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_forme_platnosciCompleted(Me, New JK_edytuj_forme_platnosciCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A two-parameter delete call, identical in shape to the other delete operations apart from
    ''' the element name of the identifier.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_forme_platnosci", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_forme_platnosci(ByVal _BRa_BRaID As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_usun_forme_platnosci", New Object() {_BRa_BRaID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_usun_forme_platnosciAsync(ByVal _BRa_BRaID As String, ByVal _KEY As String)
        Me.JK_usun_forme_platnosciAsync(_BRa_BRaID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is passed straight to InvokeAsync, which returns it in the completion args.
    ''' </summary>
    Public Overloads Sub JK_usun_forme_platnosciAsync(ByVal _BRa_BRaID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_forme_platnosciOperationCompleted Is Nothing) Then
            Me.JK_usun_forme_platnosciOperationCompleted = AddressOf Me.OnJK_usun_forme_platnosciOperationCompleted
        End If
        Me.InvokeAsync("JK_usun_forme_platnosci", New Object() {_BRa_BRaID, _KEY}, Me.JK_usun_forme_platnosciOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_forme_platnosciOperationCompleted(ByVal arg As Object)
        ' As in every handler here, the cast assumes the base class supplied an
        ' InvokeCompletedEventArgs, which is what InvokeAsync delivers.
        If (Not (Me.JK_usun_forme_platnosciCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_forme_platnosciCompleted(Me, New JK_usun_forme_platnosciCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The report operations use the same three-method pattern: add takes JSON and _KEY, edit adds
    ''' an identifier, and delete takes the identifier and _KEY.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_raport_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_raport_KB(ByVal _JSON As String, ByVal _KEY As String) As String
        ' A two-element array, in the same order as the parameters of JK_dodaj_raport_KB.
        Dim results() As Object = Me.Invoke("JK_dodaj_raport_KB", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_raport_KBAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_raport_KBAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' This overload owns the lazy setup, so the short overload relies on it and must keep
    ''' forwarding here.
    ''' </summary>
    Public Overloads Sub JK_dodaj_raport_KBAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_raport_KBOperationCompleted Is Nothing) Then
            Me.JK_dodaj_raport_KBOperationCompleted = AddressOf Me.OnJK_dodaj_raport_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_dodaj_raport_KB", New Object() {_JSON, _KEY}, Me.JK_dodaj_raport_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_raport_KBOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_raport_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_raport_KBCompleted(Me, New JK_dodaj_raport_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' _BRp_BRpID becomes a child element between _JSON and _KEY in the wrapped request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_raport_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_raport_KB(ByVal _JSON As String, ByVal _BRp_BRpID As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_edytuj_raport_KB", New Object() {_JSON, _BRp_BRpID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_edytuj_raport_KBAsync(ByVal _JSON As String, ByVal _BRp_BRpID As String, ByVal _KEY As String)
        Me.JK_edytuj_raport_KBAsync(_JSON, _BRp_BRpID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The asynchronous edit sends exactly the same three values, in the same order, as the
    ''' blocking JK_edytuj_raport_KB.
    ''' </summary>
    Public Overloads Sub JK_edytuj_raport_KBAsync(ByVal _JSON As String, ByVal _BRp_BRpID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_raport_KBOperationCompleted Is Nothing) Then
            Me.JK_edytuj_raport_KBOperationCompleted = AddressOf Me.OnJK_edytuj_raport_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_edytuj_raport_KB", New Object() {_JSON, _BRp_BRpID, _KEY}, Me.JK_edytuj_raport_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_raport_KBOperationCompleted(ByVal arg As Object)
        ' Handlers attached after a request has finished do not receive that request's result,
        ' because the check runs only once, at completion.
        If (Not (Me.JK_edytuj_raport_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_raport_KBCompleted(Me, New JK_edytuj_raport_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the last operation of the file and keeps the same two-argument delete layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_raport_KB", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_raport_KB(ByVal _BRp_BRpID As String, ByVal _KEY As String) As String
        ' Element 0 of the returned array is the single string that the server sends back.
        Dim results() As Object = Me.Invoke("JK_usun_raport_KB", New Object() {_BRp_BRpID, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_usun_raport_KBAsync(ByVal _BRp_BRpID As String, ByVal _KEY As String)
        Me.JK_usun_raport_KBAsync(_BRp_BRpID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with every Async overload here, a Nothing userState is allowed and is forwarded as is.
    ''' </summary>
    Public Overloads Sub JK_usun_raport_KBAsync(ByVal _BRp_BRpID As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_raport_KBOperationCompleted Is Nothing) Then
            Me.JK_usun_raport_KBOperationCompleted = AddressOf Me.OnJK_usun_raport_KBOperationCompleted
        End If
        Me.InvokeAsync("JK_usun_raport_KB", New Object() {_BRp_BRpID, _KEY}, Me.JK_usun_raport_KBOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_usun_raport_KBOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_raport_KBCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args type is specific to this operation, so handlers for other operations
            ' are never called with this reply.
            RaiseEvent JK_usun_raport_KBCompleted(Me, New JK_usun_raport_KBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
