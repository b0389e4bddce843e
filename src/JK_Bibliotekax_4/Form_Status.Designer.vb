<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Status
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
        Me.RichTextBox_Opis = New System.Windows.Forms.RichTextBox()
        Me.Button_Zamknij = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox_Opis
        '
        Me.RichTextBox_Opis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox_Opis.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox_Opis.Name = "RichTextBox_Opis"
        Me.RichTextBox_Opis.ReadOnly = True
        Me.RichTextBox_Opis.Size = New System.Drawing.Size(560, 300)
        Me.RichTextBox_Opis.TabIndex = 0
        Me.RichTextBox_Opis.Text = ""
        '
        'Button_Zamknij
        '
        Me.Button_Zamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Zamknij.Location = New System.Drawing.Point(482, 322)
        Me.Button_Zamknij.Name = "Button_Zamknij"
        Me.Button_Zamknij.Size = New System.Drawing.Size(90, 27)
        Me.Button_Zamknij.TabIndex = 1
        Me.Button_Zamknij.Text = "Zamknij"
        Me.Button_Zamknij.UseVisualStyleBackColor = True
        '
        'Form_Status
        '
        Me.CancelButton = Me.Button_Zamknij
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.Button_Zamknij)
        Me.Controls.Add(Me.RichTextBox_Opis)
        Me.Name = "Form_Status"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Postęp"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox_Opis As System.Windows.Forms.RichTextBox
    Friend WithEvents Button_Zamknij As System.Windows.Forms.Button
End Class
