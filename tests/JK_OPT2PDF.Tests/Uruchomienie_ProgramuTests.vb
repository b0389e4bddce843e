''' <summary>The program started as the ERP starts it: one parameter string (Mono, Xvfb; xdotool plays the user).</summary>
Public Class Uruchomienie_ProgramuTests

    Private ReadOnly _Log As String = Path.Combine(Path.GetTempPath(), "jk_log_programu_" & Guid.NewGuid.ToString("N"))

    Public Sub New()
        Polacz()
        Using K As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\JK\JK_OPT2PDF")
            K.SetValue("Baza danych firmy", _Baza_Testowa)
            K.SetValue("Czy pokazywać okno postępu <Tak/Nie>", "Nie")
            K.SetValue("Pełna ścieżka określająca gdzie zapisać plik LOG z wysyłki", _Log)
        End Using
    End Sub

    Private Function Uruchom(ByVal _Parametry As String) As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JK_OPT2PDF.exe") & """ """ & _Parametry & """") With {.UseShellExecute = False})
    End Function

    Private Function Xdotool(ByVal _Argumenty As String) As String
        Using P As Process = Process.Start(New ProcessStartInfo("xdotool", _Argumenty) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim _Wynik As String = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return _Wynik.Trim
        End Using
    End Function

    ''' <summary>Waits for the dialog titled _Tytul and clicks at (x, y) in it, as the user closing it.</summary>
    Private Sub Zamknij_Okno(ByVal _Tytul As String, ByVal x As Integer, ByVal y As Integer)
        Dim _Okno As String = ""
        For _Proba As Integer = 1 To 150
            _Okno = Xdotool("search --onlyvisible --name ""^" & _Tytul & "$""")
            If _Okno <> "" Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotEqual("", _Okno)
        Threading.Thread.Sleep(500)
        Xdotool("mousemove --window " & _Okno.Split(CChar(vbLf))(0) & " " & x & " " & y & " click 1")
    End Sub

    ' The commands open their dialogs; closing them ends the program with 0.
    <Theory>
    <InlineData("Konfiguracja", "Konfiguracja", 727, 517)>
    <InlineData("KonfiguracjaSMTP", "Ustawienia poczty SMTP", 325, 183)>
    Public Sub Polecenie_otwiera_okno_i_konczy_z_zerem(ByVal _Polecenie As String, ByVal _Tytul As String, ByVal x As Integer, ByVal y As Integer)
        Using P As Process = Uruchom(_Polecenie)
            Zamknij_Okno(_Tytul, x, y)
            Assert.True(P.WaitForExit(30000))
            Assert.Equal(0, P.ExitCode)
        End Using
    End Sub

    ' A normal run with the demo licence shows "Licencja dla: …", waits 10 s and ends with 1.
    <Fact>
    Public Sub Licencja_demo_konczy_z_jedynka()
        Dim _Start As Date = Now
        Using P As Process = Uruchom("Nie#TrN_TrNID = 1#x#JK_OPT2PDF##" & _Baza_Testowa & "#0#2744###HA#Nie##Tak#####Tak##")
            Assert.True(P.WaitForExit(60000))
            Assert.Equal(1, P.ExitCode)
        End Using
        Assert.True((Now - _Start).TotalSeconds >= 10)
        Dim _Tekst As String = File.ReadAllText(Directory.GetFiles(_Log).Single())
        Assert.Contains("Licencja dla: wersja demonstracyjna", _Tekst)
        Assert.DoesNotContain("Generowanie wydruku", _Tekst)
    End Sub

End Class
