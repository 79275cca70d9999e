<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accesso
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Login = New System.Windows.Forms.Label()
        Me.Login_Text = New System.Windows.Forms.TextBox()
        Me.Entra = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Login
        '
        Me.Login.AutoSize = True
        Me.Login.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Login.Location = New System.Drawing.Point(20, 24)
        Me.Login.Name = "Login"
        Me.Login.Text = "Login:"
        '
        'Login_Text
        '
        Me.Login_Text.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Login_Text.Location = New System.Drawing.Point(80, 20)
        Me.Login_Text.Name = "Login_Text"
        Me.Login_Text.Size = New System.Drawing.Size(180, 27)
        Me.Login_Text.TabIndex = 0
        '
        'Entra
        '
        Me.Entra.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Entra.Location = New System.Drawing.Point(160, 60)
        Me.Entra.Name = "Entra"
        Me.Entra.Size = New System.Drawing.Size(100, 30)
        Me.Entra.TabIndex = 1
        Me.Entra.Text = "Entra"
        Me.Entra.UseVisualStyleBackColor = True
        '
        'Accesso
        '
        Me.AcceptButton = Me.Entra
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(284, 106)
        Me.Controls.Add(Me.Entra)
        Me.Controls.Add(Me.Login_Text)
        Me.Controls.Add(Me.Login)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Accesso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accesso - Obvivo (Demo)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Login As System.Windows.Forms.Label
    Friend WithEvents Login_Text As System.Windows.Forms.TextBox
    Friend WithEvents Entra As System.Windows.Forms.Button
End Class
