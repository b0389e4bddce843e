Imports JK_Bibliotekax_4.JK_Struktury.MyApp_Par_Dodatkowe_Class

''' <summary>Every parameter registered with MyApp_Par_Dodatkowe.AddNew, a tab per group; Zapisz saves the changed ones.</summary>
Public Class JK_Form_Konfiguracja

    ''' <summary>
    ''' Links each parameter to the control that edits it. Load fills it, and Zapisz walks it to
    ''' compare and save values.
    ''' </summary>
    Private ReadOnly _Pola As New Dictionary(Of Par_Dodatkowy, Control)

    Private Sub JK_Form_Konfiguracja_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' GroupBy keeps the order in which each group first appears, so the tabs follow the order
        ' in which the parameters were registered.
        For Each _Grupa In MyApp_Par_Dodatkowe.GroupBy(Function(p) p.Grupa)
            Dim _Tabela As New TableLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .ColumnCount = 2}
            _Tabela.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55))
            _Tabela.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 45))
            For Each P As Par_Dodatkowy In _Grupa
                Dim _Pole As Control
                ' A ComboBox is used only when the type asks for one and a list is supplied. Any
                ' other parameter gets a free TextBox.
                If P.Typ = Par_Dodatkowy.MyApp_Par_Dodatkowe_Enum_Typ_Elementow.ComboBox AndAlso P.Lista IsNot Nothing Then
                    Dim C As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
                    C.Items.AddRange(P.Lista)
                    ' With DropDownList, a stored value that is not in the list leaves nothing
                    ' selected and Text empty. Zapisz would then write the empty value.
                    C.SelectedItem = Rejestr_Odczytaj(P.Nazwa, P.Globalny)
                    _Pole = C
                Else
                    _Pole = New TextBox With {.Text = Rejestr_Odczytaj(P.Nazwa, P.Globalny)}
                End If
                _Pole.Dock = DockStyle.Fill
                _Pole.Name = P.Nazwa
                _Tabela.Controls.Add(New Label With {.Text = P.Nazwa, .Dock = DockStyle.Fill, .AutoSize = True})
                _Tabela.Controls.Add(_Pole)
                _Pola.Add(P, _Pole)
            Next
            Dim _Zakladka As New TabPage(_Grupa.Key)
            _Zakladka.Controls.Add(_Tabela)
            TabControl1.TabPages.Add(_Zakladka)
        Next
    End Sub

    Private Sub Button_Zapisz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Zapisz.Click
        For Each _Para In _Pola
            ' Only values that differ from the stored ones are written, and the comparison is
            ' case-sensitive.
            If _Para.Value.Text <> Rejestr_Odczytaj(_Para.Key.Nazwa, _Para.Key.Globalny) Then Rejestr_Zapisz(_Para.Key.Nazwa, _Para.Value.Text, _Para.Key.Globalny)
        Next
        ' OK tells the caller the values were saved. Closing the window any other way writes
        ' nothing.
        DialogResult = DialogResult.OK
        Close()
    End Sub

End Class
