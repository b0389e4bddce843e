' STAND-IN for Optima's COM classes (CDNBase, CDNLib, CDNPrac, CDNDeklaracje, CDNWypb), which
' come with the ERP, a host program that cannot be had here. Login checks the operator against
' CDN.Operatorzy and finds the company in CDN.Bazy of the configuration database; the
' collections' Item(" filter ") read the record from the company's database; the print engine
' (CDN.WydrFormat.Wykonaj) writes a plain one-page PDF. The configuration database is the
' connection string in the environment variable OPTIMA_KONFIGURACJA (default: the SQL Server
' stand-in on localhost, CDN_KNF_Konfiguracja, user sa).
Namespace CDNBase

    Public Class Application

        Public Zablokowana As Boolean

        Public Sub LockApp(ByVal _Tryb As Integer, ByVal _Czas As Integer)
            Zablokowana = True
        End Sub

        Public Sub UnlockApp()
            Zablokowana = False
        End Sub

        ''' <summary>Logs the operator in to the company; throws when either is unknown or the password is wrong.</summary>
        Public Function Login(ByVal _Operator As String, ByVal _Haslo As String, ByVal _Firma As String, ByVal _Moduly As String) As Login
            Dim _Konfiguracja As New SqlConnectionStringBuilder(If(Environment.GetEnvironmentVariable("OPTIMA_KONFIGURACJA"),
                "Data Source=localhost;Initial Catalog=CDN_KNF_Konfiguracja;user id=sa;password="))
            Using C As New SqlConnection(_Konfiguracja.ConnectionString)
                C.Open()
                Dim K As SqlCommand = C.CreateCommand()
                K.CommandText = "SELECT COUNT(*) FROM CDN.Operatorzy WHERE Ope_Kod = @o AND Ope_Haslo = @h"
                K.Parameters.AddWithValue("@o", _Operator)
                K.Parameters.AddWithValue("@h", If(_Haslo, ""))
                If CInt(K.ExecuteScalar()) = 0 Then Throw New UnauthorizedAccessException("Nieprawidłowy operator lub hasło: " & _Operator)
                K.CommandText = "SELECT Baz_Dostep FROM CDN.Bazy WHERE Baz_Nazwa = @f"
                K.Parameters.AddWithValue("@f", _Firma)
                Dim _Dostep As Object = K.ExecuteScalar()
                If _Dostep Is Nothing Then Throw New ArgumentException("Nie ma firmy: " & _Firma)
                ' Baz_Dostep: NET:<database>,<server>
                _Konfiguracja.InitialCatalog = _Dostep.ToString.Replace("NET:", "").Split(","c)(0).Trim
            End Using
            Return New Login With {.Operator = _Operator, .Firma = _Firma, .Moduly = _Moduly, .Polaczenie = _Konfiguracja.ConnectionString}
        End Function

    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Login
        Public [Operator] As String
        Public Firma As String
        Public Moduly As String
        Public Polaczenie As String

        Public Function CreateSession() As AdoSession
            Return New AdoSession With {.Polaczenie = Polaczenie}
        End Function
    End Class

    Public Class AdoSession
        Public Polaczenie As String

        Public Function CreateObject(ByVal _Nazwa As String) As Object
            Select Case _Nazwa
                Case "CDNLib.Dictionary" : Return New CDNLib.Dictionary
                Case "CDN.WydrFormat" : Return New CDN.WydrFormat
                Case "CDN.ZmiennaDyn" : Return New CDN.ZmiennaDyn
                Case "CDN.DokumentyKK" : Return New CDN.Kolekcja(Polaczenie, "BnkDokNag", Function(R) New CDN.Rekord(R, "BDN_BDNID", "DokumentKK") With {.PodmiotID = R("BDN_PodmiotID")})
                Case "CDN.DokumentyHaMag" : Return New CDN.Kolekcja(Polaczenie, "TraNag", Function(R) New CDN.Rekord(R, "TrN_TrNID", "DokumentHaMag") With {.PodID = R("TrN_PodID")})
                Case "CDN.Pracownicy" : Return New CDN.Kolekcja(Polaczenie, "Pracidx", Function(R) New CDNPrac.Pracownik(R))
                Case "CDNDeklaracje.Deklaracje" : Return New CDN.Kolekcja(Polaczenie, "Deklaracje", Function(R) New CDNDeklaracje.DeklaracjaClass(R) With {.Pracownik = Pracownik(R("Dkl_PraId"))})
                Case "CDNWyplaty.Wyplaty" : Return New CDN.Kolekcja(Polaczenie, "Wyplaty", Function(R) New CDNWypb.WyplataClass(R) With {.Pracownik = Pracownik(R("WPL_PraId"))})
            End Select
            Throw New ArgumentException("Nieznany obiekt Optimy: " & _Nazwa)
        End Function

        Private Function Pracownik(ByVal _PraId As Object) As CDNPrac.Pracownik
            Return New CDN.Kolekcja(Polaczenie, "Pracidx", Function(R) New CDNPrac.Pracownik(R)).Item(" PRI_PraId = " & CInt(_PraId) & " ")
        End Function
    End Class

End Namespace
