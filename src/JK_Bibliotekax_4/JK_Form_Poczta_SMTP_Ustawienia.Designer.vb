<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JK_Form_Poczta_SMTP_Ustawienia
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Serwer = New System.Windows.Forms.TextBox()
        Me.TextBox_Port = New System.Windows.Forms.TextBox()
        Me.CheckBox_SSL = New System.Windows.Forms.CheckBox()
        Me.TextBox_Uzytkownik = New System.Windows.Forms.TextBox()
        Me.TextBox_Haslo = New System.Windows.Forms.TextBox()
        Me.Button_Zapisz = New System.Windows.Forms.Button()
        Me.Button_Anuluj = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Serwer SMTP"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Port"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Użytkownik"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Hasło"
        '
        'TextBox_Serwer
        '
        Me.TextBox_Serwer.Location = New System.Drawing.Point(120, 12)
        Me.TextBox_Serwer.Name = "TextBox_Serwer"
        Me.TextBox_Serwer.Size = New System.Drawing.Size(250, 20)
        Me.TextBox_Serwer.TabIndex = 0
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Location = New System.Drawing.Point(120, 42)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Port.TabIndex = 1
        '
        'CheckBox_SSL
        '
        Me.CheckBox_SSL.AutoSize = True
        Me.CheckBox_SSL.Location = New System.Drawing.Point(120, 72)
        Me.CheckBox_SSL.Name = "CheckBox_SSL"
        Me.CheckBox_SSL.TabIndex = 2
        Me.CheckBox_SSL.Text = "SSL"
        '
        'TextBox_Uzytkownik
        '
        Me.TextBox_Uzytkownik.Location = New System.Drawing.Point(120, 102)
        Me.TextBox_Uzytkownik.Name = "TextBox_Uzytkownik"
        Me.TextBox_Uzytkownik.Size = New System.Drawing.Size(250, 20)
        Me.TextBox_Uzytkownik.TabIndex = 3
        '
        'TextBox_Haslo
        '
        Me.TextBox_Haslo.Location = New System.Drawing.Point(120, 132)
        Me.TextBox_Haslo.Name = "TextBox_Haslo"
        Me.TextBox_Haslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Haslo.Size = New System.Drawing.Size(250, 20)
        Me.TextBox_Haslo.TabIndex = 4
        '
        'Button_Zapisz
        '
        Me.Button_Zapisz.Location = New System.Drawing.Point(184, 170)
        Me.Button_Zapisz.Name = "Button_Zapisz"
        Me.Button_Zapisz.Size = New System.Drawing.Size(90, 27)
        Me.Button_Zapisz.TabIndex = 5
        Me.Button_Zapisz.Text = "Zapisz"
        '
        'Button_Anuluj
        '
        Me.Button_Anuluj.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Anuluj.Location = New System.Drawing.Point(280, 170)
        Me.Button_Anuluj.Name = "Button_Anuluj"
        Me.Button_Anuluj.Size = New System.Drawing.Size(90, 27)
        Me.Button_Anuluj.TabIndex = 6
        Me.Button_Anuluj.Text = "Anuluj"
        '
        'JK_Form_Poczta_SMTP_Ustawienia
        '
        Me.AcceptButton = Me.Button_Zapisz
        Me.CancelButton = Me.Button_Anuluj
        Me.ClientSize = New System.Drawing.Size(384, 211)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TextBox_Serwer, Me.TextBox_Port, Me.CheckBox_SSL, Me.TextBox_Uzytkownik, Me.TextBox_Haslo, Me.Button_Zapisz, Me.Button_Anuluj})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "JK_Form_Poczta_SMTP_Ustawienia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ustawienia poczty SMTP"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Serwer As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_SSL As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Uzytkownik As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Haslo As System.Windows.Forms.TextBox
    Friend WithEvents Button_Zapisz As System.Windows.Forms.Button
    Friend WithEvents Button_Anuluj As System.Windows.Forms.Button
End Class
