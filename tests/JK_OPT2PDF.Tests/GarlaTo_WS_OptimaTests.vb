''' <summary>
''' Checks the web service client class GarlaTo_WS_Optima: synchronous calls, the Async methods with
''' their Completed events, faults, cancellation, and how Url and UseDefaultCredentials affect each
''' other. The asynchronous tests go through Czekaj_Na, which gives a callback to a lambda that
''' subscribes to the event and starts the call, then blocks until that callback has stored the
''' event arguments. Each test builds its own client, so handlers added in one test never reach
''' another.
''' </summary>
Public Class GarlaTo_WS_OptimaTests

    ' The stand-in answers with the parameter names and values it read from the wire.
    <Fact>
    Public Sub Wywolanie_synchroniczne_zwraca_wynik_uslugi()
        Dim WS As New GarlaTo_WS_Optima
        Assert.Equal("JK_operator_dodaj(_Kod_Operatora=ŁĄCKI;_Nazwisko_Operatora=Żółć Gęślą;_KEY=k1)",
                     WS.JK_operator_dodaj("ŁĄCKI", "Żółć Gęślą", "k1"))
        Assert.Equal("JK_zepnij_dokumenty(_Lewe_ID_Dokumentu=1;_TypDokumentu_Lewego=FA;_Prawe_ID_Dokumentu=2;_TypDokumentu_Prawego=WZ;_KEY=k)",
                     WS.JK_zepnij_dokumenty("1", "FA", "2", "WZ", "k"))
    End Sub

    ''' <summary>
    ''' _Start receives the callback and must both subscribe it and start the call; the event is set
    ''' only after the arguments are stored, so the returned value is the one the handler saw.
    ''' </summary>
    Private Function Czekaj_Na(Of T As System.ComponentModel.AsyncCompletedEventArgs)(ByVal _Start As Action(Of Action(Of Object, T))) As T
        Dim _Wynik As T = Nothing
        Dim _Koniec As New Threading.ManualResetEvent(False)
        _Start(Sub(s, e)
                   _Wynik = e
                   _Koniec.Set()
               End Sub)
        ' Waits at most 20000 ms; if Completed never fires the assertion fails instead of hanging
        ' the run.
        Assert.True(_Koniec.WaitOne(20000))
        Return _Wynik
    End Function

    ' Async raises Completed with the Result; a fault comes as SoapException or as Error.
    <Fact>
    Public Sub Wywolanie_asynchroniczne_i_blad_uslugi()
        Dim WS As New GarlaTo_WS_Optima
        Dim e = Czekaj_Na(Of JK_usun_kategorieCompletedEventArgs)(
            Sub(h)
                AddHandler WS.JK_usun_kategorieCompleted, Sub(s, a) h(s, a)
                WS.JK_usun_kategorieAsync("7", "k", "stan")
            End Sub)
        Assert.Null(e.Error)
        Assert.Equal("stan", e.UserState)
        Assert.Equal("JK_usun_kategorie(_Kat_KatID=7;_KEY=k)", e.Result)

        ' Character U+0001 is not allowed in XML 1.0 text, so sending it makes the call fail on
        ' both the synchronous and the asynchronous path.
        Dim _Zly As String = "a" & ChrW(1)
        Assert.Throws(Of SoapException)(Function() WS.JK_usun_kategorie(_Zly, "k"))
        Dim f = Czekaj_Na(Of JK_operator_dodajCompletedEventArgs)(
            Sub(h)
                AddHandler WS.JK_operator_dodajCompleted, Sub(s, a) h(s, a)
                WS.JK_operator_dodajAsync(_Zly, "", "k", New Object)
            End Sub)
        Assert.IsAssignableFrom(Of SoapException)(f.Error)
        ' With Error set, reading Result rethrows the error wrapped in TargetInvocationException,
        ' as AsyncCompletedEventArgs does.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() f.Result)
    End Sub

    ' The void JSON operations complete without a result; CancelAsync cancels a pending call.
    <Fact>
    Public Sub Operacja_bez_wyniku_i_anulowanie()
        Dim WS As New GarlaTo_WS_Optima
        WS.JK_JSON_Login("BAZA", "ADMIN", "")
        Dim e = Czekaj_Na(Of System.ComponentModel.AsyncCompletedEventArgs)(
            Sub(h)
                AddHandler WS.JK_JSON_LoginCompleted, Sub(s, a) h(s, a)
                WS.JK_JSON_LoginAsync("BAZA", "ADMIN", "", Nothing)
            End Sub)
        Assert.Null(e.Error)
        Dim _Stan As New Object
        Dim c = Czekaj_Na(Of JK_dodaj_firmeCompletedEventArgs)(
            Sub(h)
                AddHandler WS.JK_dodaj_firmeCompleted, Sub(s, a) h(s, a)
                WS.JK_dodaj_firmeAsync("F", "W", "k", _Stan)
                ' Cancelled right after the start with the same state object, so the assertions
                ' below expect the call to still be pending and the state to come back unchanged.
                WS.CancelAsync(_Stan)
            End Sub)
        Assert.True(c.Cancelled)
        Assert.Same(_Stan, c.UserState)
    End Sub

    ' The endpoint comes from the setting; default credentials follow the local-URL rule.
    <Fact>
    Public Sub Adres_z_ustawien_i_domyslne_poswiadczenia()
        Dim WS As New GarlaTo_WS_Optima
        Assert.Equal(Global.JK_OPT2PDF.pl.garlato.My.MySettings.Default.JK_OPT2PDF_pl_garlato_GarlaTo_WS_Optima, WS.Url)
        Assert.True(WS.UseDefaultCredentials)
        ' Moving Url away from the default address turns UseDefaultCredentials off, and going to a
        ' localhost address afterwards does not turn it back on.
        WS.Url = "http://ws.firma.example/GarlaTo_WS_Optima.asmx"
        Assert.False(WS.UseDefaultCredentials)
        WS.Url = "http://localhost:8731/x.asmx"
        Assert.False(WS.UseDefaultCredentials)

        Dim WS2 As New GarlaTo_WS_Optima
        ' Set explicitly, the value survives later Url changes.
        WS2.UseDefaultCredentials = True
        WS2.Url = "http://ws.firma.example/GarlaTo_WS_Optima.asmx"
        Assert.True(WS2.UseDefaultCredentials)
    End Sub

End Class
