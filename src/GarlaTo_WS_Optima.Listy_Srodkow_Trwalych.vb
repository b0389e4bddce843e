' A partial SOAP client class that exposes a set of remote list-retrieval operations, each reached
' in two ways. The synchronous way is a function that packs its string arguments into an Object
' array in a fixed order, calls the base Invoke, and casts the first result to String. The
' asynchronous way is a pair of Async overloads that lazily create a completion delegate, start
' InvokeAsync, and later route the outcome through a private handler that raises a per-operation
' Completed event. Each operation keeps its own delegate field and event, so the operations share
' no state with each other apart from the base protocol object.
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
    ''' Completion handler for the paginated operation whose Async starter is declared in another
    ''' part of this partial class. It converts the base class's generic callback argument into the
    ''' operation-specific event arguments.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_dodatkow_per_pracownik_paginationOperationCompleted(ByVal arg As Object)
        ' VB keeps an event's handlers in a hidden field named after the event plus "Event", so
        ' this test skips all work when nobody has subscribed; raising with no handlers would do
        ' nothing anyway.
        If (Not (Me.JK_pobierz_liste_dodatkow_per_pracownik_paginationCompletedEvent) Is Nothing) Then
            ' The base class always hands an InvokeCompletedEventArgs to this callback. The cast
            ' only narrows the Object parameter so that Results, Error, Cancelled and UserState
            ' can be read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args unchanged. A
            ' server fault or transport failure shows up here in Error instead of being thrown to
            ' the caller.
            RaiseEvent JK_pobierz_liste_dodatkow_per_pracownik_paginationCompleted(Me, New JK_pobierz_liste_dodatkow_per_pracownik_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped, literal document style means the arguments are sent as child elements of one
    ''' wrapper element named after the operation. The element order follows the Object array that
    ''' is built below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_Last_DkN_DkNID", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_Last_DkN_DkNID(ByVal _Warunek As String, ByVal _KEY As String) As String
        ' Invoke blocks until the response arrives and throws on a SOAP fault or network error.
        ' The array order _Warunek then _KEY must match the operation's declared parameters,
        ' because arguments are matched by position and not by name.
        Dim results() As Object = Me.Invoke("JK_pobierz_Last_DkN_DkNID", New Object() {_Warunek, _KEY})
        ' The single return value sits at index 0. CType turns a missing (Nothing) result into a
        ' Nothing String rather than throwing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so the Completed event will report a
    ''' Nothing UserState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_Last_DkN_DkNIDAsync(ByVal _Warunek As String, ByVal _KEY As String)
        Me.JK_pobierz_Last_DkN_DkNIDAsync(_Warunek, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking; the result arrives later through
    ''' JK_pobierz_Last_DkN_DkNIDCompleted. userState travels unchanged to the event and is also the
    ''' key the base class uses for CancelAsync.
    ''' </summary>
    Public Overloads Sub JK_pobierz_Last_DkN_DkNIDAsync(ByVal _Warunek As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate is created only on the first async call and then kept in the field. For
        ' example, a first call finds the field empty and assigns it, and a second call finds it
        ' set and reuses the same delegate.
        If (Me.JK_pobierz_Last_DkN_DkNIDOperationCompleted Is Nothing) Then
            Me.JK_pobierz_Last_DkN_DkNIDOperationCompleted = AddressOf Me.OnJK_pobierz_Last_DkN_DkNIDOperationCompleted
        End If
        ' InvokeAsync returns at once. On completion the base class calls the stored delegate,
        ' which leads to OnJK_pobierz_Last_DkN_DkNIDOperationCompleted below.
        Me.InvokeAsync("JK_pobierz_Last_DkN_DkNID", New Object() {_Warunek, _KEY}, Me.JK_pobierz_Last_DkN_DkNIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the async DkNID call ends, whether it succeeded, failed or was cancelled. It
    ''' forwards all of these outcomes through one event.
    ''' </summary>
    Private Sub OnJK_pobierz_Last_DkN_DkNIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_Last_DkN_DkNIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_Last_DkN_DkNIDCompleted(Me, New JK_pobierz_Last_DkN_DkNIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has seven parameters. _Warunek2 comes last, after _KEY, so a caller adding
    ''' arguments must keep that position.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_srodkow_trwalych_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_srodkow_trwalych_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal _Warunek2 As String) As String
        ' Array order is _Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, _Warunek2. _Od and _Ile
        ' are strings, so the client does no numeric check and sends whatever text is given.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_srodkow_trwalych_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, _Warunek2})
        ' Index 0 carries the response string. Any paging or filtering has already happened on the
        ' server by the time this line runs.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the eight-argument overload with userState = Nothing, keeping the same argument
    ''' order.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_srodkow_trwalych_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal _Warunek2 As String)
        Me.JK_pobierz_liste_srodkow_trwalych_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, _Warunek2, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of the seven-parameter call. It shares the lazy delegate pattern used by
    ''' every other Async method in this class.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_srodkow_trwalych_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal _Warunek2 As String, ByVal userState As Object)
        ' The delegate is created once per client instance and reused for later calls of this same
        ' operation only. Other operations keep separate fields.
        If (Me.JK_pobierz_liste_srodkow_trwalych_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_srodkow_trwalych_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_srodkow_trwalych_paginationOperationCompleted
        End If
        ' The argument array here must stay identical in order to the synchronous version above.
        ' Otherwise the async and sync calls would send different requests for the same inputs.
        Me.InvokeAsync("JK_pobierz_liste_srodkow_trwalych_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, _Warunek2}, Me.JK_pobierz_liste_srodkow_trwalych_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_pobierz_liste_srodkow_trwalych_paginationCompleted only when handlers are
    ''' attached. Subscribers should check Error and Cancelled before using the result.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_srodkow_trwalych_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_srodkow_trwalych_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_srodkow_trwalych_paginationCompleted(Me, New JK_pobierz_liste_srodkow_trwalych_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Non-paginated variant taking four arguments. It has no _Od or _Ile, so the server decides
    ''' how many rows come back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_srodkow_trwalych", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_srodkow_trwalych(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Four-element array: _Kolumny, _Warunek, _Sortowanie, _KEY. The strings are passed
        ' through without being escaped or validated here.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_srodkow_trwalych", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' Returns the first response value. A fault from the server is thrown by Invoke on the
        ' line above, so this line is reached only on success.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing for userState so that callers who do not need to correlate results can use
    ''' a shorter signature.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_srodkow_trwalychAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_srodkow_trwalychAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based async start. If several calls run at once with different userState objects, the
    ''' Completed handler can tell them apart through UserState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_srodkow_trwalychAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' The same Is Nothing guard keeps one delegate instance per operation instead of
        ' allocating a new one on each call.
        If (Me.JK_pobierz_liste_srodkow_trwalychOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_srodkow_trwalychOperationCompleted = AddressOf Me.OnJK_pobierz_liste_srodkow_trwalychOperationCompleted
        End If
        ' The callback delegate and userState are passed to the base class, which later invokes
        ' the delegate with an InvokeCompletedEventArgs.
        Me.InvokeAsync("JK_pobierz_liste_srodkow_trwalych", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_srodkow_trwalychOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the generic completion into JK_pobierz_liste_srodkow_trwalychCompletedEventArgs.
    ''' Nothing happens when no handler is registered.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_srodkow_trwalychOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_srodkow_trwalychCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_srodkow_trwalychCompleted(Me, New JK_pobierz_liste_srodkow_trwalychCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paginated document-list operation with six parameters; compared with the seven-parameter one
    ''' above, it has no trailing _Warunek2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_dokumentow_srodka_trwalego_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_dokumentow_srodka_trwalego_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Six arguments in the order _Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY. Swapping
        ' _Od and _Ile would silently change the paging, because both are plain strings.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_dokumentow_srodka_trwalego_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Narrows the Object result to String; a Nothing result stays Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Seven-argument call made by adding Nothing as userState to the six service arguments.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_dokumentow_srodka_trwalego_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_dokumentow_srodka_trwalego_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Begins the request and returns immediately; completion is reported through the matching
    ''' Completed event.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_dokumentow_srodka_trwalego_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' First use assigns the delegate to
        ' OnJK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted, and later
        ' calls skip this block.
        If (Me.JK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted
        End If
        ' The argument order mirrors the synchronous function so that both paths send identical
        ' SOAP bodies.
        Me.InvokeAsync("JK_pobierz_liste_dokumentow_srodka_trwalego_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler. Because it only forwards the four values, any error handling belongs in
    ''' the event subscriber.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_dokumentow_srodka_trwalego_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_dokumentow_srodka_trwalego_paginationCompleted(Me, New JK_pobierz_liste_dokumentow_srodka_trwalego_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Non-paginated document list; like the other four-argument operations, it returns the whole
    ''' server result as one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_dokumentow_srodka_trwalego", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_dokumentow_srodka_trwalego(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' _KEY is the last element in this operation, unlike the seven-parameter call where it is
        ' second to last.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_dokumentow_srodka_trwalego", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' Returns the string at index 0 of the response array.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorter overload; the Completed event for calls started here carries a Nothing UserState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_dokumentow_srodka_trwalegoAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_dokumentow_srodka_trwalegoAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async start for the non-paginated document list. The delegate is cached below and userState
    ''' is forwarded to the base class.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_dokumentow_srodka_trwalegoAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        If (Me.JK_pobierz_liste_dokumentow_srodka_trwalegoOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_dokumentow_srodka_trwalegoOperationCompleted = AddressOf Me.OnJK_pobierz_liste_dokumentow_srodka_trwalegoOperationCompleted
        End If
        ' Starts the async request. Cancelling it through the base class's CancelAsync with the
        ' same userState leads to a Completed event with Cancelled set.
        Me.InvokeAsync("JK_pobierz_liste_dokumentow_srodka_trwalego", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_dokumentow_srodka_trwalegoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_pobierz_liste_dokumentow_srodka_trwalegoCompleted when subscribed, passing Error
    ''' and Cancelled through unchanged.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_dokumentow_srodka_trwalegoOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_dokumentow_srodka_trwalegoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_dokumentow_srodka_trwalegoCompleted(Me, New JK_pobierz_liste_dokumentow_srodka_trwalegoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paginated operation with the standard six-parameter shape: columns, condition, sort, _Od,
    ''' _Ile, key.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_wyposazenia_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_wyposazenia_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' The Object array order matches the declared parameters, and Invoke blocks until the
        ' response or an exception.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_wyposazenia_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Index 0 holds the string result.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_wyposazenia_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_wyposazenia_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form. Lazy delegate creation and the event hook-up follow the same steps as the
    ''' other operations.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_wyposazenia_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Reuses the cached delegate after the first call.
        If (Me.JK_pobierz_liste_wyposazenia_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_wyposazenia_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_wyposazenia_paginationOperationCompleted
        End If
        ' The same six arguments in the same order as the synchronous call.
        Me.InvokeAsync("JK_pobierz_liste_wyposazenia_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_wyposazenia_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base completion data into the operation's typed event args and raises the event
    ''' only if a handler is present.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_wyposazenia_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_wyposazenia_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_wyposazenia_paginationCompleted(Me, New JK_pobierz_liste_wyposazenia_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four-argument, non-paginated form of the operation above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_wyposazenia", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_wyposazenia(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String) As String
        ' Sends _Kolumny, _Warunek, _Sortowanie, _KEY; a failure surfaces as an exception from
        ' Invoke.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_wyposazenia", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY})
        ' Returns the first element as String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_wyposazeniaAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_wyposazeniaAsync(_Kolumny, _Warunek, _Sortowanie, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async entry point; the result is delivered only through
    ''' JK_pobierz_liste_wyposazeniaCompleted.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_wyposazeniaAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _KEY As String, ByVal userState As Object)
        ' Creates the callback delegate on first use only.
        If (Me.JK_pobierz_liste_wyposazeniaOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_wyposazeniaOperationCompleted = AddressOf Me.OnJK_pobierz_liste_wyposazeniaOperationCompleted
        End If
        ' Starts the request with the cached delegate and the caller's userState.
        Me.InvokeAsync("JK_pobierz_liste_wyposazenia", New Object() {_Kolumny, _Warunek, _Sortowanie, _KEY}, Me.JK_pobierz_liste_wyposazeniaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the Completed event with Results, Error, Cancelled and UserState copied from the base
    ''' args.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_wyposazeniaOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_wyposazeniaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_wyposazeniaCompleted(Me, New JK_pobierz_liste_wyposazeniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paginated operation with six string parameters. In the Object array, _Od is at index 3 and
    ''' _Ile is at index 4.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_kst_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_kst_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' For example, arguments ("a","b","c","0","50","k") become the array
        ' {"a","b","c","0","50","k"} and are sent in that order.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_kst_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns the response string from index 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with userState = Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_kst_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_kst_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call asynchronously and reports it through
    ''' JK_pobierz_liste_kst_paginationCompleted.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_kst_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Sets the delegate field once; later calls on the same instance reuse it.
        If (Me.JK_pobierz_liste_kst_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_kst_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_kst_paginationOperationCompleted
        End If
        ' Argument order must match the synchronous call above.
        Me.InvokeAsync("JK_pobierz_liste_kst_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_kst_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion, including any error or cancellation, to subscribers of the typed
    ''' event.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_kst_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_kst_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_kst_paginationCompleted(Me, New JK_pobierz_liste_kst_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paginated six-parameter operation with the same argument layout as the other paginated calls
    ''' that lack _Warunek2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_miejsc_uzytkowania_ST_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_miejsc_uzytkowania_ST_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Blocks on the server call; the array must list _Kolumny, _Warunek, _Sortowanie, _Od,
        ' _Ile, _KEY in this order.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_miejsc_uzytkowania_ST_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns the string at index 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Calls the overload below with Nothing for userState.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_miejsc_uzytkowania_ST_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_miejsc_uzytkowania_ST_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based async start for this operation, using its own delegate field and event.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_miejsc_uzytkowania_ST_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Lazily assigns the handler delegate on the first async call.
        If (Me.JK_pobierz_liste_miejsc_uzytkowania_ST_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_miejsc_uzytkowania_ST_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_miejsc_uzytkowania_ST_paginationOperationCompleted
        End If
        ' Sends the same argument array as the synchronous form and returns immediately.
        Me.InvokeAsync("JK_pobierz_liste_miejsc_uzytkowania_ST_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_miejsc_uzytkowania_ST_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises JK_pobierz_liste_miejsc_uzytkowania_ST_paginationCompleted only when at least one
    ''' handler is attached.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_miejsc_uzytkowania_ST_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_miejsc_uzytkowania_ST_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_miejsc_uzytkowania_ST_paginationCompleted(Me, New JK_pobierz_liste_miejsc_uzytkowania_ST_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paginated operation that takes the standard six string parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_grup_ST_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_grup_ST_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Synchronous round trip; faults are thrown as exceptions and not returned as text.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_grup_ST_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Narrows the result at index 0 to String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorter overload with userState = Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_grup_ST_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_grup_ST_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async form; the outcome arrives only through JK_pobierz_liste_grup_ST_paginationCompleted.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_grup_ST_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' Creates the delegate once and keeps it for later calls.
        If (Me.JK_pobierz_liste_grup_ST_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_grup_ST_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_grup_ST_paginationOperationCompleted
        End If
        ' Same argument order as the synchronous call, plus the completion delegate and userState.
        Me.InvokeAsync("JK_pobierz_liste_grup_ST_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_grup_ST_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the typed event args from the base completion data and raises the event if it has
    ''' subscribers.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_grup_ST_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_grup_ST_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_grup_ST_paginationCompleted(Me, New JK_pobierz_liste_grup_ST_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Last paginated operation in this part of the class; it keeps the same six-parameter shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://garlato.pl/wsdl/JK_pobierz_liste_srodkow_transportu_pagination", RequestNamespace:="http://garlato.pl/wsdl/", ResponseNamespace:="http://garlato.pl/wsdl/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function JK_pobierz_liste_srodkow_transportu_pagination(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String) As String
        ' Order is _Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, matching the wrapped request
        ' elements.
        Dim results() As Object = Me.Invoke("JK_pobierz_liste_srodkow_transportu_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY})
        ' Returns the first response value as String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_srodkow_transportu_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String)
        Me.JK_pobierz_liste_srodkow_transportu_paginationAsync(_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request asynchronously; results come back through
    ''' JK_pobierz_liste_srodkow_transportu_paginationCompleted.
    ''' </summary>
    Public Overloads Sub JK_pobierz_liste_srodkow_transportu_paginationAsync(ByVal _Kolumny As String, ByVal _Warunek As String, ByVal _Sortowanie As String, ByVal _Od As String, ByVal _Ile As String, ByVal _KEY As String, ByVal userState As Object)
        ' The delegate field is filled on first use only.
        If (Me.JK_pobierz_liste_srodkow_transportu_paginationOperationCompleted Is Nothing) Then
            Me.JK_pobierz_liste_srodkow_transportu_paginationOperationCompleted = AddressOf Me.OnJK_pobierz_liste_srodkow_transportu_paginationOperationCompleted
        End If
        ' Uses the same arguments as the synchronous call, so both paths produce the same request.
        Me.InvokeAsync("JK_pobierz_liste_srodkow_transportu_pagination", New Object() {_Kolumny, _Warunek, _Sortowanie, _Od, _Ile, _KEY}, Me.JK_pobierz_liste_srodkow_transportu_paginationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler that forwards the result, error, cancellation flag and userState to the
    ''' typed event when it has subscribers.
    ''' </summary>
    Private Sub OnJK_pobierz_liste_srodkow_transportu_paginationOperationCompleted(ByVal arg As Object)
        If (Not (Me.JK_pobierz_liste_srodkow_transportu_paginationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JK_pobierz_liste_srodkow_transportu_paginationCompleted(Me, New JK_pobierz_liste_srodkow_transportu_paginationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
