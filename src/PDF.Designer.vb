<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PDF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PDF))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Document = New System.Windows.Forms.TabControl()
        Me.Polizza = New System.Windows.Forms.TabPage()
        Me.PolizzaPDF = New AxAcroPDFLib.AxAcroPDF()
        Me.CondizioniContrattuali = New System.Windows.Forms.TabPage()
        Me.Documenti = New System.Windows.Forms.TabPage()
        Me.Documenti_Polizza = New System.Windows.Forms.TabControl()
        Me.Identity_Contraente = New System.Windows.Forms.TabPage()
        Me.IdentityPDF = New AxAcroPDFLib.AxAcroPDF()
        Me.Identity_Assicurato = New System.Windows.Forms.TabPage()
        Me.Identity_Beneficiario = New System.Windows.Forms.TabPage()
        Me.Libretto = New System.Windows.Forms.TabPage()
        Me.CDP = New System.Windows.Forms.TabPage()
        Me.Fine_Oggetto_Assicurato = New System.Windows.Forms.TabPage()
        Me.Sinistri = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Numero = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Foto = New System.Windows.Forms.TabPage()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Attestati = New System.Windows.Forms.TabPage()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Disdetta = New System.Windows.Forms.TabPage()
        Me.Dato_nascosto = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Document.SuspendLayout()
        Me.Polizza.SuspendLayout()
        CType(Me.PolizzaPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CondizioniContrattuali.SuspendLayout()
        Me.Documenti.SuspendLayout()
        Me.Documenti_Polizza.SuspendLayout()
        Me.Identity_Contraente.SuspendLayout()
        CType(Me.IdentityPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Identity_Assicurato.SuspendLayout()
        Me.Identity_Beneficiario.SuspendLayout()
        Me.Libretto.SuspendLayout()
        Me.CDP.SuspendLayout()
        Me.Fine_Oggetto_Assicurato.SuspendLayout()
        Me.Sinistri.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Numero.SuspendLayout()
        Me.Foto.SuspendLayout()
        Me.Attestati.SuspendLayout()
        Me.Disdetta.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(295, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Label2"
        '
        'Document
        '
        Me.Document.Controls.Add(Me.Polizza)
        Me.Document.Controls.Add(Me.CondizioniContrattuali)
        Me.Document.Controls.Add(Me.Documenti)
        Me.Document.Controls.Add(Me.Sinistri)
        Me.Document.Controls.Add(Me.Attestati)
        Me.Document.Controls.Add(Me.Disdetta)
        Me.Document.Location = New System.Drawing.Point(12, 53)
        Me.Document.Name = "Document"
        Me.Document.SelectedIndex = 0
        Me.Document.Size = New System.Drawing.Size(623, 626)
        Me.Document.TabIndex = 3
        Me.Document.Tag = ""
        '
        'Polizza
        '
        Me.Polizza.BackColor = System.Drawing.Color.DimGray
        Me.Polizza.Controls.Add(Me.Label16)
        Me.Polizza.Controls.Add(Me.PolizzaPDF)
        Me.Polizza.Location = New System.Drawing.Point(4, 22)
        Me.Polizza.Name = "Polizza"
        Me.Polizza.Padding = New System.Windows.Forms.Padding(3)
        Me.Polizza.Size = New System.Drawing.Size(615, 600)
        Me.Polizza.TabIndex = 0
        Me.Polizza.Text = "Polizza"
        '
        'PolizzaPDF
        '
        Me.PolizzaPDF.Enabled = True
        Me.PolizzaPDF.Location = New System.Drawing.Point(3, 0)
        Me.PolizzaPDF.Name = "PolizzaPDF"
        Me.PolizzaPDF.OcxState = CType(resources.GetObject("PolizzaPDF.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PolizzaPDF.Size = New System.Drawing.Size(609, 597)
        Me.PolizzaPDF.TabIndex = 0
        '
        'CondizioniContrattuali
        '
        Me.CondizioniContrattuali.Controls.Add(Me.Label6)
        Me.CondizioniContrattuali.Location = New System.Drawing.Point(4, 22)
        Me.CondizioniContrattuali.Name = "CondizioniContrattuali"
        Me.CondizioniContrattuali.Size = New System.Drawing.Size(615, 600)
        Me.CondizioniContrattuali.TabIndex = 4
        Me.CondizioniContrattuali.Text = "Condizioni Contrattuali"
        Me.CondizioniContrattuali.UseVisualStyleBackColor = True
        '
        'Documenti
        '
        Me.Documenti.BackColor = System.Drawing.Color.DimGray
        Me.Documenti.Controls.Add(Me.Documenti_Polizza)
        Me.Documenti.Location = New System.Drawing.Point(4, 22)
        Me.Documenti.Name = "Documenti"
        Me.Documenti.Padding = New System.Windows.Forms.Padding(3)
        Me.Documenti.Size = New System.Drawing.Size(615, 600)
        Me.Documenti.TabIndex = 1
        Me.Documenti.Text = "Documenti"
        '
        'Documenti_Polizza
        '
        Me.Documenti_Polizza.Controls.Add(Me.Identity_Contraente)
        Me.Documenti_Polizza.Controls.Add(Me.Identity_Assicurato)
        Me.Documenti_Polizza.Controls.Add(Me.Identity_Beneficiario)
        Me.Documenti_Polizza.Controls.Add(Me.Libretto)
        Me.Documenti_Polizza.Controls.Add(Me.CDP)
        Me.Documenti_Polizza.Controls.Add(Me.Fine_Oggetto_Assicurato)
        Me.Documenti_Polizza.Location = New System.Drawing.Point(6, 6)
        Me.Documenti_Polizza.Name = "Documenti_Polizza"
        Me.Documenti_Polizza.SelectedIndex = 0
        Me.Documenti_Polizza.Size = New System.Drawing.Size(603, 591)
        Me.Documenti_Polizza.TabIndex = 0
        '
        'Identity_Contraente
        '
        Me.Identity_Contraente.Controls.Add(Me.Label17)
        Me.Identity_Contraente.Controls.Add(Me.IdentityPDF)
        Me.Identity_Contraente.Location = New System.Drawing.Point(4, 22)
        Me.Identity_Contraente.Name = "Identity_Contraente"
        Me.Identity_Contraente.Padding = New System.Windows.Forms.Padding(3)
        Me.Identity_Contraente.Size = New System.Drawing.Size(595, 565)
        Me.Identity_Contraente.TabIndex = 0
        Me.Identity_Contraente.Text = "Identità Contraente"
        Me.Identity_Contraente.UseVisualStyleBackColor = True
        '
        'IdentityPDF
        '
        Me.IdentityPDF.Enabled = True
        Me.IdentityPDF.Location = New System.Drawing.Point(0, 0)
        Me.IdentityPDF.Name = "IdentityPDF"
        Me.IdentityPDF.OcxState = CType(resources.GetObject("IdentityPDF.OcxState"), System.Windows.Forms.AxHost.State)
        Me.IdentityPDF.Size = New System.Drawing.Size(595, 565)
        Me.IdentityPDF.TabIndex = 0
        '
        'Identity_Assicurato
        '
        Me.Identity_Assicurato.Controls.Add(Me.Label7)
        Me.Identity_Assicurato.Location = New System.Drawing.Point(4, 22)
        Me.Identity_Assicurato.Name = "Identity_Assicurato"
        Me.Identity_Assicurato.Padding = New System.Windows.Forms.Padding(3)
        Me.Identity_Assicurato.Size = New System.Drawing.Size(595, 565)
        Me.Identity_Assicurato.TabIndex = 1
        Me.Identity_Assicurato.Text = "Identità_Assicurato"
        Me.Identity_Assicurato.UseVisualStyleBackColor = True
        '
        'Identity_Beneficiario
        '
        Me.Identity_Beneficiario.Controls.Add(Me.Label8)
        Me.Identity_Beneficiario.Location = New System.Drawing.Point(4, 22)
        Me.Identity_Beneficiario.Name = "Identity_Beneficiario"
        Me.Identity_Beneficiario.Size = New System.Drawing.Size(595, 565)
        Me.Identity_Beneficiario.TabIndex = 2
        Me.Identity_Beneficiario.Text = "Identità Beneficiario"
        Me.Identity_Beneficiario.UseVisualStyleBackColor = True
        '
        'Libretto
        '
        Me.Libretto.Controls.Add(Me.Label9)
        Me.Libretto.Location = New System.Drawing.Point(4, 22)
        Me.Libretto.Name = "Libretto"
        Me.Libretto.Size = New System.Drawing.Size(595, 565)
        Me.Libretto.TabIndex = 3
        Me.Libretto.Text = "Libretto"
        Me.Libretto.UseVisualStyleBackColor = True
        '
        'CDP
        '
        Me.CDP.Controls.Add(Me.Label10)
        Me.CDP.Location = New System.Drawing.Point(4, 22)
        Me.CDP.Name = "CDP"
        Me.CDP.Size = New System.Drawing.Size(595, 565)
        Me.CDP.TabIndex = 4
        Me.CDP.Text = "Certificato di Proprietà"
        Me.CDP.UseVisualStyleBackColor = True
        '
        'Fine_Oggetto_Assicurato
        '
        Me.Fine_Oggetto_Assicurato.Controls.Add(Me.Label11)
        Me.Fine_Oggetto_Assicurato.Location = New System.Drawing.Point(4, 22)
        Me.Fine_Oggetto_Assicurato.Name = "Fine_Oggetto_Assicurato"
        Me.Fine_Oggetto_Assicurato.Size = New System.Drawing.Size(595, 565)
        Me.Fine_Oggetto_Assicurato.TabIndex = 5
        Me.Fine_Oggetto_Assicurato.Text = "Fine Oggetto Assicurato"
        Me.Fine_Oggetto_Assicurato.UseVisualStyleBackColor = True
        '
        'Sinistri
        '
        Me.Sinistri.BackColor = System.Drawing.Color.DimGray
        Me.Sinistri.Controls.Add(Me.TabControl1)
        Me.Sinistri.Location = New System.Drawing.Point(4, 22)
        Me.Sinistri.Name = "Sinistri"
        Me.Sinistri.Size = New System.Drawing.Size(615, 600)
        Me.Sinistri.TabIndex = 2
        Me.Sinistri.Text = "Sinistri"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Numero)
        Me.TabControl1.Controls.Add(Me.Foto)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(609, 594)
        Me.TabControl1.TabIndex = 0
        '
        'Numero
        '
        Me.Numero.BackColor = System.Drawing.Color.Transparent
        Me.Numero.Controls.Add(Me.Label12)
        Me.Numero.Controls.Add(Me.Label3)
        Me.Numero.Controls.Add(Me.ComboBox1)
        Me.Numero.Location = New System.Drawing.Point(4, 22)
        Me.Numero.Name = "Numero"
        Me.Numero.Padding = New System.Windows.Forms.Padding(3)
        Me.Numero.Size = New System.Drawing.Size(601, 568)
        Me.Numero.TabIndex = 0
        Me.Numero.Text = "Numero Sinistro"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Numero Sinistro:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(97, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Foto
        '
        Me.Foto.BackColor = System.Drawing.Color.Transparent
        Me.Foto.Controls.Add(Me.Label13)
        Me.Foto.Controls.Add(Me.ComboBox2)
        Me.Foto.Controls.Add(Me.Label4)
        Me.Foto.Location = New System.Drawing.Point(4, 22)
        Me.Foto.Name = "Foto"
        Me.Foto.Padding = New System.Windows.Forms.Padding(3)
        Me.Foto.Size = New System.Drawing.Size(601, 568)
        Me.Foto.TabIndex = 1
        Me.Foto.Text = "Foto"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(108, 23)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(138, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Numero Sinistro:"
        '
        'Attestati
        '
        Me.Attestati.BackColor = System.Drawing.Color.Transparent
        Me.Attestati.Controls.Add(Me.Label14)
        Me.Attestati.Controls.Add(Me.ComboBox3)
        Me.Attestati.Controls.Add(Me.Label5)
        Me.Attestati.Location = New System.Drawing.Point(4, 22)
        Me.Attestati.Name = "Attestati"
        Me.Attestati.Size = New System.Drawing.Size(615, 600)
        Me.Attestati.TabIndex = 3
        Me.Attestati.Text = "Attestati"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(64, 24)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(107, 21)
        Me.ComboBox3.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Anno:"
        '
        'Disdetta
        '
        Me.Disdetta.Controls.Add(Me.Label15)
        Me.Disdetta.Location = New System.Drawing.Point(4, 22)
        Me.Disdetta.Name = "Disdetta"
        Me.Disdetta.Size = New System.Drawing.Size(615, 600)
        Me.Disdetta.TabIndex = 5
        Me.Disdetta.Text = "Comunicazione di Disdetta"
        Me.Disdetta.UseVisualStyleBackColor = True
        '
        'Dato_nascosto
        '
        Me.Dato_nascosto.AutoSize = True
        Me.Dato_nascosto.Location = New System.Drawing.Point(357, 7)
        Me.Dato_nascosto.Name = "Dato_nascosto"
        Me.Dato_nascosto.Size = New System.Drawing.Size(74, 13)
        Me.Dato_nascosto.TabIndex = 4
        Me.Dato_nascosto.Text = "dato nascosto"
        Me.Dato_nascosto.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gold
        Me.Label6.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(159, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(256, 33)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Nessun files presente"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Gold
        Me.Label7.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(149, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(256, 33)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Nessun files presente"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Gold
        Me.Label8.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(149, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(256, 33)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Nessun files presente"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Gold
        Me.Label9.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(166, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(256, 33)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Nessun files presente"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Gold
        Me.Label10.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(158, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(256, 33)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Nessun files presente"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Gold
        Me.Label11.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(174, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(256, 33)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Nessun files presente"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Gold
        Me.Label12.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(173, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(256, 33)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Nessun files presente"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Gold
        Me.Label13.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(141, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(256, 33)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Nessun files presente"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Gold
        Me.Label14.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(159, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(256, 33)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Nessun files presente"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Gold
        Me.Label15.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(159, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(256, 33)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Nessun files presente"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Gold
        Me.Label16.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(180, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(256, 33)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Nessun files presente"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Gold
        Me.Label17.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(165, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(256, 33)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Nessun files presente"
        Me.Label17.Visible = False
        '
        'PDF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(641, 686)
        Me.Controls.Add(Me.Dato_nascosto)
        Me.Controls.Add(Me.Document)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PDF"
        Me.ShowInTaskbar = False
        Me.Text = "PDF"
        Me.TopMost = True
        Me.Document.ResumeLayout(False)
        Me.Polizza.ResumeLayout(False)
        Me.Polizza.PerformLayout()
        CType(Me.PolizzaPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CondizioniContrattuali.ResumeLayout(False)
        Me.CondizioniContrattuali.PerformLayout()
        Me.Documenti.ResumeLayout(False)
        Me.Documenti_Polizza.ResumeLayout(False)
        Me.Identity_Contraente.ResumeLayout(False)
        Me.Identity_Contraente.PerformLayout()
        CType(Me.IdentityPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Identity_Assicurato.ResumeLayout(False)
        Me.Identity_Assicurato.PerformLayout()
        Me.Identity_Beneficiario.ResumeLayout(False)
        Me.Identity_Beneficiario.PerformLayout()
        Me.Libretto.ResumeLayout(False)
        Me.Libretto.PerformLayout()
        Me.CDP.ResumeLayout(False)
        Me.CDP.PerformLayout()
        Me.Fine_Oggetto_Assicurato.ResumeLayout(False)
        Me.Fine_Oggetto_Assicurato.PerformLayout()
        Me.Sinistri.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Numero.ResumeLayout(False)
        Me.Numero.PerformLayout()
        Me.Foto.ResumeLayout(False)
        Me.Foto.PerformLayout()
        Me.Attestati.ResumeLayout(False)
        Me.Attestati.PerformLayout()
        Me.Disdetta.ResumeLayout(False)
        Me.Disdetta.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Document As TabControl
    Friend WithEvents Polizza As TabPage
    Friend WithEvents Documenti As TabPage
    Friend WithEvents PolizzaPDF As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents Documenti_Polizza As TabControl
    Friend WithEvents Identity_Contraente As TabPage
    Friend WithEvents Identity_Assicurato As TabPage
    Friend WithEvents Identity_Beneficiario As TabPage
    Friend WithEvents Libretto As TabPage
    Friend WithEvents CDP As TabPage
    Friend WithEvents Fine_Oggetto_Assicurato As TabPage
    Friend WithEvents Sinistri As TabPage
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents Numero As TabPage
    Friend WithEvents Foto As TabPage
    Friend WithEvents Attestati As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CondizioniContrattuali As TabPage
    Friend WithEvents Disdetta As TabPage
    Friend WithEvents Dato_nascosto As Label
    Friend WithEvents IdentityPDF As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
End Class
