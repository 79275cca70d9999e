Partial Class Tabulato_Titoli
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tabulato_Titoli))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Riepilogo_Dati = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ScadenzaRata1 = New System.Windows.Forms.DateTimePicker()
        Me.Incassata1 = New System.Windows.Forms.DateTimePicker()
        Me.ScadenzaContrattuale1 = New System.Windows.Forms.DateTimePicker()
        Me.RestituitainAgenzia1 = New System.Windows.Forms.DateTimePicker()
        Me.Stornata1 = New System.Windows.Forms.DateTimePicker()
        Me.Agenzia1 = New System.Windows.Forms.ComboBox()
        Me.Compagnia1 = New System.Windows.Forms.ComboBox()
        Me.Tipo_Titolo1 = New System.Windows.Forms.ComboBox()
        Me.BeneAssicurato1 = New System.Windows.Forms.ComboBox()
        Me.Intermediario1 = New System.Windows.Forms.ComboBox()
        Me.Note1 = New System.Windows.Forms.TextBox()
        Me.Intermediario2 = New System.Windows.Forms.TextBox()
        Me.Intermediario = New System.Windows.Forms.Label()
        Me.Note = New System.Windows.Forms.Label()
        Me.Frazionamento1 = New System.Windows.Forms.ComboBox()
        Me.ScadenzaContrattuale2 = New System.Windows.Forms.TextBox()
        Me.Frazionamento2 = New System.Windows.Forms.TextBox()
        Me.IdBeneAssicurato1 = New System.Windows.Forms.TextBox()
        Me.BeneAssicurato2 = New System.Windows.Forms.TextBox()
        Me.MotivoNonIncassabile2 = New System.Windows.Forms.TextBox()
        Me.MotivoNonIncassabile1 = New System.Windows.Forms.ComboBox()
        Me.ScadenzaContratto2 = New System.Windows.Forms.TextBox()
        Me.MotivoNonIncassabile = New System.Windows.Forms.Label()
        Me.ScadenzaContratto1 = New System.Windows.Forms.ComboBox()
        Me.ScadenzaRata2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RestituitainAgenzia2 = New System.Windows.Forms.TextBox()
        Me.IdBeneAssicurato = New System.Windows.Forms.Label()
        Me.RestituitainAgenzia = New System.Windows.Forms.Label()
        Me.BeneAssicurato = New System.Windows.Forms.Label()
        Me.Stornata2 = New System.Windows.Forms.TextBox()
        Me.ScadenzaContrattuale = New System.Windows.Forms.Label()
        Me.Frazionamento = New System.Windows.Forms.Label()
        Me.Stornata = New System.Windows.Forms.Label()
        Me.ScadenzaContratto = New System.Windows.Forms.Label()
        Me.Incassata2 = New System.Windows.Forms.TextBox()
        Me.Incassata = New System.Windows.Forms.Label()
        Me.ScadenzaRata = New System.Windows.Forms.Label()
        Me.Premio1 = New System.Windows.Forms.TextBox()
        Me.Premio = New System.Windows.Forms.Label()
        Me.Agenzia2 = New System.Windows.Forms.TextBox()
        Me.Agenzia = New System.Windows.Forms.Label()
        Me.Compagnia2 = New System.Windows.Forms.TextBox()
        Me.Compagnia = New System.Windows.Forms.Label()
        Me.Tipo_Titolo2 = New System.Windows.Forms.TextBox()
        Me.Tipo_Titolo = New System.Windows.Forms.Label()
        Me.Numero_Polizza1 = New System.Windows.Forms.TextBox()
        Me.Numero_Polizza = New System.Windows.Forms.Label()
        Me.Contraente1 = New System.Windows.Forms.TextBox()
        Me.Contraente = New System.Windows.Forms.Label()
        Me.Dati_Polizza = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Anagrafica_Cliente = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SalvaModifiche = New System.Windows.Forms.Button()
        Me.Annulla1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncollaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InviaEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InviaSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampaLetteraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiaImpostazioniColonneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiaImpostazioniColoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Provvigioni_Subagenti = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Totale_Netto = New System.Windows.Forms.Label()
        Me.Ritenuta_d_acconto = New System.Windows.Forms.Label()
        Me.Provvigioni_Previste = New System.Windows.Forms.Label()
        Me.Totale_Premio = New System.Windows.Forms.Label()
        Me.NumeroTitoli = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Dal = New System.Windows.Forms.Label()
        Me.Al = New System.Windows.Forms.Label()
        Me.Annulla = New System.Windows.Forms.Button()
        Me.Invia = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SelezionaVoce = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RigaSelezionata = New System.Windows.Forms.RadioButton()
        Me.RigaTutte = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Leggi = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.fineLettura = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Riepilogo_Dati.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Dati_Polizza.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Anagrafica_Cliente.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Location = New System.Drawing.Point(31, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(287, 311)
        Me.Panel1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Riepilogo_Dati)
        Me.TabControl1.Controls.Add(Me.Dati_Polizza)
        Me.TabControl1.Controls.Add(Me.Anagrafica_Cliente)
        Me.TabControl1.Location = New System.Drawing.Point(5, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(277, 305)
        Me.TabControl1.TabIndex = 5
        '
        'Riepilogo_Dati
        '
        Me.Riepilogo_Dati.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Riepilogo_Dati.Controls.Add(Me.Panel3)
        Me.Riepilogo_Dati.Location = New System.Drawing.Point(4, 22)
        Me.Riepilogo_Dati.Name = "Riepilogo_Dati"
        Me.Riepilogo_Dati.Padding = New System.Windows.Forms.Padding(3)
        Me.Riepilogo_Dati.Size = New System.Drawing.Size(269, 279)
        Me.Riepilogo_Dati.TabIndex = 0
        Me.Riepilogo_Dati.Text = "Riepilogo Dati"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.Controls.Add(Me.ScadenzaRata1)
        Me.Panel3.Controls.Add(Me.Incassata1)
        Me.Panel3.Controls.Add(Me.ScadenzaContrattuale1)
        Me.Panel3.Controls.Add(Me.RestituitainAgenzia1)
        Me.Panel3.Controls.Add(Me.Stornata1)
        Me.Panel3.Controls.Add(Me.Agenzia1)
        Me.Panel3.Controls.Add(Me.Compagnia1)
        Me.Panel3.Controls.Add(Me.Tipo_Titolo1)
        Me.Panel3.Controls.Add(Me.BeneAssicurato1)
        Me.Panel3.Controls.Add(Me.Intermediario1)
        Me.Panel3.Controls.Add(Me.Note1)
        Me.Panel3.Controls.Add(Me.Intermediario2)
        Me.Panel3.Controls.Add(Me.Intermediario)
        Me.Panel3.Controls.Add(Me.Note)
        Me.Panel3.Controls.Add(Me.Frazionamento1)
        Me.Panel3.Controls.Add(Me.ScadenzaContrattuale2)
        Me.Panel3.Controls.Add(Me.Frazionamento2)
        Me.Panel3.Controls.Add(Me.IdBeneAssicurato1)
        Me.Panel3.Controls.Add(Me.BeneAssicurato2)
        Me.Panel3.Controls.Add(Me.MotivoNonIncassabile2)
        Me.Panel3.Controls.Add(Me.MotivoNonIncassabile1)
        Me.Panel3.Controls.Add(Me.ScadenzaContratto2)
        Me.Panel3.Controls.Add(Me.MotivoNonIncassabile)
        Me.Panel3.Controls.Add(Me.ScadenzaContratto1)
        Me.Panel3.Controls.Add(Me.ScadenzaRata2)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.RestituitainAgenzia2)
        Me.Panel3.Controls.Add(Me.IdBeneAssicurato)
        Me.Panel3.Controls.Add(Me.RestituitainAgenzia)
        Me.Panel3.Controls.Add(Me.BeneAssicurato)
        Me.Panel3.Controls.Add(Me.Stornata2)
        Me.Panel3.Controls.Add(Me.ScadenzaContrattuale)
        Me.Panel3.Controls.Add(Me.Frazionamento)
        Me.Panel3.Controls.Add(Me.Stornata)
        Me.Panel3.Controls.Add(Me.ScadenzaContratto)
        Me.Panel3.Controls.Add(Me.Incassata2)
        Me.Panel3.Controls.Add(Me.Incassata)
        Me.Panel3.Controls.Add(Me.ScadenzaRata)
        Me.Panel3.Controls.Add(Me.Premio1)
        Me.Panel3.Controls.Add(Me.Premio)
        Me.Panel3.Controls.Add(Me.Agenzia2)
        Me.Panel3.Controls.Add(Me.Agenzia)
        Me.Panel3.Controls.Add(Me.Compagnia2)
        Me.Panel3.Controls.Add(Me.Compagnia)
        Me.Panel3.Controls.Add(Me.Tipo_Titolo2)
        Me.Panel3.Controls.Add(Me.Tipo_Titolo)
        Me.Panel3.Controls.Add(Me.Numero_Polizza1)
        Me.Panel3.Controls.Add(Me.Numero_Polizza)
        Me.Panel3.Controls.Add(Me.Contraente1)
        Me.Panel3.Controls.Add(Me.Contraente)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(263, 273)
        Me.Panel3.TabIndex = 0
        '
        'ScadenzaRata1
        '
        Me.ScadenzaRata1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScadenzaRata1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ScadenzaRata1.Location = New System.Drawing.Point(110, 162)
        Me.ScadenzaRata1.Name = "ScadenzaRata1"
        Me.ScadenzaRata1.Size = New System.Drawing.Size(116, 23)
        Me.ScadenzaRata1.TabIndex = 51
        Me.ScadenzaRata1.TabStop = False
        Me.ScadenzaRata1.Value = New Date(2020, 7, 24, 0, 0, 0, 0)
        Me.ScadenzaRata1.Visible = False
        '
        'Incassata1
        '
        Me.Incassata1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incassata1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Incassata1.Location = New System.Drawing.Point(94, 253)
        Me.Incassata1.Name = "Incassata1"
        Me.Incassata1.Size = New System.Drawing.Size(116, 23)
        Me.Incassata1.TabIndex = 50
        Me.Incassata1.TabStop = False
        Me.Incassata1.Value = New Date(2020, 7, 24, 0, 0, 0, 0)
        Me.Incassata1.Visible = False
        '
        'ScadenzaContrattuale1
        '
        Me.ScadenzaContrattuale1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScadenzaContrattuale1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ScadenzaContrattuale1.Location = New System.Drawing.Point(148, 504)
        Me.ScadenzaContrattuale1.Name = "ScadenzaContrattuale1"
        Me.ScadenzaContrattuale1.Size = New System.Drawing.Size(112, 23)
        Me.ScadenzaContrattuale1.TabIndex = 49
        Me.ScadenzaContrattuale1.TabStop = False
        Me.ScadenzaContrattuale1.Value = New Date(2020, 7, 24, 0, 0, 0, 0)
        Me.ScadenzaContrattuale1.Visible = False
        '
        'RestituitainAgenzia1
        '
        Me.RestituitainAgenzia1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestituitainAgenzia1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RestituitainAgenzia1.Location = New System.Drawing.Point(162, 316)
        Me.RestituitainAgenzia1.Name = "RestituitainAgenzia1"
        Me.RestituitainAgenzia1.Size = New System.Drawing.Size(112, 23)
        Me.RestituitainAgenzia1.TabIndex = 48
        Me.RestituitainAgenzia1.TabStop = False
        Me.RestituitainAgenzia1.Value = New Date(2020, 7, 24, 0, 0, 0, 0)
        Me.RestituitainAgenzia1.Visible = False
        '
        'Stornata1
        '
        Me.Stornata1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stornata1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Stornata1.Location = New System.Drawing.Point(86, 287)
        Me.Stornata1.Name = "Stornata1"
        Me.Stornata1.Size = New System.Drawing.Size(116, 23)
        Me.Stornata1.TabIndex = 30
        Me.Stornata1.TabStop = False
        Me.Stornata1.Value = New Date(2020, 7, 24, 0, 0, 0, 0)
        Me.Stornata1.Visible = False
        '
        'Agenzia1
        '
        Me.Agenzia1.BackColor = System.Drawing.Color.Yellow
        Me.Agenzia1.FormattingEnabled = True
        Me.Agenzia1.Location = New System.Drawing.Point(73, 70)
        Me.Agenzia1.Name = "Agenzia1"
        Me.Agenzia1.Size = New System.Drawing.Size(164, 21)
        Me.Agenzia1.TabIndex = 46
        Me.Agenzia1.TabStop = False
        Me.Agenzia1.Visible = False
        '
        'Compagnia1
        '
        Me.Compagnia1.BackColor = System.Drawing.Color.Yellow
        Me.Compagnia1.FormattingEnabled = True
        Me.Compagnia1.Location = New System.Drawing.Point(91, 39)
        Me.Compagnia1.Name = "Compagnia1"
        Me.Compagnia1.Size = New System.Drawing.Size(146, 21)
        Me.Compagnia1.TabIndex = 45
        Me.Compagnia1.TabStop = False
        Me.Compagnia1.Visible = False
        '
        'Tipo_Titolo1
        '
        Me.Tipo_Titolo1.BackColor = System.Drawing.Color.Yellow
        Me.Tipo_Titolo1.FormattingEnabled = True
        Me.Tipo_Titolo1.Location = New System.Drawing.Point(91, 8)
        Me.Tipo_Titolo1.Name = "Tipo_Titolo1"
        Me.Tipo_Titolo1.Size = New System.Drawing.Size(146, 21)
        Me.Tipo_Titolo1.TabIndex = 44
        Me.Tipo_Titolo1.TabStop = False
        Me.Tipo_Titolo1.Visible = False
        '
        'BeneAssicurato1
        '
        Me.BeneAssicurato1.BackColor = System.Drawing.Color.Yellow
        Me.BeneAssicurato1.FormattingEnabled = True
        Me.BeneAssicurato1.Location = New System.Drawing.Point(117, 411)
        Me.BeneAssicurato1.Name = "BeneAssicurato1"
        Me.BeneAssicurato1.Size = New System.Drawing.Size(120, 21)
        Me.BeneAssicurato1.TabIndex = 43
        Me.BeneAssicurato1.TabStop = False
        Me.BeneAssicurato1.Visible = False
        '
        'Intermediario1
        '
        Me.Intermediario1.BackColor = System.Drawing.Color.Yellow
        Me.Intermediario1.FormattingEnabled = True
        Me.Intermediario1.Location = New System.Drawing.Point(100, 533)
        Me.Intermediario1.Name = "Intermediario1"
        Me.Intermediario1.Size = New System.Drawing.Size(158, 21)
        Me.Intermediario1.TabIndex = 42
        Me.Intermediario1.TabStop = False
        Me.Intermediario1.Visible = False
        '
        'Note1
        '
        Me.Note1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Note1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Note1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Note1.Location = New System.Drawing.Point(49, 566)
        Me.Note1.Multiline = True
        Me.Note1.Name = "Note1"
        Me.Note1.Size = New System.Drawing.Size(194, 59)
        Me.Note1.TabIndex = 41
        Me.Note1.TabStop = False
        '
        'Intermediario2
        '
        Me.Intermediario2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Intermediario2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Intermediario2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Intermediario2.Location = New System.Drawing.Point(104, 535)
        Me.Intermediario2.Name = "Intermediario2"
        Me.Intermediario2.Size = New System.Drawing.Size(139, 20)
        Me.Intermediario2.TabIndex = 40
        Me.Intermediario2.TabStop = False
        '
        'Intermediario
        '
        Me.Intermediario.AutoSize = True
        Me.Intermediario.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Intermediario.Location = New System.Drawing.Point(3, 535)
        Me.Intermediario.Name = "Intermediario"
        Me.Intermediario.Size = New System.Drawing.Size(100, 19)
        Me.Intermediario.TabIndex = 31
        Me.Intermediario.Text = "Intermediario:"
        '
        'Note
        '
        Me.Note.AutoSize = True
        Me.Note.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Note.Location = New System.Drawing.Point(3, 566)
        Me.Note.Name = "Note"
        Me.Note.Size = New System.Drawing.Size(44, 19)
        Me.Note.TabIndex = 30
        Me.Note.Text = "Note:"
        '
        'Frazionamento1
        '
        Me.Frazionamento1.BackColor = System.Drawing.Color.Yellow
        Me.Frazionamento1.FormattingEnabled = True
        Me.Frazionamento1.Location = New System.Drawing.Point(109, 472)
        Me.Frazionamento1.Name = "Frazionamento1"
        Me.Frazionamento1.Size = New System.Drawing.Size(128, 21)
        Me.Frazionamento1.TabIndex = 39
        Me.Frazionamento1.TabStop = False
        Me.Frazionamento1.Visible = False
        '
        'ScadenzaContrattuale2
        '
        Me.ScadenzaContrattuale2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ScadenzaContrattuale2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScadenzaContrattuale2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ScadenzaContrattuale2.Location = New System.Drawing.Point(147, 504)
        Me.ScadenzaContrattuale2.Name = "ScadenzaContrattuale2"
        Me.ScadenzaContrattuale2.Size = New System.Drawing.Size(90, 20)
        Me.ScadenzaContrattuale2.TabIndex = 38
        Me.ScadenzaContrattuale2.TabStop = False
        '
        'Frazionamento2
        '
        Me.Frazionamento2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Frazionamento2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Frazionamento2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Frazionamento2.Location = New System.Drawing.Point(109, 473)
        Me.Frazionamento2.Name = "Frazionamento2"
        Me.Frazionamento2.Size = New System.Drawing.Size(121, 20)
        Me.Frazionamento2.TabIndex = 37
        Me.Frazionamento2.TabStop = False
        '
        'IdBeneAssicurato1
        '
        Me.IdBeneAssicurato1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.IdBeneAssicurato1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IdBeneAssicurato1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.IdBeneAssicurato1.Location = New System.Drawing.Point(139, 442)
        Me.IdBeneAssicurato1.Name = "IdBeneAssicurato1"
        Me.IdBeneAssicurato1.Size = New System.Drawing.Size(104, 20)
        Me.IdBeneAssicurato1.TabIndex = 36
        Me.IdBeneAssicurato1.TabStop = False
        '
        'BeneAssicurato2
        '
        Me.BeneAssicurato2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BeneAssicurato2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BeneAssicurato2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.BeneAssicurato2.Location = New System.Drawing.Point(117, 410)
        Me.BeneAssicurato2.Name = "BeneAssicurato2"
        Me.BeneAssicurato2.Size = New System.Drawing.Size(126, 20)
        Me.BeneAssicurato2.TabIndex = 35
        Me.BeneAssicurato2.TabStop = False
        '
        'MotivoNonIncassabile2
        '
        Me.MotivoNonIncassabile2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MotivoNonIncassabile2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MotivoNonIncassabile2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoNonIncassabile2.Location = New System.Drawing.Point(140, 349)
        Me.MotivoNonIncassabile2.Name = "MotivoNonIncassabile2"
        Me.MotivoNonIncassabile2.Size = New System.Drawing.Size(103, 20)
        Me.MotivoNonIncassabile2.TabIndex = 23
        Me.MotivoNonIncassabile2.TabStop = False
        '
        'MotivoNonIncassabile1
        '
        Me.MotivoNonIncassabile1.BackColor = System.Drawing.Color.Yellow
        Me.MotivoNonIncassabile1.DropDownWidth = 75
        Me.MotivoNonIncassabile1.FormattingEnabled = True
        Me.MotivoNonIncassabile1.Location = New System.Drawing.Point(140, 349)
        Me.MotivoNonIncassabile1.Name = "MotivoNonIncassabile1"
        Me.MotivoNonIncassabile1.Size = New System.Drawing.Size(115, 21)
        Me.MotivoNonIncassabile1.TabIndex = 23
        Me.MotivoNonIncassabile1.TabStop = False
        Me.MotivoNonIncassabile1.Visible = False
        '
        'ScadenzaContratto2
        '
        Me.ScadenzaContratto2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ScadenzaContratto2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScadenzaContratto2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScadenzaContratto2.Location = New System.Drawing.Point(139, 194)
        Me.ScadenzaContratto2.Name = "ScadenzaContratto2"
        Me.ScadenzaContratto2.Size = New System.Drawing.Size(98, 20)
        Me.ScadenzaContratto2.TabIndex = 34
        Me.ScadenzaContratto2.TabStop = False
        '
        'MotivoNonIncassabile
        '
        Me.MotivoNonIncassabile.AutoSize = True
        Me.MotivoNonIncassabile.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.MotivoNonIncassabile.Location = New System.Drawing.Point(3, 349)
        Me.MotivoNonIncassabile.Name = "MotivoNonIncassabile"
        Me.MotivoNonIncassabile.Size = New System.Drawing.Size(140, 17)
        Me.MotivoNonIncassabile.TabIndex = 23
        Me.MotivoNonIncassabile.Text = "Motivo non Incassabile:"
        '
        'ScadenzaContratto1
        '
        Me.ScadenzaContratto1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ScadenzaContratto1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ScadenzaContratto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ScadenzaContratto1.FormattingEnabled = True
        Me.ScadenzaContratto1.Items.AddRange(New Object() {"Si", "No"})
        Me.ScadenzaContratto1.Location = New System.Drawing.Point(139, 191)
        Me.ScadenzaContratto1.Name = "ScadenzaContratto1"
        Me.ScadenzaContratto1.Size = New System.Drawing.Size(80, 21)
        Me.ScadenzaContratto1.TabIndex = 23
        Me.ScadenzaContratto1.TabStop = False
        Me.ScadenzaContratto1.Visible = False
        '
        'ScadenzaRata2
        '
        Me.ScadenzaRata2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ScadenzaRata2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScadenzaRata2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScadenzaRata2.Location = New System.Drawing.Point(112, 163)
        Me.ScadenzaRata2.MaxLength = 10
        Me.ScadenzaRata2.Name = "ScadenzaRata2"
        Me.ScadenzaRata2.Size = New System.Drawing.Size(129, 20)
        Me.ScadenzaRata2.TabIndex = 33
        Me.ScadenzaRata2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(82, 380)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 23)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Altri Dati"
        '
        'RestituitainAgenzia2
        '
        Me.RestituitainAgenzia2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RestituitainAgenzia2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RestituitainAgenzia2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.RestituitainAgenzia2.Location = New System.Drawing.Point(162, 318)
        Me.RestituitainAgenzia2.Name = "RestituitainAgenzia2"
        Me.RestituitainAgenzia2.Size = New System.Drawing.Size(81, 20)
        Me.RestituitainAgenzia2.TabIndex = 32
        Me.RestituitainAgenzia2.TabStop = False
        '
        'IdBeneAssicurato
        '
        Me.IdBeneAssicurato.AutoSize = True
        Me.IdBeneAssicurato.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.IdBeneAssicurato.Location = New System.Drawing.Point(3, 442)
        Me.IdBeneAssicurato.Name = "IdBeneAssicurato"
        Me.IdBeneAssicurato.Size = New System.Drawing.Size(138, 19)
        Me.IdBeneAssicurato.TabIndex = 28
        Me.IdBeneAssicurato.Text = "Id. Bene Assicurato:"
        '
        'RestituitainAgenzia
        '
        Me.RestituitainAgenzia.AutoSize = True
        Me.RestituitainAgenzia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RestituitainAgenzia.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.RestituitainAgenzia.Location = New System.Drawing.Point(3, 318)
        Me.RestituitainAgenzia.Name = "RestituitainAgenzia"
        Me.RestituitainAgenzia.Size = New System.Drawing.Size(159, 19)
        Me.RestituitainAgenzia.TabIndex = 31
        Me.RestituitainAgenzia.Text = "Restituita in Agenzia il:"
        '
        'BeneAssicurato
        '
        Me.BeneAssicurato.AutoSize = True
        Me.BeneAssicurato.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.BeneAssicurato.Location = New System.Drawing.Point(3, 411)
        Me.BeneAssicurato.Name = "BeneAssicurato"
        Me.BeneAssicurato.Size = New System.Drawing.Size(118, 19)
        Me.BeneAssicurato.TabIndex = 27
        Me.BeneAssicurato.Text = "Bene Assicurato:"
        '
        'Stornata2
        '
        Me.Stornata2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Stornata2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Stornata2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stornata2.Location = New System.Drawing.Point(86, 287)
        Me.Stornata2.Name = "Stornata2"
        Me.Stornata2.Size = New System.Drawing.Size(151, 20)
        Me.Stornata2.TabIndex = 30
        Me.Stornata2.TabStop = False
        '
        'ScadenzaContrattuale
        '
        Me.ScadenzaContrattuale.AutoSize = True
        Me.ScadenzaContrattuale.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ScadenzaContrattuale.Location = New System.Drawing.Point(3, 504)
        Me.ScadenzaContrattuale.Name = "ScadenzaContrattuale"
        Me.ScadenzaContrattuale.Size = New System.Drawing.Size(144, 19)
        Me.ScadenzaContrattuale.TabIndex = 24
        Me.ScadenzaContrattuale.Text = "Scad. Prossima Rata:"
        '
        'Frazionamento
        '
        Me.Frazionamento.AutoSize = True
        Me.Frazionamento.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Frazionamento.Location = New System.Drawing.Point(3, 473)
        Me.Frazionamento.Name = "Frazionamento"
        Me.Frazionamento.Size = New System.Drawing.Size(108, 19)
        Me.Frazionamento.TabIndex = 26
        Me.Frazionamento.Text = "Frazionamento:"
        '
        'Stornata
        '
        Me.Stornata.AutoSize = True
        Me.Stornata.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Stornata.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stornata.Location = New System.Drawing.Point(3, 287)
        Me.Stornata.Name = "Stornata"
        Me.Stornata.Size = New System.Drawing.Size(79, 19)
        Me.Stornata.TabIndex = 29
        Me.Stornata.Text = "Stornata il:"
        '
        'ScadenzaContratto
        '
        Me.ScadenzaContratto.AutoSize = True
        Me.ScadenzaContratto.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ScadenzaContratto.Location = New System.Drawing.Point(3, 194)
        Me.ScadenzaContratto.Name = "ScadenzaContratto"
        Me.ScadenzaContratto.Size = New System.Drawing.Size(138, 19)
        Me.ScadenzaContratto.TabIndex = 25
        Me.ScadenzaContratto.Text = "Scadenza Contratto:"
        '
        'Incassata2
        '
        Me.Incassata2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Incassata2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Incassata2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incassata2.Location = New System.Drawing.Point(97, 256)
        Me.Incassata2.Name = "Incassata2"
        Me.Incassata2.Size = New System.Drawing.Size(146, 20)
        Me.Incassata2.TabIndex = 28
        Me.Incassata2.TabStop = False
        '
        'Incassata
        '
        Me.Incassata.AutoSize = True
        Me.Incassata.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Incassata.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incassata.Location = New System.Drawing.Point(3, 256)
        Me.Incassata.Name = "Incassata"
        Me.Incassata.Size = New System.Drawing.Size(87, 19)
        Me.Incassata.TabIndex = 27
        Me.Incassata.Text = "Incassata il:"
        '
        'ScadenzaRata
        '
        Me.ScadenzaRata.AutoSize = True
        Me.ScadenzaRata.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ScadenzaRata.Location = New System.Drawing.Point(3, 163)
        Me.ScadenzaRata.Name = "ScadenzaRata"
        Me.ScadenzaRata.Size = New System.Drawing.Size(107, 19)
        Me.ScadenzaRata.TabIndex = 23
        Me.ScadenzaRata.Text = "Scadenza Rata:"
        '
        'Premio1
        '
        Me.Premio1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Premio1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Premio1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Premio1.Location = New System.Drawing.Point(62, 225)
        Me.Premio1.MaxLength = 22
        Me.Premio1.Name = "Premio1"
        Me.Premio1.Size = New System.Drawing.Size(179, 20)
        Me.Premio1.TabIndex = 26
        Me.Premio1.TabStop = False
        '
        'Premio
        '
        Me.Premio.AutoSize = True
        Me.Premio.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Premio.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Premio.Location = New System.Drawing.Point(3, 225)
        Me.Premio.Name = "Premio"
        Me.Premio.Size = New System.Drawing.Size(58, 19)
        Me.Premio.TabIndex = 25
        Me.Premio.Text = "Premio:"
        '
        'Agenzia2
        '
        Me.Agenzia2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Agenzia2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Agenzia2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Agenzia2.Location = New System.Drawing.Point(64, 70)
        Me.Agenzia2.Name = "Agenzia2"
        Me.Agenzia2.Size = New System.Drawing.Size(179, 20)
        Me.Agenzia2.TabIndex = 24
        Me.Agenzia2.TabStop = False
        '
        'Agenzia
        '
        Me.Agenzia.AutoSize = True
        Me.Agenzia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Agenzia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Agenzia.Location = New System.Drawing.Point(3, 70)
        Me.Agenzia.Name = "Agenzia"
        Me.Agenzia.Size = New System.Drawing.Size(64, 19)
        Me.Agenzia.TabIndex = 23
        Me.Agenzia.Text = "Agenzia:"
        '
        'Compagnia2
        '
        Me.Compagnia2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Compagnia2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Compagnia2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Compagnia2.Location = New System.Drawing.Point(86, 39)
        Me.Compagnia2.Name = "Compagnia2"
        Me.Compagnia2.Size = New System.Drawing.Size(157, 20)
        Me.Compagnia2.TabIndex = 22
        Me.Compagnia2.TabStop = False
        '
        'Compagnia
        '
        Me.Compagnia.AutoSize = True
        Me.Compagnia.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Compagnia.Location = New System.Drawing.Point(3, 39)
        Me.Compagnia.Name = "Compagnia"
        Me.Compagnia.Size = New System.Drawing.Size(86, 19)
        Me.Compagnia.TabIndex = 21
        Me.Compagnia.Text = "Compagnia:"
        '
        'Tipo_Titolo2
        '
        Me.Tipo_Titolo2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Tipo_Titolo2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tipo_Titolo2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Tipo_Titolo2.Location = New System.Drawing.Point(86, 8)
        Me.Tipo_Titolo2.Name = "Tipo_Titolo2"
        Me.Tipo_Titolo2.Size = New System.Drawing.Size(157, 20)
        Me.Tipo_Titolo2.TabIndex = 20
        Me.Tipo_Titolo2.TabStop = False
        '
        'Tipo_Titolo
        '
        Me.Tipo_Titolo.AutoSize = True
        Me.Tipo_Titolo.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Tipo_Titolo.Location = New System.Drawing.Point(3, 8)
        Me.Tipo_Titolo.Name = "Tipo_Titolo"
        Me.Tipo_Titolo.Size = New System.Drawing.Size(82, 19)
        Me.Tipo_Titolo.TabIndex = 19
        Me.Tipo_Titolo.Text = "Tipo Titolo:"
        '
        'Numero_Polizza1
        '
        Me.Numero_Polizza1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Numero_Polizza1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Numero_Polizza1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Numero_Polizza1.Location = New System.Drawing.Point(112, 101)
        Me.Numero_Polizza1.Name = "Numero_Polizza1"
        Me.Numero_Polizza1.Size = New System.Drawing.Size(131, 20)
        Me.Numero_Polizza1.TabIndex = 18
        Me.Numero_Polizza1.TabStop = False
        '
        'Numero_Polizza
        '
        Me.Numero_Polizza.AutoSize = True
        Me.Numero_Polizza.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Numero_Polizza.Location = New System.Drawing.Point(3, 101)
        Me.Numero_Polizza.Name = "Numero_Polizza"
        Me.Numero_Polizza.Size = New System.Drawing.Size(112, 19)
        Me.Numero_Polizza.TabIndex = 2
        Me.Numero_Polizza.Text = "Numero Polizza:"
        '
        'Contraente1
        '
        Me.Contraente1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Contraente1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Contraente1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contraente1.Location = New System.Drawing.Point(86, 132)
        Me.Contraente1.Name = "Contraente1"
        Me.Contraente1.Size = New System.Drawing.Size(157, 20)
        Me.Contraente1.TabIndex = 1
        Me.Contraente1.TabStop = False
        '
        'Contraente
        '
        Me.Contraente.AutoSize = True
        Me.Contraente.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Contraente.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contraente.Location = New System.Drawing.Point(3, 132)
        Me.Contraente.Name = "Contraente"
        Me.Contraente.Size = New System.Drawing.Size(85, 19)
        Me.Contraente.TabIndex = 0
        Me.Contraente.Text = "Contraente:"
        '
        'Dati_Polizza
        '
        Me.Dati_Polizza.Controls.Add(Me.Panel5)
        Me.Dati_Polizza.Location = New System.Drawing.Point(4, 22)
        Me.Dati_Polizza.Name = "Dati_Polizza"
        Me.Dati_Polizza.Padding = New System.Windows.Forms.Padding(3)
        Me.Dati_Polizza.Size = New System.Drawing.Size(269, 279)
        Me.Dati_Polizza.TabIndex = 1
        Me.Dati_Polizza.Text = "Dati Polizza"
        Me.Dati_Polizza.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(263, 273)
        Me.Panel5.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Funzionalità non ancora attiva"
        '
        'Anagrafica_Cliente
        '
        Me.Anagrafica_Cliente.Controls.Add(Me.Panel6)
        Me.Anagrafica_Cliente.Location = New System.Drawing.Point(4, 22)
        Me.Anagrafica_Cliente.Name = "Anagrafica_Cliente"
        Me.Anagrafica_Cliente.Size = New System.Drawing.Size(269, 279)
        Me.Anagrafica_Cliente.TabIndex = 2
        Me.Anagrafica_Cliente.Text = "Anagrafica Cliente"
        Me.Anagrafica_Cliente.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(269, 279)
        Me.Panel6.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Yellow
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(26, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(216, 19)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Funzionalità non ancora attiva"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.SalvaModifiche)
        Me.Panel4.Controls.Add(Me.Annulla1)
        Me.Panel4.Location = New System.Drawing.Point(72, 447)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(186, 30)
        Me.Panel4.TabIndex = 2
        Me.Panel4.Visible = False
        '
        'SalvaModifiche
        '
        Me.SalvaModifiche.Location = New System.Drawing.Point(87, 3)
        Me.SalvaModifiche.Name = "SalvaModifiche"
        Me.SalvaModifiche.Size = New System.Drawing.Size(91, 23)
        Me.SalvaModifiche.TabIndex = 1
        Me.SalvaModifiche.Text = "Salva Modifiche"
        Me.SalvaModifiche.UseVisualStyleBackColor = True
        '
        'Annulla1
        '
        Me.Annulla1.Location = New System.Drawing.Point(10, 3)
        Me.Annulla1.Name = "Annulla1"
        Me.Annulla1.Size = New System.Drawing.Size(70, 23)
        Me.Annulla1.TabIndex = 2
        Me.Annulla1.Text = "Annulla"
        Me.Annulla1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.Location = New System.Drawing.Point(324, 132)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(703, 311)
        Me.DataGridView1.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiaToolStripMenuItem, Me.IncollaToolStripMenuItem, Me.InviaEmailToolStripMenuItem, Me.InviaSMSToolStripMenuItem, Me.StampaLetteraToolStripMenuItem, Me.CambiaImpostazioniColonneToolStripMenuItem, Me.CambiaImpostazioniColoriToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(235, 158)
        '
        'CopiaToolStripMenuItem
        '
        Me.CopiaToolStripMenuItem.Name = "CopiaToolStripMenuItem"
        Me.CopiaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.CopiaToolStripMenuItem.Text = "Copia"
        '
        'IncollaToolStripMenuItem
        '
        Me.IncollaToolStripMenuItem.Name = "IncollaToolStripMenuItem"
        Me.IncollaToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.IncollaToolStripMenuItem.Text = "Incolla"
        '
        'InviaEmailToolStripMenuItem
        '
        Me.InviaEmailToolStripMenuItem.Name = "InviaEmailToolStripMenuItem"
        Me.InviaEmailToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.InviaEmailToolStripMenuItem.Text = "Invia Email"
        '
        'InviaSMSToolStripMenuItem
        '
        Me.InviaSMSToolStripMenuItem.Name = "InviaSMSToolStripMenuItem"
        Me.InviaSMSToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.InviaSMSToolStripMenuItem.Text = "Invia SMS"
        '
        'StampaLetteraToolStripMenuItem
        '
        Me.StampaLetteraToolStripMenuItem.Name = "StampaLetteraToolStripMenuItem"
        Me.StampaLetteraToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.StampaLetteraToolStripMenuItem.Text = "Stampa Lettera"
        '
        'CambiaImpostazioniColonneToolStripMenuItem
        '
        Me.CambiaImpostazioniColonneToolStripMenuItem.Name = "CambiaImpostazioniColonneToolStripMenuItem"
        Me.CambiaImpostazioniColonneToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.CambiaImpostazioniColonneToolStripMenuItem.Text = "Cambia Impostazioni Colonne"
        '
        'CambiaImpostazioniColoriToolStripMenuItem
        '
        Me.CambiaImpostazioniColoriToolStripMenuItem.Name = "CambiaImpostazioniColoriToolStripMenuItem"
        Me.CambiaImpostazioniColoriToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.CambiaImpostazioniColoriToolStripMenuItem.Text = "Cambia Impostazioni Colori"
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Provvigioni_Subagenti)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Totale_Netto)
        Me.Panel2.Controls.Add(Me.Ritenuta_d_acconto)
        Me.Panel2.Controls.Add(Me.Provvigioni_Previste)
        Me.Panel2.Controls.Add(Me.Totale_Premio)
        Me.Panel2.Location = New System.Drawing.Point(465, 480)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(367, 164)
        Me.Panel2.TabIndex = 2
        '
        'Provvigioni_Subagenti
        '
        Me.Provvigioni_Subagenti.AutoSize = True
        Me.Provvigioni_Subagenti.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Provvigioni_Subagenti.Location = New System.Drawing.Point(16, 90)
        Me.Provvigioni_Subagenti.Name = "Provvigioni_Subagenti"
        Me.Provvigioni_Subagenti.Size = New System.Drawing.Size(232, 15)
        Me.Provvigioni_Subagenti.TabIndex = 7
        Me.Provvigioni_Subagenti.Text = "Provvigioni da Elargire agli Intermediari:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(122, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Guadagno Agenzia"
        '
        'Totale_Netto
        '
        Me.Totale_Netto.AutoSize = True
        Me.Totale_Netto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Totale_Netto.Location = New System.Drawing.Point(15, 135)
        Me.Totale_Netto.Name = "Totale_Netto"
        Me.Totale_Netto.Size = New System.Drawing.Size(179, 19)
        Me.Totale_Netto.TabIndex = 5
        Me.Totale_Netto.Text = "Totale Provvigioni Nette:"
        '
        'Ritenuta_d_acconto
        '
        Me.Ritenuta_d_acconto.AutoSize = True
        Me.Ritenuta_d_acconto.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ritenuta_d_acconto.Location = New System.Drawing.Point(15, 113)
        Me.Ritenuta_d_acconto.Name = "Ritenuta_d_acconto"
        Me.Ritenuta_d_acconto.Size = New System.Drawing.Size(196, 15)
        Me.Ritenuta_d_acconto.TabIndex = 3
        Me.Ritenuta_d_acconto.Text = "Totale Ritenute D'acconto Previste:"
        '
        'Provvigioni_Previste
        '
        Me.Provvigioni_Previste.AutoSize = True
        Me.Provvigioni_Previste.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Provvigioni_Previste.Location = New System.Drawing.Point(15, 68)
        Me.Provvigioni_Previste.Name = "Provvigioni_Previste"
        Me.Provvigioni_Previste.Size = New System.Drawing.Size(189, 15)
        Me.Provvigioni_Previste.TabIndex = 2
        Me.Provvigioni_Previste.Text = "Totale Provvigioni Lorde Previste:"
        '
        'Totale_Premio
        '
        Me.Totale_Premio.AutoSize = True
        Me.Totale_Premio.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Totale_Premio.Location = New System.Drawing.Point(14, 11)
        Me.Totale_Premio.Name = "Totale_Premio"
        Me.Totale_Premio.Size = New System.Drawing.Size(99, 19)
        Me.Totale_Premio.TabIndex = 1
        Me.Totale_Premio.Text = "Totale Premi:"
        '
        'NumeroTitoli
        '
        Me.NumeroTitoli.AutoSize = True
        Me.NumeroTitoli.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroTitoli.Location = New System.Drawing.Point(324, 446)
        Me.NumeroTitoli.Name = "NumeroTitoli"
        Me.NumeroTitoli.Size = New System.Drawing.Size(154, 19)
        Me.NumeroTitoli.TabIndex = 0
        Me.NumeroTitoli.Text = "Totale Numero Titoli:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Info
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(11, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 311)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "<"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(7, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Compagnia:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Tutte", "RDI", "ARIX", "Nuova"})
        Me.ComboBox1.Location = New System.Drawing.Point(92, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(209, 27)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.Text = "Tutte"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(307, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 19)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Agenzia:"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(373, 18)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(228, 27)
        Me.ComboBox2.TabIndex = 7
        Me.ComboBox2.Text = "Tutte"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(607, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 19)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Anno:"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"2020", "2019", "2018"})
        Me.ComboBox3.Location = New System.Drawing.Point(659, 18)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(71, 27)
        Me.ComboBox3.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(874, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 19)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Mese:"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Tutti", "Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"})
        Me.ComboBox4.Location = New System.Drawing.Point(929, 20)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(98, 27)
        Me.ComboBox4.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(736, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(137, 48)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ricerca Per"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(75, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(58, 23)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Data"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(63, 23)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Mese"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(19, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Intermediario di Riferimento:"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Tutti", "Agenzia", "Giuseppe Group S.R.L.", "Giuseppe Social Obvivo"})
        Me.ComboBox5.Location = New System.Drawing.Point(221, 51)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(316, 27)
        Me.ComboBox5.TabIndex = 14
        Me.ComboBox5.Text = "Tutti"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(782, 56)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(108, 20)
        Me.DateTimePicker1.TabIndex = 15
        Me.DateTimePicker1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Location = New System.Drawing.Point(601, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(426, 46)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Esito Titoli"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Enabled = False
        Me.RadioButton7.Location = New System.Drawing.Point(340, 17)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton7.TabIndex = 4
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = " Senza Esito"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Enabled = False
        Me.RadioButton6.Location = New System.Drawing.Point(269, 17)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.Text = "Stornate"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.Location = New System.Drawing.Point(139, 17)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(124, 17)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.Text = "Restituite in Agenzia "
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(62, 17)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "Incassate"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 17)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Tutte"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(920, 56)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(106, 20)
        Me.DateTimePicker2.TabIndex = 17
        Me.DateTimePicker2.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel1.Location = New System.Drawing.Point(10, 97)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(361, 19)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Attenzione: Sospensioni in scadenza in questo mese"
        Me.LinkLabel1.Visible = False
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.DarkGreen
        '
        'Dal
        '
        Me.Dal.AutoSize = True
        Me.Dal.Enabled = False
        Me.Dal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dal.Location = New System.Drawing.Point(743, 56)
        Me.Dal.Name = "Dal"
        Me.Dal.Size = New System.Drawing.Size(39, 19)
        Me.Dal.TabIndex = 19
        Me.Dal.Text = "DAL:"
        Me.Dal.Visible = False
        '
        'Al
        '
        Me.Al.AutoSize = True
        Me.Al.Enabled = False
        Me.Al.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Al.Location = New System.Drawing.Point(892, 55)
        Me.Al.Name = "Al"
        Me.Al.Size = New System.Drawing.Size(29, 19)
        Me.Al.TabIndex = 20
        Me.Al.Text = "AL:"
        Me.Al.Visible = False
        '
        'Annulla
        '
        Me.Annulla.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annulla.Location = New System.Drawing.Point(867, 447)
        Me.Annulla.Name = "Annulla"
        Me.Annulla.Size = New System.Drawing.Size(83, 24)
        Me.Annulla.TabIndex = 21
        Me.Annulla.Text = "Annulla"
        Me.Annulla.UseVisualStyleBackColor = True
        Me.Annulla.Visible = False
        '
        'Invia
        '
        Me.Invia.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Invia.Location = New System.Drawing.Point(956, 447)
        Me.Invia.Name = "Invia"
        Me.Invia.Size = New System.Drawing.Size(69, 24)
        Me.Invia.TabIndex = 22
        Me.Invia.Text = "Invia"
        Me.Invia.UseVisualStyleBackColor = True
        Me.Invia.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SelezionaVoce)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 491)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(163, 80)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Seleziona Voce"
        '
        'SelezionaVoce
        '
        Me.SelezionaVoce.FormattingEnabled = True
        Me.SelezionaVoce.Location = New System.Drawing.Point(6, 17)
        Me.SelezionaVoce.Name = "SelezionaVoce"
        Me.SelezionaVoce.Size = New System.Drawing.Size(151, 56)
        Me.SelezionaVoce.TabIndex = 30
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RigaSelezionata)
        Me.GroupBox4.Controls.Add(Me.RigaTutte)
        Me.GroupBox4.Location = New System.Drawing.Point(22, 572)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(143, 48)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Righe da Leggere"
        '
        'RigaSelezionata
        '
        Me.RigaSelezionata.AutoSize = True
        Me.RigaSelezionata.Checked = True
        Me.RigaSelezionata.Location = New System.Drawing.Point(62, 19)
        Me.RigaSelezionata.Name = "RigaSelezionata"
        Me.RigaSelezionata.Size = New System.Drawing.Size(80, 17)
        Me.RigaSelezionata.TabIndex = 26
        Me.RigaSelezionata.TabStop = True
        Me.RigaSelezionata.Text = "Selezionata"
        Me.RigaSelezionata.UseVisualStyleBackColor = True
        '
        'RigaTutte
        '
        Me.RigaTutte.AutoSize = True
        Me.RigaTutte.Location = New System.Drawing.Point(12, 19)
        Me.RigaTutte.Name = "RigaTutte"
        Me.RigaTutte.Size = New System.Drawing.Size(50, 17)
        Me.RigaTutte.TabIndex = 26
        Me.RigaTutte.Text = "Tutte"
        Me.RigaTutte.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(177, 491)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(164, 136)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dati da Leggere"
        '
        'ListBox1
        '
        Me.ListBox1.Enabled = False
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Tutti", "Compagnia", "Agenzia", "Intermediario di Riferimento", "Tipo Titolo", "Contraente", "Numero Polizza", "Bene Assicurato", "Identificativo Oggetto Assicurato", "Scadenza Contrattuale(Si/No)", "Scadenza Rata", "Frazionamento", "Scadenza Prossima Rata", "Premio", "Note", "Esito Titolo"})
        Me.ListBox1.Location = New System.Drawing.Point(6, 21)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(152, 108)
        Me.ListBox1.TabIndex = 0
        '
        'Leggi
        '
        Me.Leggi.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Leggi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Leggi.Location = New System.Drawing.Point(10, 624)
        Me.Leggi.Name = "Leggi"
        Me.Leggi.Size = New System.Drawing.Size(83, 28)
        Me.Leggi.TabIndex = 27
        Me.Leggi.Text = "Leggi"
        Me.Leggi.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 100000
        '
        'fineLettura
        '
        Me.fineLettura.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold)
        Me.fineLettura.Location = New System.Drawing.Point(100, 626)
        Me.fineLettura.Name = "fineLettura"
        Me.fineLettura.Size = New System.Drawing.Size(53, 26)
        Me.fineLettura.TabIndex = 29
        Me.fineLettura.Text = "Stop"
        Me.fineLettura.UseVisualStyleBackColor = True
        Me.fineLettura.Visible = False
        '
        'Tabulato_Titoli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1039, 662)
        Me.Controls.Add(Me.fineLettura)
        Me.Controls.Add(Me.Leggi)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Invia)
        Me.Controls.Add(Me.Annulla)
        Me.Controls.Add(Me.Al)
        Me.Controls.Add(Me.Dal)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.NumeroTitoli)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Tabulato_Titoli"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tabulato dei Titoli"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Riepilogo_Dati.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Dati_Polizza.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Anagrafica_Cliente.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
