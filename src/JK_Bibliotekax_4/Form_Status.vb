''' <summary>The progress window: one line a step, errors in red, successes in green, headings in bold.</summary>
Public Class Form_Status

    Private Sub Button_Zamknij_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Zamknij.Click
        Hide()
    End Sub

    Private Sub Form_Status_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' closing by the user only hides the window, so the program sees Visible = False
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub

    Friend Sub Dodaj_Wiersz(ByVal _Tekst As String, ByVal _Kolor As Color, ByVal _Pogrubiony As Boolean)
        RichTextBox_Opis.SelectionStart = RichTextBox_Opis.TextLength
        RichTextBox_Opis.SelectionColor = _Kolor
        RichTextBox_Opis.SelectionFont = New Font(RichTextBox_Opis.Font, If(_Pogrubiony, FontStyle.Bold, FontStyle.Regular))
        RichTextBox_Opis.AppendText(_Tekst & vbLf)
        RichTextBox_Opis.ScrollToCaret()
    End Sub

End Class
