' Declares a SOAP client proxy for one web service binding. The class inherits
' SoapHttpClientProtocol, so the endpoint URL, timeout, credentials, cookies and the HTTP request
' and response handling all come from that base class. Its own state is one SendOrPostCallback
' field per remote operation plus one Boolean flag. Its public surface here is one completion
' event per operation, declared in the same order as the fields so the pairs line up by name
' prefix. The binding attribute names the WSDL binding and namespace that this class's SOAP
' methods refer to, DebuggerStepThrough makes the debugger step over its code, and
' DesignerCategory("code") keeps Visual Studio from opening this Component-derived class in the
' designer. Because the class is Partial, other declarations with the same name merge into it and
' can reach these private members.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="GarlaTo_WS_OptimaSoap", [Namespace]:="http://garlato.pl/wsdl/")>  _
Partial Public Class GarlaTo_WS_Optima
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Holds a SendOrPostCallback, a delegate that takes one Object and returns nothing. This is
    ''' the callback type that HttpWebClientProtocol.InvokeAsync, inherited through
    ''' SoapHttpClientProtocol, accepts for completion. The library posts that callback through the
    ''' SynchronizationContext that was current when the call started, so in a Windows Forms or WPF
    ''' caller it runs on the UI thread. The field stays Nothing until something assigns it.
    ''' </summary>
    Private JK_zepnij_dokumentyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Fields are per instance, so two proxy objects never share a callback. Overlapping calls to
    ''' the same operation on one object do share this one delegate, so data specific to a single
    ''' call can reach it only through the Object argument, not through the field.
    ''' </summary>
    Private JK_operator_dodajOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Operations whose names differ by one word still get separate callback fields and, further
    ''' down, separate events. A completion of one is therefore never reported through the other's
    ''' handler.
    ''' </summary>
    Private JK_operator_zablokujOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_operator_odblokujOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' When InvokeAsync calls such a callback, the Object argument is an InvokeCompletedEventArgs
    ''' carrying Error, Cancelled, UserState and the Results array. On this asynchronous path, a
    ''' SOAP fault or network failure arrives in Error instead of being thrown at the code that
    ''' started the call.
    ''' </summary>
    Private JK_dodaj_firmeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A pending asynchronous call can be stopped with CancelAsync, passing the same userState
    ''' object it was started with. The completion still arrives afterwards, with Cancelled set to
    ''' True, so completion handling has to check Cancelled before using results.
    ''' </summary>
    Private JK_wykonaj_kopie_firmyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The synchronous path behaves differently: a failure is thrown from the call itself, with a
    ''' server fault surfacing as SoapException. A request that outlives the Timeout property, which
    ''' defaults to 100000 milliseconds, fails with a WebException.
    ''' </summary>
    Private JK_przywroc_kopie_firmyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These fields are Private, so code outside the class cannot replace a callback. Only members
    ''' of this class, in any of its Partial declarations, can set or read them.
    ''' </summary>
    Private JK_edytuj_pieczatke_firmyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_kategorieOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_kategorieOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_kategorieOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_kontrahentaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This name differs from the one on the line above only by its JSON segment. The two are
    ''' distinct remote operations, each with its own callback and its own event, so subscribing to
    ''' one reports nothing about the other.
    ''' </summary>
    Private JK_JSON_dodaj_kontrahentaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_kontrahentaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_kontrahentaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_liste_placOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_liste_placOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_liste_placOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' In a console program or a service with no SynchronizationContext installed, a posted
    ''' completion runs on a thread-pool thread. Handlers there may run at the same time as the
    ''' caller's own code, so any state they share with it needs locking.
    ''' </summary>
    Private JK_dodaj_kwote_deklaracji_PIT36OperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_kwote_deklaracji_PIT36OperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_umowe_C_POperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_umowe_C_POperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_umowe_C_POperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_nieobecnoscOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_nieobecnoscOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_nieobecnoscOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_ksieguj_liste_plac_do_KPiROperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_dodatki_per_pracownikOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_dodatek_per_pracownikOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_dodatek_per_pracownikOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_przelicz_limity_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_limit_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_limit_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_limit_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Arguments and results travel as SOAP XML handled by XmlSerializer. By default that
    ''' serializer skips elements in a response that the client types do not declare, so an extra
    ''' field added on the server side does not by itself make a call fail.
    ''' </summary>
    Private JK_dodaj_srodek_trwalyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_srodek_trwalyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_srodek_trwalyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_generuj_AM_srodek_trwalyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_Ksieguj_AM_srodek_trwaly_do_KPiROperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_srodek_transportuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_srodek_transportuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_srodek_transportuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_forme_platnosciOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_forme_platnosciOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_forme_platnosciOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_raport_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_raport_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_raport_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_rejestr_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_rejestr_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_rejestr_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_rachunek_KNTOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Another JSON-named counterpart of the plain name just above. Each of these pairs keeps
    ''' separate completion plumbing, so code reacting to one form must subscribe to the event with
    ''' the matching name.
    ''' </summary>
    Private JK_JSON_dodaj_rachunek_KNTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_zapis_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_edytuj_zapis_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_zapis_KBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_Ksieguj_dokument_do_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_dokumentHAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_dokumentHAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_ksieguj_HA_do_KHOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_Wydruk_GenerujOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_Wydruk_SpisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_Sprawdz_CronOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_zapis_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_JSON_dodaj_zapis_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_zapis_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_ksieguj_VAT_do_KHOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_ksieguj_VAT_do_KPiROperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_zapis_EDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_zapis_EDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_zapis_KPiROperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_zapis_KPiROperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_dodaj_dekret_KHOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_dekret_KHOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_przelicz_Zestawienie_KHOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_Deklaracja_ZablokujOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_generuj_deklaracjeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_generuj_deklaracje_per_pracownikOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_deklaracjeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_usun_deklaracje_rokmiesiacOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_bazOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' If the server keeps a login session in an HTTP cookie, the proxy sends that cookie back only
    ''' when its CookieContainer property holds a container. With the default of Nothing, each later
    ''' request goes out without cookies.
    ''' </summary>
    Private JK_LoginOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A login call and its JSON-named counterpart complete through different fields and events.
    ''' Waiting on the event of the wrong one means the handler never fires for the call actually
    ''' made.
    ''' </summary>
    Private JK_JSON_LoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_LogoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_czas_serweraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_LicencjaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Names ending in _pagination often sit beside the same name without that suffix, as with the
    ''' kontrahentow lists further down. Every one is a separate operation with its own callback, so
    ''' each page request is reported only through the event of the name that was called.
    ''' </summary>
    Private JK_pobierz_liste_kategorii_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_stawek_VAT_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_urzedow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_form_platnosci_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_pieczatke_firmyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_rejestrow_KB_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_raportow_KB_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_zapisow_KB_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_bankow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_kontrahentow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_JSON_pobierz_liste_kategorii_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_kontrahentowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_JSON_pobierz_liste_kontrahentowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_dokumentow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_dokumentowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_elementy_dokumentuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_zapisy_KPiR_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_zapisy_KPiROperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_rejestr_VAT_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_JSON_pobierz_liste_rejestr_VAT_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_rejestr_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_JSON_pobierz_liste_rejestr_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_JSON_pobierz_elementy_dokumentu_rejestr_VATOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_VAT7_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_VAT_UE_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_VAT_7_UE_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_pracownikow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_pracownikowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_etaty_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_etaty_pracownika_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_list_plac_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_list_placOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_wyplat_pracownikowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_elementy_wyplaty_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_nieobecnosci_pracownikow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_umow_pracownikow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_umow_pracownikowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_typow_wyplatOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_typow_wyplat_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_typow_nieobecnosci_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_tytulow_ubezpieczenia_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_tytulow_wyrejestrowania_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_tytulow_umow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_symboli_list_plac_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_elementy_deklaracji_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_JOIN_elementy_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_elementy_wydruku_deklaracji_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_limitow_nieobecnosci_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_limitow_pracownika_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_daty_limitow_pracownikaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_przyczyn_zwolnienia_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_skladki_firma_ZUSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_PIT4_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_deklaracji_PIT8_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_dodatkow_per_pracownik_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_Last_DkN_DkNIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_srodkow_trwalych_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_srodkow_trwalychOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_dokumentow_srodka_trwalego_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_dokumentow_srodka_trwalegoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_wyposazenia_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_wyposazeniaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_kst_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_miejsc_uzytkowania_ST_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_grup_ST_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_srodkow_transportu_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_shematow_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_kont_kh_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_okresow_obrachunkowych_kh_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_obrotow_kh_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_zapisow_kh_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_pozycji_zapisow_kh_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JK_pobierz_liste_dziennikow_kh_paginationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A private Boolean that starts as False on every new instance; only code inside this class
    ''' can change it. The base class property UseDefaultCredentials, when True, makes requests
    ''' authenticate with the current Windows security context instead of whatever Credentials
    ''' holds, which changes which identity the server sees.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' A Visual Basic event can be raised only from inside its declaring class: callers can
    ''' subscribe with AddHandler, or with a WithEvents variable and a Handles clause, but cannot
    ''' fire it. RaiseEvent with no subscribers does nothing, so no Nothing check is needed before
    ''' raising.
    ''' </summary>
    Public Event JK_zepnij_dokumentyCompleted As JK_zepnij_dokumentyCompletedEventHandler
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that raises the event, in the order they were
    ''' added. An exception thrown by one handler stops the remaining handlers and propagates back
    ''' to the code that raised the event.
    ''' </summary>
    Public Event JK_operator_dodajCompleted As JK_operator_dodajCompletedEventHandler
    
    ''' <summary>
    ''' A handler must match the parameter list of the named EventHandler delegate type. Visual
    ''' Basic's relaxed delegate conversion also accepts a handler that declares no parameters at
    ''' all, which is enough when only the fact of completion matters.
    ''' </summary>
    Public Event JK_operator_zablokujCompleted As JK_operator_zablokujCompletedEventHandler
    
    ''' <summary>
    ''' Subscribe before starting the operation. A completion that is raised while no handler is
    ''' attached is simply lost, because RaiseEvent keeps nothing for later subscribers.
    ''' </summary>
    Public Event JK_operator_odblokujCompleted As JK_operator_odblokujCompletedEventHandler
    
    ''' <summary>
    ''' A subscription holds a reference to the handler's target object. A long-lived proxy
    ''' therefore keeps forms or view models alive until RemoveHandler detaches them, for example
    ''' when the subscriber closes.
    ''' </summary>
    Public Event JK_dodaj_firmeCompleted As JK_dodaj_firmeCompletedEventHandler
    
    ''' <summary>
    ''' Adding the same handler twice makes it run twice per completion, and each RemoveHandler
    ''' removes only one of those copies. Code that subscribes on every button click accumulates
    ''' duplicate handlers.
    ''' </summary>
    Public Event JK_wykonaj_kopie_firmyCompleted As JK_wykonaj_kopie_firmyCompletedEventHandler
    
    Public Event JK_przywroc_kopie_firmyCompleted As JK_przywroc_kopie_firmyCompletedEventHandler
    
    Public Event JK_edytuj_pieczatke_firmyCompleted As JK_edytuj_pieczatke_firmyCompletedEventHandler
    
    Public Event JK_dodaj_kategorieCompleted As JK_dodaj_kategorieCompletedEventHandler
    
    Public Event JK_edytuj_kategorieCompleted As JK_edytuj_kategorieCompletedEventHandler
    
    Public Event JK_usun_kategorieCompleted As JK_usun_kategorieCompletedEventHandler
    
    Public Event JK_dodaj_kontrahentaCompleted As JK_dodaj_kontrahentaCompletedEventHandler
    
    Public Event JK_JSON_dodaj_kontrahentaCompleted As JK_JSON_dodaj_kontrahentaCompletedEventHandler
    
    Public Event JK_usun_kontrahentaCompleted As JK_usun_kontrahentaCompletedEventHandler
    
    Public Event JK_edytuj_kontrahentaCompleted As JK_edytuj_kontrahentaCompletedEventHandler
    
    Public Event JK_usun_pracownikaCompleted As JK_usun_pracownikaCompletedEventHandler
    
    Public Event JK_dodaj_pracownikaCompleted As JK_dodaj_pracownikaCompletedEventHandler
    
    Public Event JK_edytuj_pracownikaCompleted As JK_edytuj_pracownikaCompletedEventHandler
    
    Public Event JK_usun_liste_placCompleted As JK_usun_liste_placCompletedEventHandler
    
    Public Event JK_dodaj_liste_placCompleted As JK_dodaj_liste_placCompletedEventHandler
    
    Public Event JK_edytuj_liste_placCompleted As JK_edytuj_liste_placCompletedEventHandler
    
    Public Event JK_dodaj_kwote_deklaracji_PIT36Completed As JK_dodaj_kwote_deklaracji_PIT36CompletedEventHandler
    
    Public Event JK_usun_kwote_deklaracji_PIT36Completed As JK_usun_kwote_deklaracji_PIT36CompletedEventHandler
    
    Public Event JK_dodaj_umowe_C_PCompleted As JK_dodaj_umowe_C_PCompletedEventHandler
    
    Public Event JK_edytuj_umowe_C_PCompleted As JK_edytuj_umowe_C_PCompletedEventHandler
    
    Public Event JK_usun_umowe_C_PCompleted As JK_usun_umowe_C_PCompletedEventHandler
    
    Public Event JK_dodaj_nieobecnoscCompleted As JK_dodaj_nieobecnoscCompletedEventHandler
    
    Public Event JK_usun_nieobecnoscCompleted As JK_usun_nieobecnoscCompletedEventHandler
    
    Public Event JK_edytuj_nieobecnoscCompleted As JK_edytuj_nieobecnoscCompletedEventHandler
    
    ''' <summary>
    ''' Each operation's completion reaches subscribers only through its own event. A handler meant
    ''' to react to several operations must be attached to each of those events separately, as long
    ''' as its signature fits every delegate type involved.
    ''' </summary>
    Public Event JK_ksieguj_liste_plac_do_KPiRCompleted As JK_ksieguj_liste_plac_do_KPiRCompletedEventHandler
    
    Public Event JK_dodaj_dodatki_per_pracownikCompleted As JK_dodaj_dodatki_per_pracownikCompletedEventHandler
    
    Public Event JK_edytuj_dodatek_per_pracownikCompleted As JK_edytuj_dodatek_per_pracownikCompletedEventHandler
    
    Public Event JK_usun_dodatek_per_pracownikCompleted As JK_usun_dodatek_per_pracownikCompletedEventHandler
    
    Public Event JK_przelicz_limity_pracownikaCompleted As JK_przelicz_limity_pracownikaCompletedEventHandler
    
    Public Event JK_dodaj_limit_pracownikaCompleted As JK_dodaj_limit_pracownikaCompletedEventHandler
    
    Public Event JK_usun_limit_pracownikaCompleted As JK_usun_limit_pracownikaCompletedEventHandler
    
    Public Event JK_edytuj_limit_pracownikaCompleted As JK_edytuj_limit_pracownikaCompletedEventHandler
    
    Public Event JK_dodaj_srodek_trwalyCompleted As JK_dodaj_srodek_trwalyCompletedEventHandler
    
    Public Event JK_edytuj_srodek_trwalyCompleted As JK_edytuj_srodek_trwalyCompletedEventHandler
    
    Public Event JK_usun_srodek_trwalyCompleted As JK_usun_srodek_trwalyCompletedEventHandler
    
    Public Event JK_generuj_AM_srodek_trwalyCompleted As JK_generuj_AM_srodek_trwalyCompletedEventHandler
    
    Public Event JK_Ksieguj_AM_srodek_trwaly_do_KPiRCompleted As JK_Ksieguj_AM_srodek_trwaly_do_KPiRCompletedEventHandler
    
    Public Event JK_dodaj_srodek_transportuCompleted As JK_dodaj_srodek_transportuCompletedEventHandler
    
    Public Event JK_edytuj_srodek_transportuCompleted As JK_edytuj_srodek_transportuCompletedEventHandler
    
    Public Event JK_usun_srodek_transportuCompleted As JK_usun_srodek_transportuCompletedEventHandler
    
    Public Event JK_dodaj_forme_platnosciCompleted As JK_dodaj_forme_platnosciCompletedEventHandler
    
    Public Event JK_edytuj_forme_platnosciCompleted As JK_edytuj_forme_platnosciCompletedEventHandler
    
    Public Event JK_usun_forme_platnosciCompleted As JK_usun_forme_platnosciCompletedEventHandler
    
    Public Event JK_dodaj_raport_KBCompleted As JK_dodaj_raport_KBCompletedEventHandler
    
    Public Event JK_edytuj_raport_KBCompleted As JK_edytuj_raport_KBCompletedEventHandler
    
    Public Event JK_usun_raport_KBCompleted As JK_usun_raport_KBCompletedEventHandler
    
    Public Event JK_dodaj_rejestr_KBCompleted As JK_dodaj_rejestr_KBCompletedEventHandler
    
    Public Event JK_edytuj_rejestr_KBCompleted As JK_edytuj_rejestr_KBCompletedEventHandler
    
    Public Event JK_usun_rejestr_KBCompleted As JK_usun_rejestr_KBCompletedEventHandler
    
    Public Event JK_dodaj_rachunek_KNTCompleted As JK_dodaj_rachunek_KNTCompletedEventHandler
    
    Public Event JK_JSON_dodaj_rachunek_KNTCompleted As JK_JSON_dodaj_rachunek_KNTCompletedEventHandler
    
    Public Event JK_dodaj_zapis_KBCompleted As JK_dodaj_zapis_KBCompletedEventHandler
    
    Public Event JK_edytuj_zapis_KBCompleted As JK_edytuj_zapis_KBCompletedEventHandler
    
    Public Event JK_usun_zapis_KBCompleted As JK_usun_zapis_KBCompletedEventHandler
    
    Public Event JK_Ksieguj_dokument_do_VATCompleted As JK_Ksieguj_dokument_do_VATCompletedEventHandler
    
    Public Event JK_dodaj_dokumentHACompleted As JK_dodaj_dokumentHACompletedEventHandler
    
    Public Event JK_usun_dokumentHACompleted As JK_usun_dokumentHACompletedEventHandler
    
    Public Event JK_ksieguj_HA_do_KHCompleted As JK_ksieguj_HA_do_KHCompletedEventHandler
    
    ''' <summary>
    ''' A handler attached with Handles on a WithEvents field follows that field: assigning a new
    ''' proxy instance to the field moves the subscription to the new object. A proxy created
    ''' separately and stored elsewhere has no handlers until some are added.
    ''' </summary>
    Public Event JK_Wydruk_GenerujCompleted As JK_Wydruk_GenerujCompletedEventHandler
    
    Public Event JK_Wydruk_SpisCompleted As JK_Wydruk_SpisCompletedEventHandler
    
    Public Event JK_Sprawdz_CronCompleted As JK_Sprawdz_CronCompletedEventHandler
    
    Public Event JK_dodaj_zapis_VATCompleted As JK_dodaj_zapis_VATCompletedEventHandler
    
    Public Event JK_JSON_dodaj_zapis_VATCompleted As JK_JSON_dodaj_zapis_VATCompletedEventHandler
    
    Public Event JK_usun_zapis_VATCompleted As JK_usun_zapis_VATCompletedEventHandler
    
    Public Event JK_ksieguj_VAT_do_KHCompleted As JK_ksieguj_VAT_do_KHCompletedEventHandler
    
    Public Event JK_ksieguj_VAT_do_KPiRCompleted As JK_ksieguj_VAT_do_KPiRCompletedEventHandler
    
    Public Event JK_dodaj_zapis_EDCompleted As JK_dodaj_zapis_EDCompletedEventHandler
    
    Public Event JK_usun_zapis_EDCompleted As JK_usun_zapis_EDCompletedEventHandler
    
    Public Event JK_dodaj_zapis_KPiRCompleted As JK_dodaj_zapis_KPiRCompletedEventHandler
    
    Public Event JK_usun_zapis_KPiRCompleted As JK_usun_zapis_KPiRCompletedEventHandler
    
    Public Event JK_dodaj_dekret_KHCompleted As JK_dodaj_dekret_KHCompletedEventHandler
    
    Public Event JK_usun_dekret_KHCompleted As JK_usun_dekret_KHCompletedEventHandler
    
    Public Event JK_przelicz_Zestawienie_KHCompleted As JK_przelicz_Zestawienie_KHCompletedEventHandler
    
    Public Event JK_Deklaracja_ZablokujCompleted As JK_Deklaracja_ZablokujCompletedEventHandler
    
    Public Event JK_generuj_deklaracjeCompleted As JK_generuj_deklaracjeCompletedEventHandler
    
    Public Event JK_generuj_deklaracje_per_pracownikCompleted As JK_generuj_deklaracje_per_pracownikCompletedEventHandler
    
    Public Event JK_usun_deklaracjeCompleted As JK_usun_deklaracjeCompletedEventHandler
    
    Public Event JK_usun_deklaracje_rokmiesiacCompleted As JK_usun_deklaracje_rokmiesiacCompletedEventHandler
    
    Public Event JK_pobierz_liste_bazCompleted As JK_pobierz_liste_bazCompletedEventHandler
    
    ''' <summary>
    ''' When the call starts on a UI thread, this event's handler is posted back to that thread.
    ''' Blocking the UI thread while waiting for the login result, for example in a wait loop, keeps
    ''' the posted handler from ever running.
    ''' </summary>
    Public Event JK_LoginCompleted As JK_LoginCompletedEventHandler
    
    Public Event JK_JSON_LoginCompleted As JK_JSON_LoginCompletedEventHandler
    
    Public Event JK_LogoutCompleted As JK_LogoutCompletedEventHandler
    
    Public Event JK_czas_serweraCompleted As JK_czas_serweraCompletedEventHandler
    
    Public Event JK_LicencjaCompleted As JK_LicencjaCompletedEventHandler
    
    Public Event JK_pobierz_liste_kategorii_paginationCompleted As JK_pobierz_liste_kategorii_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_stawek_VAT_paginationCompleted As JK_pobierz_liste_stawek_VAT_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_urzedow_paginationCompleted As JK_pobierz_liste_urzedow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_form_platnosci_paginationCompleted As JK_pobierz_liste_form_platnosci_paginationCompletedEventHandler
    
    Public Event JK_pobierz_pieczatke_firmyCompleted As JK_pobierz_pieczatke_firmyCompletedEventHandler
    
    Public Event JK_pobierz_liste_rejestrow_KB_paginationCompleted As JK_pobierz_liste_rejestrow_KB_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_raportow_KB_paginationCompleted As JK_pobierz_liste_raportow_KB_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_zapisow_KB_paginationCompleted As JK_pobierz_liste_zapisow_KB_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_bankow_paginationCompleted As JK_pobierz_liste_bankow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_kontrahentow_paginationCompleted As JK_pobierz_liste_kontrahentow_paginationCompletedEventHandler
    
    Public Event JK_JSON_pobierz_liste_kategorii_paginationCompleted As JK_JSON_pobierz_liste_kategorii_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_kontrahentowCompleted As JK_pobierz_liste_kontrahentowCompletedEventHandler
    
    Public Event JK_JSON_pobierz_liste_kontrahentowCompleted As JK_JSON_pobierz_liste_kontrahentowCompletedEventHandler
    
    Public Event JK_pobierz_liste_dokumentow_paginationCompleted As JK_pobierz_liste_dokumentow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_dokumentowCompleted As JK_pobierz_liste_dokumentowCompletedEventHandler
    
    Public Event JK_pobierz_elementy_dokumentuCompleted As JK_pobierz_elementy_dokumentuCompletedEventHandler
    
    Public Event JK_pobierz_zapisy_KPiR_paginationCompleted As JK_pobierz_zapisy_KPiR_paginationCompletedEventHandler
    
    Public Event JK_pobierz_zapisy_KPiRCompleted As JK_pobierz_zapisy_KPiRCompletedEventHandler
    
    Public Event JK_pobierz_liste_rejestr_VAT_paginationCompleted As JK_pobierz_liste_rejestr_VAT_paginationCompletedEventHandler
    
    Public Event JK_JSON_pobierz_liste_rejestr_VAT_paginationCompleted As JK_JSON_pobierz_liste_rejestr_VAT_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_rejestr_VATCompleted As JK_pobierz_liste_rejestr_VATCompletedEventHandler
    
    Public Event JK_JSON_pobierz_liste_rejestr_VATCompleted As JK_JSON_pobierz_liste_rejestr_VATCompletedEventHandler
    
    Public Event JK_pobierz_elementy_dokumentu_rejestr_VATCompleted As JK_pobierz_elementy_dokumentu_rejestr_VATCompletedEventHandler
    
    Public Event JK_JSON_pobierz_elementy_dokumentu_rejestr_VATCompleted As JK_JSON_pobierz_elementy_dokumentu_rejestr_VATCompletedEventHandler
    
    Public Event JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaCompleted As JK_pobierz_elementy_dokumentu_rejestr_VAT_metoda_kasowaCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_VAT7_paginationCompleted As JK_pobierz_liste_deklaracji_VAT7_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_VAT_UE_paginationCompleted As JK_pobierz_liste_deklaracji_VAT_UE_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_VAT_7_UE_paginationCompleted As JK_pobierz_liste_deklaracji_VAT_7_UE_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_pracownikow_paginationCompleted As JK_pobierz_liste_pracownikow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_pracownikowCompleted As JK_pobierz_liste_pracownikowCompletedEventHandler
    
    Public Event JK_pobierz_etaty_pracownikaCompleted As JK_pobierz_etaty_pracownikaCompletedEventHandler
    
    Public Event JK_pobierz_etaty_pracownika_paginationCompleted As JK_pobierz_etaty_pracownika_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_list_plac_paginationCompleted As JK_pobierz_liste_list_plac_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_list_placCompleted As JK_pobierz_liste_list_placCompletedEventHandler
    
    Public Event JK_pobierz_liste_wyplat_pracownikowCompleted As JK_pobierz_liste_wyplat_pracownikowCompletedEventHandler
    
    Public Event JK_pobierz_elementy_wyplaty_pracownikaCompleted As JK_pobierz_elementy_wyplaty_pracownikaCompletedEventHandler
    
    ''' <summary>
    ''' Events are instance members like the callback fields, so each proxy object has its own
    ''' subscriber lists. Handlers attached to one instance hear nothing about calls made through
    ''' another instance.
    ''' </summary>
    Public Event JK_pobierz_liste_nieobecnosci_pracownikow_paginationCompleted As JK_pobierz_liste_nieobecnosci_pracownikow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_umow_pracownikow_paginationCompleted As JK_pobierz_liste_umow_pracownikow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_umow_pracownikowCompleted As JK_pobierz_liste_umow_pracownikowCompletedEventHandler
    
    Public Event JK_pobierz_liste_typow_wyplatCompleted As JK_pobierz_liste_typow_wyplatCompletedEventHandler
    
    Public Event JK_pobierz_liste_typow_wyplat_paginationCompleted As JK_pobierz_liste_typow_wyplat_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_typow_nieobecnosci_paginationCompleted As JK_pobierz_liste_typow_nieobecnosci_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_tytulow_ubezpieczenia_paginationCompleted As JK_pobierz_liste_tytulow_ubezpieczenia_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_tytulow_wyrejestrowania_paginationCompleted As JK_pobierz_liste_tytulow_wyrejestrowania_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_tytulow_umow_paginationCompleted As JK_pobierz_liste_tytulow_umow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_symboli_list_plac_paginationCompleted As JK_pobierz_liste_symboli_list_plac_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_paginationCompleted As JK_pobierz_liste_deklaracji_paginationCompletedEventHandler
    
    Public Event JK_pobierz_elementy_deklaracji_paginationCompleted As JK_pobierz_elementy_deklaracji_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_JOIN_elementy_paginationCompleted As JK_pobierz_liste_deklaracji_JOIN_elementy_paginationCompletedEventHandler
    
    Public Event JK_pobierz_elementy_wydruku_deklaracji_paginationCompleted As JK_pobierz_elementy_wydruku_deklaracji_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_limitow_nieobecnosci_paginationCompleted As JK_pobierz_liste_limitow_nieobecnosci_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_limitow_pracownika_paginationCompleted As JK_pobierz_liste_limitow_pracownika_paginationCompletedEventHandler
    
    Public Event JK_pobierz_daty_limitow_pracownikaCompleted As JK_pobierz_daty_limitow_pracownikaCompletedEventHandler
    
    Public Event JK_pobierz_liste_przyczyn_zwolnienia_paginationCompleted As JK_pobierz_liste_przyczyn_zwolnienia_paginationCompletedEventHandler
    
    Public Event JK_pobierz_skladki_firma_ZUSCompleted As JK_pobierz_skladki_firma_ZUSCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_PIT4_paginationCompleted As JK_pobierz_liste_deklaracji_PIT4_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_deklaracji_PIT8_paginationCompleted As JK_pobierz_liste_deklaracji_PIT8_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationCompleted As JK_pobierz_liste_kwot_deklaracji_per_wlasciciel_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_dodatkow_per_pracownik_paginationCompleted As JK_pobierz_liste_dodatkow_per_pracownik_paginationCompletedEventHandler
    
    Public Event JK_pobierz_Last_DkN_DkNIDCompleted As JK_pobierz_Last_DkN_DkNIDCompletedEventHandler
    
    Public Event JK_pobierz_liste_srodkow_trwalych_paginationCompleted As JK_pobierz_liste_srodkow_trwalych_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_srodkow_trwalychCompleted As JK_pobierz_liste_srodkow_trwalychCompletedEventHandler
    
    Public Event JK_pobierz_liste_dokumentow_srodka_trwalego_paginationCompleted As JK_pobierz_liste_dokumentow_srodka_trwalego_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_dokumentow_srodka_trwalegoCompleted As JK_pobierz_liste_dokumentow_srodka_trwalegoCompletedEventHandler
    
    Public Event JK_pobierz_liste_wyposazenia_paginationCompleted As JK_pobierz_liste_wyposazenia_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_wyposazeniaCompleted As JK_pobierz_liste_wyposazeniaCompletedEventHandler
    
    Public Event JK_pobierz_liste_kst_paginationCompleted As JK_pobierz_liste_kst_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_miejsc_uzytkowania_ST_paginationCompleted As JK_pobierz_liste_miejsc_uzytkowania_ST_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_grup_ST_paginationCompleted As JK_pobierz_liste_grup_ST_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_srodkow_transportu_paginationCompleted As JK_pobierz_liste_srodkow_transportu_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_shematow_paginationCompleted As JK_pobierz_liste_shematow_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_kont_kh_paginationCompleted As JK_pobierz_liste_kont_kh_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_okresow_obrachunkowych_kh_paginationCompleted As JK_pobierz_liste_okresow_obrachunkowych_kh_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_obrotow_kh_paginationCompleted As JK_pobierz_liste_obrotow_kh_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_zapisow_kh_paginationCompleted As JK_pobierz_liste_zapisow_kh_paginationCompletedEventHandler
    
    Public Event JK_pobierz_liste_pozycji_zapisow_kh_paginationCompleted As JK_pobierz_liste_pozycji_zapisow_kh_paginationCompletedEventHandler
    
    ''' <summary>
    ''' This is the last event in the block. A new operation needs both a callback field above and
    ''' an event here under the same prefix, and keeping the two blocks in the same order keeps each
    ''' field next to its event by position.
    ''' </summary>
    Public Event JK_pobierz_liste_dziennikow_kh_paginationCompleted As JK_pobierz_liste_dziennikow_kh_paginationCompletedEventHandler
    
End Class
