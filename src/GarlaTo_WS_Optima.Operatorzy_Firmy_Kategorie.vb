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
    ''' The wrapped literal style makes each parameter name the XML element name in the request
    ''' body. Renaming _Lewe_ID_Dokumentu or _KEY changes what goes over the wire, even though
    ''' the method still compiles. The first string goes in the SOAPAction header and must match
    ''' the service's operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_zepnij_dokumenty", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_zepnij_dokumenty(ByVal _Lewe_ID_Dokumentu As String, ByVal _TypDokumentu_Lewego As String, ByVal _Prawe_ID_Dokumentu As String, ByVal _TypDokumentu_Prawego As String, ByVal _KEY As String) As String
        ' The array is matched by position to this method's parameters, so its order must stay
        ' the same as the signature. The name string selects the attributed method above. A
        ' SOAP fault from the service surfaces here as an exception, not as a returned string.
        Dim results() As Object = Me.Invoke("JK_zepnij_dokumenty", New Object() {_Lewe_ID_Dokumentu, _TypDokumentu_Lewego, _Prawe_ID_Dokumentu, _TypDokumentu_Prawego, _KEY})
        ' The service's single return value comes back as the first element. With Option
        ' Strict Off, CType turns it into a String; a Nothing reply stays Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns before the service replies. The answer reaches the caller only through the
    ''' JK_zepnij_dokumentyCompleted event, so there is no return value to check here.
    ''' </summary>
    Public Overloads Sub JK_zepnij_dokumentyAsync(ByVal _Lewe_ID_Dokumentu As String, ByVal _TypDokumentu_Lewego As String, ByVal _Prawe_ID_Dokumentu As String, ByVal _TypDokumentu_Prawego As String, ByVal _KEY As String)
        ' Passing Nothing as userState leaves this call without its own identity. It cannot be
        ' told apart from other pending calls that also pass Nothing.
        Me.JK_zepnij_dokumentyAsync(_Lewe_ID_Dokumentu, _TypDokumentu_Lewego, _Prawe_ID_Dokumentu, _TypDokumentu_Prawego, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState is also the key that CancelAsync takes to abort this particular call while it
    ''' is still pending.
    ''' </summary>
    Public Overloads Sub JK_zepnij_dokumentyAsync(ByVal _Lewe_ID_Dokumentu As String, ByVal _TypDokumentu_Lewego As String, ByVal _Prawe_ID_Dokumentu As String, ByVal _TypDokumentu_Prawego As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created on the first async call and then reused. Every later call of
        ' this operation routes to the same completion method.
        If (Me.JK_zepnij_dokumentyOperationCompleted Is Nothing) Then
            ' The field belongs to this client instance, so a second GarlaTo_WS_Optima object
            ' builds its own delegate and raises its own event.
            Me.JK_zepnij_dokumentyOperationCompleted = AddressOf Me.OnJK_zepnij_dokumentyOperationCompleted
        End If
        ' This returns immediately. Completion comes through the shared delegate on the
        ' SynchronizationContext captured when the call is made. When started from a Windows
        ' Forms UI thread, the Completed event therefore runs back on that thread. The
        ' userState identifies this call among others still pending, so each one should be a
        ' distinct object.
        Me.InvokeAsync("JK_zepnij_dokumenty", New Object() {_Lewe_ID_Dokumentu, _TypDokumentu_Lewego, _Prawe_ID_Dokumentu, _TypDokumentu_Prawego, _KEY}, Me.JK_zepnij_dokumentyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this once the request finishes, fails or is cancelled. It passes arg as
    ''' the InvokeCompletedEventArgs it built, which is why the cast below holds.
    ''' </summary>
    Private Sub OnJK_zepnij_dokumentyOperationCompleted(ByVal arg As Object)
        ' The test reads the hidden backing field that Visual Basic creates for the
        ' JK_zepnij_dokumentyCompleted event. When nobody has subscribed, the finished call's
        ' result or error is dropped without any notice. A caller using the async form must
        ' attach a handler before starting the call, or the outcome is lost.
        If (Not (Me.JK_zepnij_dokumentyCompletedEvent) Is Nothing) Then
            ' The service error, the cancellation flag and the userState are carried in the
            ' event arguments rather than thrown. A handler must check Error and Cancelled
            ' before trusting the result.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is passed as sender, so one handler attached to several clients can tell which
            ' client finished. The whole Results array is passed on, not only its first element.
            RaiseEvent JK_zepnij_dokumentyCompleted(Me, New JK_zepnij_dokumentyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as JK_zepnij_dokumenty. The SOAPAction string and the operation name given to
    ''' Invoke must both name JK_operator_dodaj, and the request's element names come from the
    ''' parameter names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_operator_dodaj", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_operator_dodaj(ByVal _Kod_Operatora As String, ByVal _Nazwisko_Operatora As String, ByVal _KEY As String) As String
        ' Invoke blocks the calling thread until the reply arrives or the protocol's Timeout runs
        ' out. A timeout or network error is thrown as an exception rather than returned as text.
        Dim results() As Object = Me.Invoke("JK_operator_dodaj", New Object() {_Kod_Operatora, _Nazwisko_Operatora, _KEY})
        ' The string goes back to the caller as it came. Nothing here reads it, so whatever status
        ' it carries is for the caller to interpret.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with a Nothing state, like the other short overloads.
    ''' </summary>
    Public Overloads Sub JK_operator_dodajAsync(ByVal _Kod_Operatora As String, ByVal _Nazwisko_Operatora As String, ByVal _KEY As String)
        Me.JK_operator_dodajAsync(_Kod_Operatora, _Nazwisko_Operatora, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_operator_dodajAsync(ByVal _Kod_Operatora As String, ByVal _Nazwisko_Operatora As String, ByVal _KEY As String, ByVal userState As Object)
        ' Each operation has its own delegate field, completion method and event. A
        ' JK_operator_dodaj result therefore never reaches a JK_zepnij_dokumenty handler.
        If (Me.JK_operator_dodajOperationCompleted Is Nothing) Then
            Me.JK_operator_dodajOperationCompleted = AddressOf Me.OnJK_operator_dodajOperationCompleted
        End If
        ' The argument order must match both the signature and the synchronous method's array:
        ' Kod, Nazwisko, then KEY.
        Me.InvokeAsync("JK_operator_dodaj", New Object() {_Kod_Operatora, _Nazwisko_Operatora, _KEY}, Me.JK_operator_dodajOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_operator_dodajOperationCompleted(ByVal arg As Object)
        ' As with the other operations, a missing subscriber means the result is discarded.
        If (Not (Me.JK_operator_dodajCompletedEvent) Is Nothing) Then
            ' The cast is needed because InvokeAsync hands the completion method a plain Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires once for each finished call, including calls that failed or were
            ' cancelled.
            RaiseEvent JK_operator_dodajCompleted(Me, New JK_operator_dodajCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The lock operation sends only the operator code and KEY. Unlike JK_operator_dodaj, it
    ''' carries no surname.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_operator_zablokuj", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_operator_zablokuj(ByVal _Kod_Operatora As String, ByVal _KEY As String) As String
        ' A two-element array: the code first, KEY second.
        Dim results() As Object = Me.Invoke("JK_operator_zablokuj", New Object() {_Kod_Operatora, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_operator_zablokujAsync(ByVal _Kod_Operatora As String, ByVal _KEY As String)
        Me.JK_operator_zablokujAsync(_Kod_Operatora, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_operator_zablokujAsync(ByVal _Kod_Operatora As String, ByVal _KEY As String, ByVal userState As Object)
        ' JK_operator_zablokuj and JK_operator_odblokuj keep separate delegates and events, so a
        ' handler for one never sees the other's result.
        If (Me.JK_operator_zablokujOperationCompleted Is Nothing) Then
            Me.JK_operator_zablokujOperationCompleted = AddressOf Me.OnJK_operator_zablokujOperationCompleted
        End If
        Me.InvokeAsync("JK_operator_zablokuj", New Object() {_Kod_Operatora, _KEY}, Me.JK_operator_zablokujOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_operator_zablokujOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_operator_zablokujCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_operator_zablokujCompleted(Me, New JK_operator_zablokujCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors JK_operator_zablokuj with the same two parameters. Only the operation name and the
    ''' SOAPAction differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_operator_odblokuj", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_operator_odblokuj(ByVal _Kod_Operatora As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_operator_odblokuj", New Object() {_Kod_Operatora, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_operator_odblokujAsync(ByVal _Kod_Operatora As String, ByVal _KEY As String)
        Me.JK_operator_odblokujAsync(_Kod_Operatora, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_operator_odblokujAsync(ByVal _Kod_Operatora As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_operator_odblokujOperationCompleted Is Nothing) Then
            Me.JK_operator_odblokujOperationCompleted = AddressOf Me.OnJK_operator_odblokujOperationCompleted
        End If
        ' If a lock and an unlock are both pending for the same operator, nothing here waits for
        ' one before sending the other.
        Me.InvokeAsync("JK_operator_odblokuj", New Object() {_Kod_Operatora, _KEY}, Me.JK_operator_odblokujOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_operator_odblokujOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_operator_odblokujCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_operator_odblokujCompleted(Me, New JK_operator_odblokujCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two database names are sent, and the template name comes second, before KEY. Swapping them
    ''' in the array would send each value under the other's element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_firme", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_firme(ByVal _NazaBazy As String, ByVal _NazaBazyWzoru As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_dodaj_firme", New Object() {_NazaBazy, _NazaBazyWzoru, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_firmeAsync(ByVal _NazaBazy As String, ByVal _NazaBazyWzoru As String, ByVal _KEY As String)
        Me.JK_dodaj_firmeAsync(_NazaBazy, _NazaBazyWzoru, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_dodaj_firmeAsync(ByVal _NazaBazy As String, ByVal _NazaBazyWzoru As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created on the first call and reused afterwards, as for the other
        ' operations.
        If (Me.JK_dodaj_firmeOperationCompleted Is Nothing) Then
            Me.JK_dodaj_firmeOperationCompleted = AddressOf Me.OnJK_dodaj_firmeOperationCompleted
        End If
        Me.InvokeAsync("JK_dodaj_firme", New Object() {_NazaBazy, _NazaBazyWzoru, _KEY}, Me.JK_dodaj_firmeOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_firmeOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_firmeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_firmeCompleted(Me, New JK_dodaj_firmeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' KEY is the only argument of this operation, so its array has a single element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_wykonaj_kopie_firmy", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_wykonaj_kopie_firmy(ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_wykonaj_kopie_firmy", New Object() {_KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Even with one argument, the state overload exists, so pending calls can still be told apart.
    ''' </summary>
    Public Overloads Sub JK_wykonaj_kopie_firmyAsync(ByVal _KEY As String)
        Me.JK_wykonaj_kopie_firmyAsync(_KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_wykonaj_kopie_firmyAsync(ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_wykonaj_kopie_firmyOperationCompleted Is Nothing) Then
            Me.JK_wykonaj_kopie_firmyOperationCompleted = AddressOf Me.OnJK_wykonaj_kopie_firmyOperationCompleted
        End If
        ' The request carries only KEY. Which company is copied is therefore settled on the
        ' service side, not here.
        Me.InvokeAsync("JK_wykonaj_kopie_firmy", New Object() {_KEY}, Me.JK_wykonaj_kopie_firmyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_wykonaj_kopie_firmyOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_wykonaj_kopie_firmyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_wykonaj_kopie_firmyCompleted(Me, New JK_wykonaj_kopie_firmyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a database name and KEY in that order. The array below must keep the same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_przywroc_kopie_firmy", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_przywroc_kopie_firmy(ByVal _NazaBazy As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_przywroc_kopie_firmy", New Object() {_NazaBazy, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_przywroc_kopie_firmyAsync(ByVal _NazaBazy As String, ByVal _KEY As String)
        Me.JK_przywroc_kopie_firmyAsync(_NazaBazy, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_przywroc_kopie_firmyAsync(ByVal _NazaBazy As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_przywroc_kopie_firmyOperationCompleted Is Nothing) Then
            Me.JK_przywroc_kopie_firmyOperationCompleted = AddressOf Me.OnJK_przywroc_kopie_firmyOperationCompleted
        End If
        ' The call returns at once, so the caller learns the outcome only in
        ' JK_przywroc_kopie_firmyCompleted.
        Me.InvokeAsync("JK_przywroc_kopie_firmy", New Object() {_NazaBazy, _KEY}, Me.JK_przywroc_kopie_firmyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_przywroc_kopie_firmyOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_przywroc_kopie_firmyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_przywroc_kopie_firmyCompleted(Me, New JK_przywroc_kopie_firmyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' _JSON is sent as an ordinary string element, and XML serialization escapes its characters.
    ''' The caller passes the JSON text as is and builds it itself.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_pieczatke_firmy", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_pieczatke_firmy(ByVal _JSON As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_edytuj_pieczatke_firmy", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_edytuj_pieczatke_firmyAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_edytuj_pieczatke_firmyAsync(_JSON, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_edytuj_pieczatke_firmyAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_edytuj_pieczatke_firmyOperationCompleted Is Nothing) Then
            Me.JK_edytuj_pieczatke_firmyOperationCompleted = AddressOf Me.OnJK_edytuj_pieczatke_firmyOperationCompleted
        End If
        ' Same two-element order as the synchronous call: _JSON first, KEY second.
        Me.InvokeAsync("JK_edytuj_pieczatke_firmy", New Object() {_JSON, _KEY}, Me.JK_edytuj_pieczatke_firmyOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_edytuj_pieczatke_firmyOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_edytuj_pieczatke_firmyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_edytuj_pieczatke_firmyCompleted(Me, New JK_edytuj_pieczatke_firmyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameters as JK_edytuj_pieczatke_firmy. Only the operation name and the SOAPAction
    ''' tell the two requests apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_dodaj_kategorie", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_dodaj_kategorie(ByVal _JSON As String, ByVal _KEY As String) As String
        Dim results() As Object = Me.Invoke("JK_dodaj_kategorie", New Object() {_JSON, _KEY})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub JK_dodaj_kategorieAsync(ByVal _JSON As String, ByVal _KEY As String)
        Me.JK_dodaj_kategorieAsync(_JSON, _KEY, Nothing)
    End Sub
    
    Public Overloads Sub JK_dodaj_kategorieAsync(ByVal _JSON As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_dodaj_kategorieOperationCompleted Is Nothing) Then
            Me.JK_dodaj_kategorieOperationCompleted = AddressOf Me.OnJK_dodaj_kategorieOperationCompleted
        End If
        ' Completion is routed through JK_dodaj_kategorieOperationCompleted, which belongs to this
        ' operation alone.
        Me.InvokeAsync("JK_dodaj_kategorie", New Object() {_JSON, _KEY}, Me.JK_dodaj_kategorieOperationCompleted, userState)
    End Sub
    
    Private Sub OnJK_dodaj_kategorieOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_dodaj_kategorieCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_dodaj_kategorieCompleted(Me, New JK_dodaj_kategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three arguments, with _Kat_KatID between _JSON and KEY. The arrays in both this method and
    ''' the async overload keep that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_edytuj_kategorie", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JK_edytuj_kategorie(ByVal _JSON As String, ByVal _Kat_KatID As String, ByVal _KEY As String) As String
        ' A failed or rejected edit that the service reports as a SOAP fault is thrown from here.
        Dim results() As Object = Me.Invoke("JK_edytuj_kategorie", New Object() {_JSON, _Kat_KatID, _KEY})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing state, so this call shares its identity with every other stateless
    ''' pending call.
    ''' </summary>
    Public Overloads Sub JK_edytuj_kategorieAsync(ByVal _JSON As String, ByVal _Kat_KatID As String, ByVal _KEY As String)
        Me.JK_edytuj_kategorieAsync(_JSON, _Kat_KatID, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' This follows the same pattern as the other async overloads: the completion delegate is
    ''' created once and the call returns immediately.
    ''' </summary>
    Public Overloads Sub JK_edytuj_kategorieAsync(ByVal _JSON As String, ByVal _Kat_KatID As String, ByVal _KEY As String, ByVal userState As Object)
        ' This method only sets the field while it is empty, so the first delegate stays in use
        ' for the client's lifetime.
        If (Me.JK_edytuj_kategorieOperationCompleted Is Nothing) Then
            Me.JK_edytuj_kategorieOperationCompleted = AddressOf Me.OnJK_edytuj_kategorieOperationCompleted
        End If
        ' The result arrives through OnJK_edytuj_kategorieOperationCompleted, the method the
        ' delegate points to.
        Me.InvokeAsync("JK_edytuj_kategorie", New Object() {_JSON, _Kat_KatID, _KEY}, Me.JK_edytuj_kategorieOperationCompleted, userState)
    End Sub
    
End Class
