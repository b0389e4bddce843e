''' <summary>The SMTP settings that JK_Wyslij_PoczteSMTP uses, kept in the registry.</summary>
Public Class JK_Form_Poczta_SMTP_Ustawienia

    Private Sub JK_Form_Poczta_SMTP_Ustawienia_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Registration runs on every load, before the stored values are read.
        Zarejestruj_Parametry_SMTP()
        TextBox_Serwer.Text = Rejestr_Odczytaj("Serwer SMTP", False)
        TextBox_Port.Text = Rejestr_Odczytaj("Port SMTP", False)
        ' Any stored value other than "Tak", compared without regard to case, leaves the box
        ' unchecked.
        CheckBox_SSL.Checked = Rejestr_Odczytaj("SMTP SSL <Tak/Nie>", False).ToUpper = "TAK"
        TextBox_Uzytkownik.Text = Rejestr_Odczytaj("Użytkownik SMTP", False)
        TextBox_Haslo.Text = Rejestr_Odczytaj("Hasło SMTP", False)
    End Sub

    Private Sub Button_Zapisz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Zapisz.Click
        Rejestr_Zapisz("Serwer SMTP", TextBox_Serwer.Text.Trim, False)
        Rejestr_Zapisz("Port SMTP", TextBox_Port.Text.Trim, False)
        Rejestr_Zapisz("SMTP SSL <Tak/Nie>", If(CheckBox_SSL.Checked, "Tak", "Nie"), False)
        Rejestr_Zapisz("Użytkownik SMTP", TextBox_Uzytkownik.Text.Trim, False)
        ' Unlike the other fields, the password is saved untrimmed, so its spaces are kept.
        Rejestr_Zapisz("Hasło SMTP", TextBox_Haslo.Text, False)
        DialogResult = DialogResult.OK
        Close()
    End Sub

End Class
