''' <summary>
''' Keeps the program's registered parameters as a plain list of Par_Dodatkowy records. AddNew
''' appends a record only when Znajdz finds none with the same Nazwa, so the first registration of a
''' name keeps its default, group, control type and list. Znajdz scans the list in order and gives
''' Nothing when no record matches.
''' </summary>
Public Module JK_Struktury

    ''' <summary>The program's parameters, as registered with AddNew: their names, defaults, groups and lists.</summary>
    Public Class MyApp_Par_Dodatkowe_Class
        Inherits List(Of Par_Dodatkowy)

        Public Class Par_Dodatkowy
            Public Enum MyApp_Par_Dodatkowe_Enum_Typ_Elementow
                TextBox
                ComboBox
            End Enum

            Public Globalny As Boolean
            Public Nazwa As String
            Public Wartosc_Domyslna As String
            Public Grupa As String
            Public Typ As MyApp_Par_Dodatkowe_Enum_Typ_Elementow
            Public Lista As String()
        End Class

        ''' <summary>Registers a parameter once; a second registration of the same name is ignored.</summary>
        Public Sub AddNew(ByVal _Globalny As Boolean, ByVal _Nazwa As String, ByVal _Wartosc_Domyslna As String, ByVal _Grupa As String,
                          Optional ByVal _Typ As Par_Dodatkowy.MyApp_Par_Dodatkowe_Enum_Typ_Elementow = Par_Dodatkowy.MyApp_Par_Dodatkowe_Enum_Typ_Elementow.TextBox,
                          Optional ByVal _Lista As String() = Nothing)
            ' Duplicates are dropped, not merged: a later call with another default or group
            ' changes nothing.
            If Znajdz(_Nazwa) IsNot Nothing Then Exit Sub
            Add(New Par_Dodatkowy With {.Globalny = _Globalny, .Nazwa = _Nazwa, .Wartosc_Domyslna = _Wartosc_Domyslna, .Grupa = _Grupa, .Typ = _Typ, .Lista = _Lista})
        End Sub

        Public Function Znajdz(ByVal _Nazwa As String) As Par_Dodatkowy
            Return Find(Function(p) p.Nazwa = _Nazwa)
        End Function
    End Class

End Module
