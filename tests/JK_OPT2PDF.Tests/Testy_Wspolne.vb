<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The connection every test shares: a fresh database of the SQL Server stand-in.</summary>
Friend Module Testy_Wspolne

    Private _Polaczono As Boolean

    Friend Sub Polacz()
        If _Polaczono Then Exit Sub
        JK_Rejestry.Rejestr_Zapisz("Baza danych firmy", "JK_Testy_" & Guid.NewGuid.ToString("N").Substring(0, 8), False)
        Dim F As New Windows.Forms.Form
        JK_Module1.Ustal_Connection(F, False, "KB;KP", True)
        Assert.True(F.Tag)
        _Polaczono = True
    End Sub

End Module
