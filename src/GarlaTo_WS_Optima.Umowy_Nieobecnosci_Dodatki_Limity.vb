' Exposes a set of remote SOAP operations as members of one client proxy class, offering most of
' them as a blocking call and as an event-based asynchronous pair. A blocking method packs its
' arguments into an object array in declared order, passes them to the inherited Invoke, and
' returns the first element of the reply cast to String. The asynchronous overloads create and
' cache one completion callback per operation on first use. They hand that callback and an
' optional caller token to InvokeAsync, and the callback re-raises the outcome as the operation's
' Completed event only when a handler is attached. Most inputs are strings, often a JSON payload
' plus a _KEY value, and every reply is read back as a single string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first argument is the SOAPAction header value sent with the request. Literal use with
    ''' Wrapped style means the body holds one element named after the operation, with a child
    ''' element per parameter named exactly as the VB parameter, so renaming _JSON or _KEY here
    ''' changes the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_umowe_C_P", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_umowe_C_P(ByVal _JSON As String, ByVal _PRA_PraId As String, ByVal _UMW_UmwId As String, ByVal _KEY As String) As String
        ' Invoke blocks the calling thread until the reply is parsed. A SOAP fault comes back as a
        ' SoapException and a transport failure as a WebException, and neither is caught here. The
        ' array must list the arguments in the same order as the method's parameters, because
        ' Invoke maps them by position.
        Dim results() As Object = Me.Invoke("JK_edytuj_umowe_C_P", New Object() {_JSON, _PRA_PraId, _UMW_UmwId, _KEY})
        ' Invoke puts the return value at index 0, followed by any ByRef or out parameters, and
        ' this method has none, so only index 0 is read.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This convenience overload passes Nothing as the caller token, so the Completed handler
    ''' cannot tell this call apart from other untagged calls.
    ''' </summary>
    Public Overloads Sub JK_edytuj_umowe_C_PAsync(ByVal _JSON As String, ByVal _PRA_PraId As String, ByVal _UMW_UmwId As String, ByVal _KEY As String)
        Me.JK_edytuj_umowe_C_PAsync(_JSON, _PRA_PraId, _UMW_UmwId, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_edytuj_umowe_C_PAsync(ByVal _JSON As String, ByVal _PRA_PraId As String, ByVal _UMW_UmwId As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call and then reused for every
        ' later call of this operation, so the instance handed to InvokeAsync stays the same.
        If (Me.JK_edytuj_umowe_C_POperationCompleted Is Nothing) Then
            Me.JK_edytuj_umowe_C_POperationCompleted = AddressOf Me.OnJK_edytuj_umowe_C_POperationCompleted
        End If
        ' InvokeAsync returns at once. The callback is posted back through the synchronization
        ' context that was current when this line ran, so in a UI application the Completed
        ' handler runs on the UI thread. userState comes back unchanged in the event arguments and
        ' also identifies the call to CancelAsync.
        Me.InvokeAsync("JK_edytuj_umowe_C_P", New Object() {_JSON, _PRA_PraId, _UMW_UmwId, _KEY}, Me.JK_edytuj_umowe_C_POperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled, and
    ''' turns the untyped callback argument into this operation's own event.
    ''' </summary>
    Private Sub OnJK_edytuj_umowe_C_POperationCompleted(ByVal arg As Object)
        ' JK_edytuj_umowe_C_PCompletedEvent is the backing field VB creates for the event. When no
        ' handler is attached, nothing is raised, and any result or error from the call is dropped
        ' without reaching the caller.
        If (Not (Me.JK_edytuj_umowe_C_PCompletedEvent) Is Nothing) Then
            ' The callback signature only offers Object, but InvokeAsync always supplies an
            ' InvokeCompletedEventArgs, so this conversion is needed to read the outcome.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler must
            ' check Error and Cancelled before trusting the returned string.
            RaiseEvent JK_edytuj_umowe_C_PCompleted(Me, New JK_edytuj_umowe_C_PCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike JK_edytuj_umowe_C_P, this operation types _PRA_PraId as Integer, so the element
    ''' carries a number. For example, 42 is sent as the text 42, and a caller holding the string
    ''' form used by the edit call has to convert it first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_umowe_C_P", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_umowe_C_P(ByVal _PRA_PraId As Integer, ByVal _UMW_UmwId As String, ByVal _KEY As String) As String
        ' Three arguments in declared order: the Integer worker value, then _UMW_UmwId, then _KEY.
        Dim results() As Object = Me.Invoke("JK_usun_umowe_C_P", New Object() {_PRA_PraId, _UMW_UmwId, _KEY})
        ' Reads the single string reply at index 0, the same way as the other blocking calls.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the four-argument overload with no caller token.
    ''' </summary>
    Public Overloads Sub JK_usun_umowe_C_PAsync(ByVal _PRA_PraId As Integer, ByVal _UMW_UmwId As String, ByVal _KEY As String)
        Me.JK_usun_umowe_C_PAsync(_PRA_PraId, _UMW_UmwId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy callback setup as the other operations, but kept in this operation's own cached
    ''' field, so completions of different operations never share a handler.
    ''' </summary>
    Public Overloads Sub JK_usun_umowe_C_PAsync(ByVal _PRA_PraId As Integer, ByVal _UMW_UmwId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_umowe_C_POperationCompleted Is Nothing) Then
            Me.JK_usun_umowe_C_POperationCompleted = AddressOf Me.OnJK_usun_umowe_C_POperationCompleted
        End If
        ' The Integer argument is boxed into the object array, and its type in the array must stay
        ' Integer to match the declared parameter when the request is serialized.
        Me.InvokeAsync("JK_usun_umowe_C_P", New Object() {_PRA_PraId, _UMW_UmwId, _KEY}, Me.JK_usun_umowe_C_POperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_usun_umowe_C_PCompleted on the captured context, or does nothing when no handler
    ''' is attached.
    ''' </summary>
    Private Sub OnJK_usun_umowe_C_POperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_umowe_C_PCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments wrap the raw Results array, so the string reply is still at
            ' position 0 inside it.
            RaiseEvent JK_usun_umowe_C_PCompleted(Me, New JK_usun_umowe_C_PCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The payload travels as a JSON string inside the _JSON element, so the XML serializer escapes
    ''' characters such as &lt; and &amp; in it and never inspects the JSON content.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_nieobecnosc", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_nieobecnosc(ByVal _JSON As String, ByVal _KEY As String) As String
        ' Only two arguments are sent, _JSON then _KEY, with no separate identifier element.
        Dim results() As Object = Me.Invoke("JK_dodaj_nieobecnosc", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience form with a Nothing token.
    ''' </summary>
    Public Overloads Sub JK_dodaj_nieobecnoscAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_nieobecnoscAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds the cached callback on the first use, then starts the request without blocking.
    ''' </summary>
    Public Overloads Sub JK_dodaj_nieobecnoscAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_nieobecnoscOperationCompleted Is Nothing) Then
            Me.JK_dodaj_nieobecnoscOperationCompleted = AddressOf Me.OnJK_dodaj_nieobecnoscOperationCompleted
        End If
        ' Argument order here must match the blocking call so that both paths send identical
        ' bodies.
        Me.InvokeAsync("JK_dodaj_nieobecnosc", New Object() {_JSON, _KEY}, Me.JK_dodaj_nieobecnoscOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's completion data into JK_dodaj_nieobecnoscCompleted.
    ''' </summary>
    Private Sub OnJK_dodaj_nieobecnoscOperationCompleted(ByVal arg As Object)
        ' No handler means the outcome is discarded.
        If (Not (Me.JK_dodaj_nieobecnoscCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_nieobecnoscCompleted(Me, New JK_dodaj_nieobecnoscCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The identifier is passed as a string, not an Integer, so the caller's formatting of the
    ''' number is sent as is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_nieobecnosc", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_nieobecnosc(ByVal _PNB_PnbId As String, ByVal _KEY As String) As String
        ' _PNB_PnbId goes first and _KEY second.
        Dim results() As Object = Me.Invoke("JK_usun_nieobecnosc", New Object() {_PNB_PnbId, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates with no caller token.
    ''' </summary>
    Public Overloads Sub JK_usun_nieobecnoscAsync(ByVal _PNB_PnbId As String, ByVal _KEY As String)
        Me.JK_usun_nieobecnoscAsync(_PNB_PnbId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Cached-callback setup, then a non-blocking start.
    ''' </summary>
    Public Overloads Sub JK_usun_nieobecnoscAsync(ByVal _PNB_PnbId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_nieobecnoscOperationCompleted Is Nothing) Then
            Me.JK_usun_nieobecnoscOperationCompleted = AddressOf Me.OnJK_usun_nieobecnoscOperationCompleted
        End If
        ' The array order mirrors the parameter list: identifier, then key.
        Me.InvokeAsync("JK_usun_nieobecnosc", New Object() {_PNB_PnbId, _KEY}, Me.JK_usun_nieobecnoscOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_usun_nieobecnoscCompleted only when someone has subscribed.
    ''' </summary>
    Private Sub OnJK_usun_nieobecnoscOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_nieobecnoscCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_nieobecnoscCompleted(Me, New JK_usun_nieobecnoscCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here the JSON payload comes before the identifier, which is the reverse of
    ''' JK_edytuj_dodatek_per_pracownik. Because both are strings, swapping them compiles without
    ''' any warning.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_nieobecnosc", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_nieobecnosc(ByVal _JSON As String, ByVal _PNB_PnbId As String, ByVal _KEY As String) As String
        ' _JSON, _PNB_PnbId, _KEY, in that order.
        Dim results() As Object = Me.Invoke("JK_edytuj_nieobecnosc", New Object() {_JSON, _PNB_PnbId, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the token.
    ''' </summary>
    Public Overloads Sub JK_edytuj_nieobecnoscAsync(ByVal _JSON As String, ByVal _PNB_PnbId As String, ByVal _KEY As String)
        Me.JK_edytuj_nieobecnoscAsync(_JSON, _PNB_PnbId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses or creates this operation's callback before starting the call.
    ''' </summary>
    Public Overloads Sub JK_edytuj_nieobecnoscAsync(ByVal _JSON As String, ByVal _PNB_PnbId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_nieobecnoscOperationCompleted Is Nothing) Then
            Me.JK_edytuj_nieobecnoscOperationCompleted = AddressOf Me.OnJK_edytuj_nieobecnoscOperationCompleted
        End If
        ' Must keep the same argument order as the blocking version.
        Me.InvokeAsync("JK_edytuj_nieobecnosc", New Object() {_JSON, _PNB_PnbId, _KEY}, Me.JK_edytuj_nieobecnoscOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion data to JK_edytuj_nieobecnoscCompleted.
    ''' </summary>
    Private Sub OnJK_edytuj_nieobecnoscOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_nieobecnoscCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_nieobecnoscCompleted(Me, New JK_edytuj_nieobecnoscCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A single identifier plus the key, with the reply returned as one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_ksieguj_liste_plac_do_KPiR", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_ksieguj_liste_plac_do_KPiR(ByVal _LPL_LplId As String, ByVal _KEY As String) As String
        ' _LPL_LplId first, then _KEY.
        Dim results() As Object = Me.Invoke("JK_ksieguj_liste_plac_do_KPiR", New Object() {_LPL_LplId, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Token-free overload.
    ''' </summary>
    Public Overloads Sub JK_ksieguj_liste_plac_do_KPiRAsync(ByVal _LPL_LplId As String, ByVal _KEY As String)
        Me.JK_ksieguj_liste_plac_do_KPiRAsync(_LPL_LplId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy callback creation keeps one delegate for every call of this operation.
    ''' </summary>
    Public Overloads Sub JK_ksieguj_liste_plac_do_KPiRAsync(ByVal _LPL_LplId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_ksieguj_liste_plac_do_KPiROperationCompleted Is Nothing) Then
            Me.JK_ksieguj_liste_plac_do_KPiROperationCompleted = AddressOf Me.OnJK_ksieguj_liste_plac_do_KPiROperationCompleted
        End If
        ' Starts the request, and the token, if any, returns in the event arguments.
        Me.InvokeAsync("JK_ksieguj_liste_plac_do_KPiR", New Object() {_LPL_LplId, _KEY}, Me.JK_ksieguj_liste_plac_do_KPiROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_ksieguj_liste_plac_do_KPiRCompleted when a handler exists.
    ''' </summary>
    Private Sub OnJK_ksieguj_liste_plac_do_KPiROperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_ksieguj_liste_plac_do_KPiRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_ksieguj_liste_plac_do_KPiRCompleted(Me, New JK_ksieguj_liste_plac_do_KPiRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same two-element shape as JK_dodaj_nieobecnosc, a JSON string and the key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_dodatki_per_pracownik", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_dodatki_per_pracownik(ByVal _JSON As String, ByVal _KEY As String) As String
        ' _JSON then _KEY.
        Dim results() As Object = Me.Invoke("JK_dodaj_dodatki_per_pracownik", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No caller token.
    ''' </summary>
    Public Overloads Sub JK_dodaj_dodatki_per_pracownikAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_dodatki_per_pracownikAsync(_JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callback is cached on first use.
    ''' </summary>
    Public Overloads Sub JK_dodaj_dodatki_per_pracownikAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_dodatki_per_pracownikOperationCompleted Is Nothing) Then
            Me.JK_dodaj_dodatki_per_pracownikOperationCompleted = AddressOf Me.OnJK_dodaj_dodatki_per_pracownikOperationCompleted
        End If
        ' Sends the same array as the blocking call.
        Me.InvokeAsync("JK_dodaj_dodatki_per_pracownik", New Object() {_JSON, _KEY}, Me.JK_dodaj_dodatki_per_pracownikOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_dodaj_dodatki_per_pracownikCompleted for subscribers only.
    ''' </summary>
    Private Sub OnJK_dodaj_dodatki_per_pracownikOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_dodatki_per_pracownikCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_dodatki_per_pracownikCompleted(Me, New JK_dodaj_dodatki_per_pracownikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The identifier precedes the JSON payload here, so callers moving code over from
    ''' JK_edytuj_nieobecnosc must reorder their arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_dodatek_per_pracownik", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_dodatek_per_pracownik(ByVal _DOH_DohId As String, ByVal _JSON As String, ByVal _KEY As String) As String
        ' _DOH_DohId, _JSON, _KEY, in that order.
        Dim results() As Object = Me.Invoke("JK_edytuj_dodatek_per_pracownik", New Object() {_DOH_DohId, _JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the token.
    ''' </summary>
    Public Overloads Sub JK_edytuj_dodatek_per_pracownikAsync(ByVal _DOH_DohId As String, ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_edytuj_dodatek_per_pracownikAsync(_DOH_DohId, _JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy setup as the other operations.
    ''' </summary>
    Public Overloads Sub JK_edytuj_dodatek_per_pracownikAsync(ByVal _DOH_DohId As String, ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_dodatek_per_pracownikOperationCompleted Is Nothing) Then
            Me.JK_edytuj_dodatek_per_pracownikOperationCompleted = AddressOf Me.OnJK_edytuj_dodatek_per_pracownikOperationCompleted
        End If
        ' Keeps the identifier-first order of the blocking call.
        Me.InvokeAsync("JK_edytuj_dodatek_per_pracownik", New Object() {_DOH_DohId, _JSON, _KEY}, Me.JK_edytuj_dodatek_per_pracownikOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_edytuj_dodatek_per_pracownikCompleted.
    ''' </summary>
    Private Sub OnJK_edytuj_dodatek_per_pracownikOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_dodatek_per_pracownikCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_dodatek_per_pracownikCompleted(Me, New JK_edytuj_dodatek_per_pracownikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' An identifier and the key only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_dodatek_per_pracownik", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_dodatek_per_pracownik(ByVal _DOH_DohId As String, ByVal _KEY As String) As String
        ' _DOH_DohId then _KEY.
        Dim results() As Object = Me.Invoke("JK_usun_dodatek_per_pracownik", New Object() {_DOH_DohId, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Token-free overload.
    ''' </summary>
    Public Overloads Sub JK_usun_dodatek_per_pracownikAsync(ByVal _DOH_DohId As String, ByVal _KEY As String)
        Me.JK_usun_dodatek_per_pracownikAsync(_DOH_DohId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the cached callback if needed.
    ''' </summary>
    Public Overloads Sub JK_usun_dodatek_per_pracownikAsync(ByVal _DOH_DohId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_dodatek_per_pracownikOperationCompleted Is Nothing) Then
            Me.JK_usun_dodatek_per_pracownikOperationCompleted = AddressOf Me.OnJK_usun_dodatek_per_pracownikOperationCompleted
        End If
        ' Non-blocking start with the same two arguments.
        Me.InvokeAsync("JK_usun_dodatek_per_pracownik", New Object() {_DOH_DohId, _KEY}, Me.JK_usun_dodatek_per_pracownikOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_usun_dodatek_per_pracownikCompleted when subscribed.
    ''' </summary>
    Private Sub OnJK_usun_dodatek_per_pracownikOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_dodatek_per_pracownikCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_dodatek_per_pracownikCompleted(Me, New JK_usun_dodatek_per_pracownikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes _PLN_PraId before _PLN_PlnId, the reverse of JK_usun_limit_pracownika and
    ''' JK_edytuj_limit_pracownika, so shared calling code must not assume one order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_przelicz_limity_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_przelicz_limity_pracownika(ByVal _PLN_PraId As String, ByVal _PLN_PlnId As String, ByVal _KEY As String) As String
        ' Sends _PLN_PraId, _PLN_PlnId, _KEY.
        Dim results() As Object = Me.Invoke("JK_przelicz_limity_pracownika", New Object() {_PLN_PraId, _PLN_PlnId, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with no token.
    ''' </summary>
    Public Overloads Sub JK_przelicz_limity_pracownikaAsync(ByVal _PLN_PraId As String, ByVal _PLN_PlnId As String, ByVal _KEY As String)
        Me.JK_przelicz_limity_pracownikaAsync(_PLN_PraId, _PLN_PlnId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy callback creation.
    ''' </summary>
    Public Overloads Sub JK_przelicz_limity_pracownikaAsync(ByVal _PLN_PraId As String, ByVal _PLN_PlnId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_przelicz_limity_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_przelicz_limity_pracownikaOperationCompleted = AddressOf Me.OnJK_przelicz_limity_pracownikaOperationCompleted
        End If
        ' The array order must match the PraId-first parameter list.
        Me.InvokeAsync("JK_przelicz_limity_pracownika", New Object() {_PLN_PraId, _PLN_PlnId, _KEY}, Me.JK_przelicz_limity_pracownikaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_przelicz_limity_pracownikaCompleted.
    ''' </summary>
    Private Sub OnJK_przelicz_limity_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_przelicz_limity_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_przelicz_limity_pracownikaCompleted(Me, New JK_przelicz_limity_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The parameter is spelled _PLN_PraID with a capital D. Since element names come from
    ''' parameter names and XML is case-sensitive, the request carries _PLN_PraID here but
    ''' _PLN_PraId in the other limit operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_limit_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_limit_pracownika(ByVal _PLN_PraID As String, ByVal _JSON As String, ByVal _KEY As String) As String
        ' _PLN_PraID, _JSON, _KEY.
        Dim results() As Object = Me.Invoke("JK_dodaj_limit_pracownika", New Object() {_PLN_PraID, _JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No caller token.
    ''' </summary>
    Public Overloads Sub JK_dodaj_limit_pracownikaAsync(ByVal _PLN_PraID As String, ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_limit_pracownikaAsync(_PLN_PraID, _JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Cached-callback setup.
    ''' </summary>
    Public Overloads Sub JK_dodaj_limit_pracownikaAsync(ByVal _PLN_PraID As String, ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_limit_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_dodaj_limit_pracownikaOperationCompleted = AddressOf Me.OnJK_dodaj_limit_pracownikaOperationCompleted
        End If
        ' Same three-element array as the blocking call.
        Me.InvokeAsync("JK_dodaj_limit_pracownika", New Object() {_PLN_PraID, _JSON, _KEY}, Me.JK_dodaj_limit_pracownikaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_dodaj_limit_pracownikaCompleted.
    ''' </summary>
    Private Sub OnJK_dodaj_limit_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_limit_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_limit_pracownikaCompleted(Me, New JK_dodaj_limit_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' _PLN_PlnId comes first here. With both identifiers typed as String, passing them in the
    ''' JK_przelicz_limity_pracownika order compiles and sends the values under the wrong elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_usun_limit_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_usun_limit_pracownika(ByVal _PLN_PlnId As String, ByVal _PLN_PraId As String, ByVal _KEY As String) As String
        ' _PLN_PlnId, _PLN_PraId, _KEY.
        Dim results() As Object = Me.Invoke("JK_usun_limit_pracownika", New Object() {_PLN_PlnId, _PLN_PraId, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the token.
    ''' </summary>
    Public Overloads Sub JK_usun_limit_pracownikaAsync(ByVal _PLN_PlnId As String, ByVal _PLN_PraId As String, ByVal _KEY As String)
        Me.JK_usun_limit_pracownikaAsync(_PLN_PlnId, _PLN_PraId, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy callback creation.
    ''' </summary>
    Public Overloads Sub JK_usun_limit_pracownikaAsync(ByVal _PLN_PlnId As String, ByVal _PLN_PraId As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_usun_limit_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_usun_limit_pracownikaOperationCompleted = AddressOf Me.OnJK_usun_limit_pracownikaOperationCompleted
        End If
        ' Keeps the PlnId-first order.
        Me.InvokeAsync("JK_usun_limit_pracownika", New Object() {_PLN_PlnId, _PLN_PraId, _KEY}, Me.JK_usun_limit_pracownikaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_usun_limit_pracownikaCompleted.
    ''' </summary>
    Private Sub OnJK_usun_limit_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_usun_limit_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_usun_limit_pracownikaCompleted(Me, New JK_usun_limit_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest call shown, with four elements: two identifiers in PlnId-then-PraId order, the
    ''' JSON payload, then the key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_limit_pracownika", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_limit_pracownika(ByVal _PLN_PlnId As String, ByVal _PLN_PraId As String, ByVal _JSON As String, ByVal _KEY As String) As String
        ' The array order must match all four parameters exactly.
        Dim results() As Object = Me.Invoke("JK_edytuj_limit_pracownika", New Object() {_PLN_PlnId, _PLN_PraId, _JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates with no caller token.
    ''' </summary>
    Public Overloads Sub JK_edytuj_limit_pracownikaAsync(ByVal _PLN_PlnId As String, ByVal _PLN_PraId As String, ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_edytuj_limit_pracownikaAsync(_PLN_PlnId, _PLN_PraId, _JSON, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Cached-callback setup for this operation.
    ''' </summary>
    Public Overloads Sub JK_edytuj_limit_pracownikaAsync(ByVal _PLN_PlnId As String, ByVal _PLN_PraId As String, ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_limit_pracownikaOperationCompleted Is Nothing) Then
            Me.JK_edytuj_limit_pracownikaOperationCompleted = AddressOf Me.OnJK_edytuj_limit_pracownikaOperationCompleted
        End If
        ' The same four-element array as the blocking call.
        Me.InvokeAsync("JK_edytuj_limit_pracownika", New Object() {_PLN_PlnId, _PLN_PraId, _JSON, _KEY}, Me.JK_edytuj_limit_pracownikaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_edytuj_limit_pracownikaCompleted when a handler is attached.
    ''' </summary>
    Private Sub OnJK_edytuj_limit_pracownikaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_limit_pracownikaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_limit_pracownikaCompleted(Me, New JK_edytuj_limit_pracownikaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same JSON-plus-key shape as the other creation calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_srodek_trwaly", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_srodek_trwaly(ByVal _JSON As String, ByVal _KEY As String) As String
        ' _JSON then _KEY, with the string reply read from index 0.
        Dim results() As Object = Me.Invoke("JK_dodaj_srodek_trwaly", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Like every short overload, this one adds Nothing as the caller token.
    ''' </summary>
    Public Overloads Sub JK_dodaj_srodek_trwalyAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_srodek_trwalyAsync(_JSON, _KEY, Nothing)
    End Sub
    
End Class
