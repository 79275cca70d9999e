<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu1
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TitoliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabulatoDeiTitoliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeseDaCaricareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuietanzeDaRestituireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnagraficaClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessaggiAutomatizzatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalePortafoglioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingoloClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientiDirettiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientiDegliIntermediariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsulenzaAutomatizzataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Produzione1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampatiSenzaEsitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RicercaStampatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaricamentoStampatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Agenzia1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CorrispondenzaConDGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalisiToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncassiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinistriToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntermediariToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DipendentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObiettiviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaricamentoObiettiviEPremiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RiepilogoEAnalisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CassaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiariCassaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrattiContoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitorAziendaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrimaNotaCassaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContiCorrentiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntermediariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltreOperazioniGiornaliereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Intermediari1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichiestaOperazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrattiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProduzioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinistriToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValutazioneComplessivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CircolariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RicercaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnagraficaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InserimentoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RicercaEStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FatturazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerazioneFattureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpostazioniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinistriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RicercaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InserimentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalisiToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalePortafoglioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientiDirettiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientiIntermediariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerritorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaqToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FAQProdottiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FAQLegaliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FAQClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemorandumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpostazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Titoli2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProdottoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GaranzieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotivoNonIncassabileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgenziaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DenominazioneUfficiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DipendentiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgenzieDiRiferimentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompagnieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Gestione = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.AutoPresentazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TitoliToolStripMenuItem, Me.ClientiToolStripMenuItem, Me.Produzione1ToolStripMenuItem, Me.Agenzia1ToolStripMenuItem, Me.CassaToolStripMenuItem, Me.Intermediari1ToolStripMenuItem, Me.SinistriToolStripMenuItem, Me.FaqToolStripMenuItem, Me.AltroToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(154, 7)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(773, 29)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TitoliToolStripMenuItem
        '
        Me.TitoliToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabulatoDeiTitoliToolStripMenuItem, Me.MeseDaCaricareToolStripMenuItem, Me.QuietanzeDaRestituireToolStripMenuItem})
        Me.TitoliToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitoliToolStripMenuItem.Name = "TitoliToolStripMenuItem"
        Me.TitoliToolStripMenuItem.Size = New System.Drawing.Size(57, 25)
        Me.TitoliToolStripMenuItem.Text = "Titoli"
        '
        'TabulatoDeiTitoliToolStripMenuItem
        '
        Me.TabulatoDeiTitoliToolStripMenuItem.Name = "TabulatoDeiTitoliToolStripMenuItem"
        Me.TabulatoDeiTitoliToolStripMenuItem.Size = New System.Drawing.Size(206, 26)
        Me.TabulatoDeiTitoliToolStripMenuItem.Text = "Tabulato dei Titoli"
        '
        'MeseDaCaricareToolStripMenuItem
        '
        Me.MeseDaCaricareToolStripMenuItem.Name = "MeseDaCaricareToolStripMenuItem"
        Me.MeseDaCaricareToolStripMenuItem.Size = New System.Drawing.Size(206, 26)
        Me.MeseDaCaricareToolStripMenuItem.Text = "Mese da Caricare"
        '
        'QuietanzeDaRestituireToolStripMenuItem
        '
        Me.QuietanzeDaRestituireToolStripMenuItem.Name = "QuietanzeDaRestituireToolStripMenuItem"
        Me.QuietanzeDaRestituireToolStripMenuItem.Size = New System.Drawing.Size(206, 26)
        Me.QuietanzeDaRestituireToolStripMenuItem.Text = "Titoli da Restituire"
        '
        'ClientiToolStripMenuItem
        '
        Me.ClientiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnagraficaClientiToolStripMenuItem, Me.MessaggiAutomatizzatiToolStripMenuItem, Me.AnalisiToolStripMenuItem, Me.ConsulenzaAutomatizzataToolStripMenuItem})
        Me.ClientiToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.ClientiToolStripMenuItem.Name = "ClientiToolStripMenuItem"
        Me.ClientiToolStripMenuItem.Size = New System.Drawing.Size(65, 25)
        Me.ClientiToolStripMenuItem.Text = "Clienti"
        '
        'AnagraficaClientiToolStripMenuItem
        '
        Me.AnagraficaClientiToolStripMenuItem.Name = "AnagraficaClientiToolStripMenuItem"
        Me.AnagraficaClientiToolStripMenuItem.Size = New System.Drawing.Size(262, 26)
        Me.AnagraficaClientiToolStripMenuItem.Text = "Anagrafica Clienti"
        '
        'MessaggiAutomatizzatiToolStripMenuItem
        '
        Me.MessaggiAutomatizzatiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StampeToolStripMenuItem1, Me.EmailToolStripMenuItem, Me.SMSToolStripMenuItem})
        Me.MessaggiAutomatizzatiToolStripMenuItem.Name = "MessaggiAutomatizzatiToolStripMenuItem"
        Me.MessaggiAutomatizzatiToolStripMenuItem.Size = New System.Drawing.Size(262, 26)
        Me.MessaggiAutomatizzatiToolStripMenuItem.Text = "Messaggi Automatizzati"
        '
        'StampeToolStripMenuItem1
        '
        Me.StampeToolStripMenuItem1.Name = "StampeToolStripMenuItem1"
        Me.StampeToolStripMenuItem1.Size = New System.Drawing.Size(133, 26)
        Me.StampeToolStripMenuItem1.Text = "Stampe"
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Size = New System.Drawing.Size(133, 26)
        Me.EmailToolStripMenuItem.Text = "Email"
        '
        'SMSToolStripMenuItem
        '
        Me.SMSToolStripMenuItem.Name = "SMSToolStripMenuItem"
        Me.SMSToolStripMenuItem.Size = New System.Drawing.Size(133, 26)
        Me.SMSToolStripMenuItem.Text = "SMS"
        '
        'AnalisiToolStripMenuItem
        '
        Me.AnalisiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalePortafoglioToolStripMenuItem, Me.SingoloClienteToolStripMenuItem, Me.ClientiDirettiToolStripMenuItem, Me.ClientiDegliIntermediariToolStripMenuItem})
        Me.AnalisiToolStripMenuItem.Name = "AnalisiToolStripMenuItem"
        Me.AnalisiToolStripMenuItem.Size = New System.Drawing.Size(262, 26)
        Me.AnalisiToolStripMenuItem.Text = "Analisi"
        '
        'TotalePortafoglioToolStripMenuItem
        '
        Me.TotalePortafoglioToolStripMenuItem.Name = "TotalePortafoglioToolStripMenuItem"
        Me.TotalePortafoglioToolStripMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.TotalePortafoglioToolStripMenuItem.Text = "Totale Portafoglio"
        '
        'SingoloClienteToolStripMenuItem
        '
        Me.SingoloClienteToolStripMenuItem.Name = "SingoloClienteToolStripMenuItem"
        Me.SingoloClienteToolStripMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.SingoloClienteToolStripMenuItem.Text = "Singolo Cliente"
        '
        'ClientiDirettiToolStripMenuItem
        '
        Me.ClientiDirettiToolStripMenuItem.Name = "ClientiDirettiToolStripMenuItem"
        Me.ClientiDirettiToolStripMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.ClientiDirettiToolStripMenuItem.Text = "Clienti Diretti"
        '
        'ClientiDegliIntermediariToolStripMenuItem
        '
        Me.ClientiDegliIntermediariToolStripMenuItem.Name = "ClientiDegliIntermediariToolStripMenuItem"
        Me.ClientiDegliIntermediariToolStripMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.ClientiDegliIntermediariToolStripMenuItem.Text = "Clienti degli Intermediari"
        '
        'ConsulenzaAutomatizzataToolStripMenuItem
        '
        Me.ConsulenzaAutomatizzataToolStripMenuItem.Name = "ConsulenzaAutomatizzataToolStripMenuItem"
        Me.ConsulenzaAutomatizzataToolStripMenuItem.Size = New System.Drawing.Size(262, 26)
        Me.ConsulenzaAutomatizzataToolStripMenuItem.Text = "Consulenza automatizzata"
        '
        'Produzione1ToolStripMenuItem
        '
        Me.Produzione1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StampatiSenzaEsitoToolStripMenuItem, Me.RicercaStampatoToolStripMenuItem, Me.StampeToolStripMenuItem, Me.CaricamentoStampatiToolStripMenuItem})
        Me.Produzione1ToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.Produzione1ToolStripMenuItem.Name = "Produzione1ToolStripMenuItem"
        Me.Produzione1ToolStripMenuItem.Size = New System.Drawing.Size(101, 25)
        Me.Produzione1ToolStripMenuItem.Text = "Produzione"
        '
        'StampatiSenzaEsitoToolStripMenuItem
        '
        Me.StampatiSenzaEsitoToolStripMenuItem.Name = "StampatiSenzaEsitoToolStripMenuItem"
        Me.StampatiSenzaEsitoToolStripMenuItem.Size = New System.Drawing.Size(234, 26)
        Me.StampatiSenzaEsitoToolStripMenuItem.Text = "Stampati senza Esito"
        '
        'RicercaStampatoToolStripMenuItem
        '
        Me.RicercaStampatoToolStripMenuItem.Name = "RicercaStampatoToolStripMenuItem"
        Me.RicercaStampatoToolStripMenuItem.Size = New System.Drawing.Size(234, 26)
        Me.RicercaStampatoToolStripMenuItem.Text = "Ricerca Stampato"
        '
        'StampeToolStripMenuItem
        '
        Me.StampeToolStripMenuItem.Name = "StampeToolStripMenuItem"
        Me.StampeToolStripMenuItem.Size = New System.Drawing.Size(234, 26)
        Me.StampeToolStripMenuItem.Text = "Stampe"
        '
        'CaricamentoStampatiToolStripMenuItem
        '
        Me.CaricamentoStampatiToolStripMenuItem.Name = "CaricamentoStampatiToolStripMenuItem"
        Me.CaricamentoStampatiToolStripMenuItem.Size = New System.Drawing.Size(234, 26)
        Me.CaricamentoStampatiToolStripMenuItem.Text = "Caricamento Stampati"
        '
        'Agenzia1ToolStripMenuItem
        '
        Me.Agenzia1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CorrispondenzaConDGToolStripMenuItem, Me.AnalisiToolStripMenuItem2, Me.ObiettiviToolStripMenuItem})
        Me.Agenzia1ToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.Agenzia1ToolStripMenuItem.Name = "Agenzia1ToolStripMenuItem"
        Me.Agenzia1ToolStripMenuItem.Size = New System.Drawing.Size(76, 25)
        Me.Agenzia1ToolStripMenuItem.Text = "Agenzia"
        '
        'CorrispondenzaConDGToolStripMenuItem
        '
        Me.CorrispondenzaConDGToolStripMenuItem.Name = "CorrispondenzaConDGToolStripMenuItem"
        Me.CorrispondenzaConDGToolStripMenuItem.Size = New System.Drawing.Size(251, 26)
        Me.CorrispondenzaConDGToolStripMenuItem.Text = "Corrispondenza con D.G."
        '
        'AnalisiToolStripMenuItem2
        '
        Me.AnalisiToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncassiToolStripMenuItem, Me.SinistriToolStripMenuItem2, Me.IntermediariToolStripMenuItem1, Me.DipendentiToolStripMenuItem})
        Me.AnalisiToolStripMenuItem2.Name = "AnalisiToolStripMenuItem2"
        Me.AnalisiToolStripMenuItem2.Size = New System.Drawing.Size(251, 26)
        Me.AnalisiToolStripMenuItem2.Text = "Analisi"
        '
        'IncassiToolStripMenuItem
        '
        Me.IncassiToolStripMenuItem.Name = "IncassiToolStripMenuItem"
        Me.IncassiToolStripMenuItem.Size = New System.Drawing.Size(166, 26)
        Me.IncassiToolStripMenuItem.Text = "Incassi"
        '
        'SinistriToolStripMenuItem2
        '
        Me.SinistriToolStripMenuItem2.Name = "SinistriToolStripMenuItem2"
        Me.SinistriToolStripMenuItem2.Size = New System.Drawing.Size(166, 26)
        Me.SinistriToolStripMenuItem2.Text = "Sinistri"
        '
        'IntermediariToolStripMenuItem1
        '
        Me.IntermediariToolStripMenuItem1.Name = "IntermediariToolStripMenuItem1"
        Me.IntermediariToolStripMenuItem1.Size = New System.Drawing.Size(166, 26)
        Me.IntermediariToolStripMenuItem1.Text = "Intermediari"
        '
        'DipendentiToolStripMenuItem
        '
        Me.DipendentiToolStripMenuItem.Name = "DipendentiToolStripMenuItem"
        Me.DipendentiToolStripMenuItem.Size = New System.Drawing.Size(166, 26)
        Me.DipendentiToolStripMenuItem.Text = "Dipendenti"
        '
        'ObiettiviToolStripMenuItem
        '
        Me.ObiettiviToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaricamentoObiettiviEPremiToolStripMenuItem, Me.RiepilogoEAnalisiToolStripMenuItem})
        Me.ObiettiviToolStripMenuItem.Name = "ObiettiviToolStripMenuItem"
        Me.ObiettiviToolStripMenuItem.Size = New System.Drawing.Size(251, 26)
        Me.ObiettiviToolStripMenuItem.Text = "Obiettivi"
        '
        'CaricamentoObiettiviEPremiToolStripMenuItem
        '
        Me.CaricamentoObiettiviEPremiToolStripMenuItem.Name = "CaricamentoObiettiviEPremiToolStripMenuItem"
        Me.CaricamentoObiettiviEPremiToolStripMenuItem.Size = New System.Drawing.Size(288, 26)
        Me.CaricamentoObiettiviEPremiToolStripMenuItem.Text = "Caricamento Obiettivi e Premi"
        '
        'RiepilogoEAnalisiToolStripMenuItem
        '
        Me.RiepilogoEAnalisiToolStripMenuItem.Name = "RiepilogoEAnalisiToolStripMenuItem"
        Me.RiepilogoEAnalisiToolStripMenuItem.Size = New System.Drawing.Size(288, 26)
        Me.RiepilogoEAnalisiToolStripMenuItem.Text = "Riepilogo e Analisi"
        '
        'CassaToolStripMenuItem
        '
        Me.CassaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiariCassaToolStripMenuItem, Me.EstrattiContoToolStripMenuItem, Me.AltreOperazioniGiornaliereToolStripMenuItem})
        Me.CassaToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.CassaToolStripMenuItem.Name = "CassaToolStripMenuItem"
        Me.CassaToolStripMenuItem.Size = New System.Drawing.Size(61, 25)
        Me.CassaToolStripMenuItem.Text = "Cassa"
        '
        'DiariCassaToolStripMenuItem
        '
        Me.DiariCassaToolStripMenuItem.Name = "DiariCassaToolStripMenuItem"
        Me.DiariCassaToolStripMenuItem.Size = New System.Drawing.Size(274, 26)
        Me.DiariCassaToolStripMenuItem.Text = "Diari Cassa"
        '
        'EstrattiContoToolStripMenuItem
        '
        Me.EstrattiContoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MonitorAziendaleToolStripMenuItem, Me.PrimaNotaCassaToolStripMenuItem1, Me.ContiCorrentiToolStripMenuItem1, Me.IntermediariToolStripMenuItem})
        Me.EstrattiContoToolStripMenuItem.Name = "EstrattiContoToolStripMenuItem"
        Me.EstrattiContoToolStripMenuItem.Size = New System.Drawing.Size(274, 26)
        Me.EstrattiContoToolStripMenuItem.Text = "Estratti Conto"
        '
        'MonitorAziendaleToolStripMenuItem
        '
        Me.MonitorAziendaleToolStripMenuItem.Name = "MonitorAziendaleToolStripMenuItem"
        Me.MonitorAziendaleToolStripMenuItem.Size = New System.Drawing.Size(209, 26)
        Me.MonitorAziendaleToolStripMenuItem.Text = "Monitor Aziendale"
        '
        'PrimaNotaCassaToolStripMenuItem1
        '
        Me.PrimaNotaCassaToolStripMenuItem1.Name = "PrimaNotaCassaToolStripMenuItem1"
        Me.PrimaNotaCassaToolStripMenuItem1.Size = New System.Drawing.Size(209, 26)
        Me.PrimaNotaCassaToolStripMenuItem1.Text = "Prima Nota Cassa"
        '
        'ContiCorrentiToolStripMenuItem1
        '
        Me.ContiCorrentiToolStripMenuItem1.Name = "ContiCorrentiToolStripMenuItem1"
        Me.ContiCorrentiToolStripMenuItem1.Size = New System.Drawing.Size(209, 26)
        Me.ContiCorrentiToolStripMenuItem1.Text = "Conti Correnti"
        '
        'IntermediariToolStripMenuItem
        '
        Me.IntermediariToolStripMenuItem.Name = "IntermediariToolStripMenuItem"
        Me.IntermediariToolStripMenuItem.Size = New System.Drawing.Size(209, 26)
        Me.IntermediariToolStripMenuItem.Text = "Intermediari"
        '
        'AltreOperazioniGiornaliereToolStripMenuItem
        '
        Me.AltreOperazioniGiornaliereToolStripMenuItem.Name = "AltreOperazioniGiornaliereToolStripMenuItem"
        Me.AltreOperazioniGiornaliereToolStripMenuItem.Size = New System.Drawing.Size(274, 26)
        Me.AltreOperazioniGiornaliereToolStripMenuItem.Text = "Altre Operazioni Giornaliere"
        '
        'Intermediari1ToolStripMenuItem
        '
        Me.Intermediari1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RichiestaOperazioneToolStripMenuItem, Me.EstrattiToolStripMenuItem, Me.CircolariToolStripMenuItem, Me.AnagraficaToolStripMenuItem, Me.FatturazioneToolStripMenuItem})
        Me.Intermediari1ToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.Intermediari1ToolStripMenuItem.Name = "Intermediari1ToolStripMenuItem"
        Me.Intermediari1ToolStripMenuItem.Size = New System.Drawing.Size(108, 25)
        Me.Intermediari1ToolStripMenuItem.Text = "Intermediari"
        '
        'RichiestaOperazioneToolStripMenuItem
        '
        Me.RichiestaOperazioneToolStripMenuItem.Name = "RichiestaOperazioneToolStripMenuItem"
        Me.RichiestaOperazioneToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.RichiestaOperazioneToolStripMenuItem.Text = "Richiesta Operazione"
        '
        'EstrattiToolStripMenuItem
        '
        Me.EstrattiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContoToolStripMenuItem, Me.ProduzioneToolStripMenuItem, Me.SinistriToolStripMenuItem1, Me.ValutazioneComplessivaToolStripMenuItem})
        Me.EstrattiToolStripMenuItem.Name = "EstrattiToolStripMenuItem"
        Me.EstrattiToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.EstrattiToolStripMenuItem.Text = "Estratti"
        '
        'ContoToolStripMenuItem
        '
        Me.ContoToolStripMenuItem.Name = "ContoToolStripMenuItem"
        Me.ContoToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.ContoToolStripMenuItem.Text = "Conto"
        '
        'ProduzioneToolStripMenuItem
        '
        Me.ProduzioneToolStripMenuItem.Name = "ProduzioneToolStripMenuItem"
        Me.ProduzioneToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.ProduzioneToolStripMenuItem.Text = "Produzione"
        '
        'SinistriToolStripMenuItem1
        '
        Me.SinistriToolStripMenuItem1.Name = "SinistriToolStripMenuItem1"
        Me.SinistriToolStripMenuItem1.Size = New System.Drawing.Size(252, 26)
        Me.SinistriToolStripMenuItem1.Text = "Sinistri"
        '
        'ValutazioneComplessivaToolStripMenuItem
        '
        Me.ValutazioneComplessivaToolStripMenuItem.Name = "ValutazioneComplessivaToolStripMenuItem"
        Me.ValutazioneComplessivaToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.ValutazioneComplessivaToolStripMenuItem.Text = "Valutazione Complessiva"
        '
        'CircolariToolStripMenuItem
        '
        Me.CircolariToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RicercaToolStripMenuItem1, Me.CreazioneToolStripMenuItem})
        Me.CircolariToolStripMenuItem.Name = "CircolariToolStripMenuItem"
        Me.CircolariToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.CircolariToolStripMenuItem.Text = "Circolari"
        '
        'RicercaToolStripMenuItem1
        '
        Me.RicercaToolStripMenuItem1.Name = "RicercaToolStripMenuItem1"
        Me.RicercaToolStripMenuItem1.Size = New System.Drawing.Size(148, 26)
        Me.RicercaToolStripMenuItem1.Text = "Ricerca"
        '
        'CreazioneToolStripMenuItem
        '
        Me.CreazioneToolStripMenuItem.Name = "CreazioneToolStripMenuItem"
        Me.CreazioneToolStripMenuItem.Size = New System.Drawing.Size(148, 26)
        Me.CreazioneToolStripMenuItem.Text = "Creazione"
        '
        'AnagraficaToolStripMenuItem
        '
        Me.AnagraficaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InserimentoToolStripMenuItem1, Me.RicercaEStatusToolStripMenuItem})
        Me.AnagraficaToolStripMenuItem.Name = "AnagraficaToolStripMenuItem"
        Me.AnagraficaToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.AnagraficaToolStripMenuItem.Text = "Anagrafica"
        '
        'InserimentoToolStripMenuItem1
        '
        Me.InserimentoToolStripMenuItem1.Name = "InserimentoToolStripMenuItem1"
        Me.InserimentoToolStripMenuItem1.Size = New System.Drawing.Size(189, 26)
        Me.InserimentoToolStripMenuItem1.Text = "Inserimento"
        '
        'RicercaEStatusToolStripMenuItem
        '
        Me.RicercaEStatusToolStripMenuItem.Name = "RicercaEStatusToolStripMenuItem"
        Me.RicercaEStatusToolStripMenuItem.Size = New System.Drawing.Size(189, 26)
        Me.RicercaEStatusToolStripMenuItem.Text = "Ricerca e Status"
        '
        'FatturazioneToolStripMenuItem
        '
        Me.FatturazioneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenerazioneFattureToolStripMenuItem, Me.ImpostazioniToolStripMenuItem1})
        Me.FatturazioneToolStripMenuItem.Name = "FatturazioneToolStripMenuItem"
        Me.FatturazioneToolStripMenuItem.Size = New System.Drawing.Size(225, 26)
        Me.FatturazioneToolStripMenuItem.Text = "Fatturazione"
        '
        'GenerazioneFattureToolStripMenuItem
        '
        Me.GenerazioneFattureToolStripMenuItem.Name = "GenerazioneFattureToolStripMenuItem"
        Me.GenerazioneFattureToolStripMenuItem.Size = New System.Drawing.Size(221, 26)
        Me.GenerazioneFattureToolStripMenuItem.Text = "Generazione Fatture"
        '
        'ImpostazioniToolStripMenuItem1
        '
        Me.ImpostazioniToolStripMenuItem1.Name = "ImpostazioniToolStripMenuItem1"
        Me.ImpostazioniToolStripMenuItem1.Size = New System.Drawing.Size(221, 26)
        Me.ImpostazioniToolStripMenuItem1.Text = "Impostazioni"
        '
        'SinistriToolStripMenuItem
        '
        Me.SinistriToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RicercaToolStripMenuItem, Me.InserimentoToolStripMenuItem, Me.AnalisiToolStripMenuItem3})
        Me.SinistriToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.SinistriToolStripMenuItem.Name = "SinistriToolStripMenuItem"
        Me.SinistriToolStripMenuItem.Size = New System.Drawing.Size(70, 25)
        Me.SinistriToolStripMenuItem.Text = "Sinistri"
        '
        'RicercaToolStripMenuItem
        '
        Me.RicercaToolStripMenuItem.Name = "RicercaToolStripMenuItem"
        Me.RicercaToolStripMenuItem.Size = New System.Drawing.Size(164, 26)
        Me.RicercaToolStripMenuItem.Text = "Ricerca"
        '
        'InserimentoToolStripMenuItem
        '
        Me.InserimentoToolStripMenuItem.Name = "InserimentoToolStripMenuItem"
        Me.InserimentoToolStripMenuItem.Size = New System.Drawing.Size(164, 26)
        Me.InserimentoToolStripMenuItem.Text = "Inserimento"
        '
        'AnalisiToolStripMenuItem3
        '
        Me.AnalisiToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalePortafoglioToolStripMenuItem1, Me.ClientiDirettiToolStripMenuItem1, Me.ClientiIntermediariToolStripMenuItem, Me.TerritorioToolStripMenuItem})
        Me.AnalisiToolStripMenuItem3.Name = "AnalisiToolStripMenuItem3"
        Me.AnalisiToolStripMenuItem3.Size = New System.Drawing.Size(164, 26)
        Me.AnalisiToolStripMenuItem3.Text = "Analisi"
        '
        'TotalePortafoglioToolStripMenuItem1
        '
        Me.TotalePortafoglioToolStripMenuItem1.Name = "TotalePortafoglioToolStripMenuItem1"
        Me.TotalePortafoglioToolStripMenuItem1.Size = New System.Drawing.Size(213, 26)
        Me.TotalePortafoglioToolStripMenuItem1.Text = "Totale Portafoglio"
        '
        'ClientiDirettiToolStripMenuItem1
        '
        Me.ClientiDirettiToolStripMenuItem1.Name = "ClientiDirettiToolStripMenuItem1"
        Me.ClientiDirettiToolStripMenuItem1.Size = New System.Drawing.Size(213, 26)
        Me.ClientiDirettiToolStripMenuItem1.Text = "Clienti Diretti"
        '
        'ClientiIntermediariToolStripMenuItem
        '
        Me.ClientiIntermediariToolStripMenuItem.Name = "ClientiIntermediariToolStripMenuItem"
        Me.ClientiIntermediariToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.ClientiIntermediariToolStripMenuItem.Text = "Clienti Intermediari"
        '
        'TerritorioToolStripMenuItem
        '
        Me.TerritorioToolStripMenuItem.Name = "TerritorioToolStripMenuItem"
        Me.TerritorioToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.TerritorioToolStripMenuItem.Text = "Territorio"
        '
        'FaqToolStripMenuItem
        '
        Me.FaqToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FAQProdottiToolStripMenuItem1, Me.FAQLegaliToolStripMenuItem, Me.FAQClientiToolStripMenuItem})
        Me.FaqToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.FaqToolStripMenuItem.Name = "FaqToolStripMenuItem"
        Me.FaqToolStripMenuItem.Size = New System.Drawing.Size(50, 25)
        Me.FaqToolStripMenuItem.Text = "FAQ"
        '
        'FAQProdottiToolStripMenuItem1
        '
        Me.FAQProdottiToolStripMenuItem1.Name = "FAQProdottiToolStripMenuItem1"
        Me.FAQProdottiToolStripMenuItem1.Size = New System.Drawing.Size(169, 26)
        Me.FAQProdottiToolStripMenuItem1.Text = "FAQ Prodotti"
        '
        'FAQLegaliToolStripMenuItem
        '
        Me.FAQLegaliToolStripMenuItem.Name = "FAQLegaliToolStripMenuItem"
        Me.FAQLegaliToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.FAQLegaliToolStripMenuItem.Text = "FAQ Legali"
        '
        'FAQClientiToolStripMenuItem
        '
        Me.FAQClientiToolStripMenuItem.Name = "FAQClientiToolStripMenuItem"
        Me.FAQClientiToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.FAQClientiToolStripMenuItem.Text = "FAQ Clienti"
        '
        'AltroToolStripMenuItem
        '
        Me.AltroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemorandumToolStripMenuItem, Me.ImpostazioniToolStripMenuItem, Me.InformazioniToolStripMenuItem, Me.AutoPresentazioneToolStripMenuItem})
        Me.AltroToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 12.75!)
        Me.AltroToolStripMenuItem.Name = "AltroToolStripMenuItem"
        Me.AltroToolStripMenuItem.Size = New System.Drawing.Size(57, 25)
        Me.AltroToolStripMenuItem.Text = "Altro"
        '
        'MemorandumToolStripMenuItem
        '
        Me.MemorandumToolStripMenuItem.Name = "MemorandumToolStripMenuItem"
        Me.MemorandumToolStripMenuItem.Size = New System.Drawing.Size(233, 26)
        Me.MemorandumToolStripMenuItem.Text = "Memorandum"
        '
        'ImpostazioniToolStripMenuItem
        '
        Me.ImpostazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Titoli2ToolStripMenuItem, Me.AgenziaToolStripMenuItem})
        Me.ImpostazioniToolStripMenuItem.Name = "ImpostazioniToolStripMenuItem"
        Me.ImpostazioniToolStripMenuItem.Size = New System.Drawing.Size(233, 26)
        Me.ImpostazioniToolStripMenuItem.Text = "Impostazioni"
        '
        'Titoli2ToolStripMenuItem
        '
        Me.Titoli2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProdottoToolStripMenuItem, Me.GaranzieToolStripMenuItem, Me.MotivoNonIncassabileToolStripMenuItem})
        Me.Titoli2ToolStripMenuItem.Name = "Titoli2ToolStripMenuItem"
        Me.Titoli2ToolStripMenuItem.Size = New System.Drawing.Size(134, 26)
        Me.Titoli2ToolStripMenuItem.Text = "Titoli"
        '
        'ProdottoToolStripMenuItem
        '
        Me.ProdottoToolStripMenuItem.Name = "ProdottoToolStripMenuItem"
        Me.ProdottoToolStripMenuItem.Size = New System.Drawing.Size(242, 26)
        Me.ProdottoToolStripMenuItem.Text = "Specifiche Prodotto"
        '
        'GaranzieToolStripMenuItem
        '
        Me.GaranzieToolStripMenuItem.Name = "GaranzieToolStripMenuItem"
        Me.GaranzieToolStripMenuItem.Size = New System.Drawing.Size(242, 26)
        Me.GaranzieToolStripMenuItem.Text = "Specifiche Garanzie"
        '
        'MotivoNonIncassabileToolStripMenuItem
        '
        Me.MotivoNonIncassabileToolStripMenuItem.Name = "MotivoNonIncassabileToolStripMenuItem"
        Me.MotivoNonIncassabileToolStripMenuItem.Size = New System.Drawing.Size(242, 26)
        Me.MotivoNonIncassabileToolStripMenuItem.Text = "Motivo Non Incassabile"
        '
        'AgenziaToolStripMenuItem
        '
        Me.AgenziaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasswordToolStripMenuItem, Me.AgenteToolStripMenuItem, Me.DenominazioneUfficiToolStripMenuItem, Me.DipendentiToolStripMenuItem1, Me.AgenzieDiRiferimentoToolStripMenuItem, Me.CompagnieToolStripMenuItem})
        Me.AgenziaToolStripMenuItem.Name = "AgenziaToolStripMenuItem"
        Me.AgenziaToolStripMenuItem.Size = New System.Drawing.Size(134, 26)
        Me.AgenziaToolStripMenuItem.Text = "Agenzia"
        '
        'PasswordToolStripMenuItem
        '
        Me.PasswordToolStripMenuItem.Name = "PasswordToolStripMenuItem"
        Me.PasswordToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.PasswordToolStripMenuItem.Text = "Password"
        '
        'AgenteToolStripMenuItem
        '
        Me.AgenteToolStripMenuItem.Name = "AgenteToolStripMenuItem"
        Me.AgenteToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.AgenteToolStripMenuItem.Text = "Agente"
        '
        'DenominazioneUfficiToolStripMenuItem
        '
        Me.DenominazioneUfficiToolStripMenuItem.Name = "DenominazioneUfficiToolStripMenuItem"
        Me.DenominazioneUfficiToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.DenominazioneUfficiToolStripMenuItem.Text = "Denominazione Uffici"
        '
        'DipendentiToolStripMenuItem1
        '
        Me.DipendentiToolStripMenuItem1.Name = "DipendentiToolStripMenuItem1"
        Me.DipendentiToolStripMenuItem1.Size = New System.Drawing.Size(270, 26)
        Me.DipendentiToolStripMenuItem1.Text = "Dipendenti"
        '
        'AgenzieDiRiferimentoToolStripMenuItem
        '
        Me.AgenzieDiRiferimentoToolStripMenuItem.Name = "AgenzieDiRiferimentoToolStripMenuItem"
        Me.AgenzieDiRiferimentoToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.AgenzieDiRiferimentoToolStripMenuItem.Text = "Agenzie di Riferimento"
        '
        'CompagnieToolStripMenuItem
        '
        Me.CompagnieToolStripMenuItem.Name = "CompagnieToolStripMenuItem"
        Me.CompagnieToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.CompagnieToolStripMenuItem.Text = "Compagnie di Assicurazioni"
        '
        'InformazioniToolStripMenuItem
        '
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        Me.InformazioniToolStripMenuItem.Size = New System.Drawing.Size(233, 26)
        Me.InformazioniToolStripMenuItem.Text = "Informazioni su Obvivo"
        '
        'Gestione
        '
        Me.Gestione.AutoSize = True
        Me.Gestione.Font = New System.Drawing.Font("Calibri", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gestione.Location = New System.Drawing.Point(69, 9)
        Me.Gestione.Name = "Gestione"
        Me.Gestione.Size = New System.Drawing.Size(91, 24)
        Me.Gestione.TabIndex = 1
        Me.Gestione.Text = "Gestione:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(51, 39)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = ">>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.CheckBox1.Location = New System.Drawing.Point(810, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(90, 21)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Centralizza"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'AutoPresentazioneToolStripMenuItem
        '
        Me.AutoPresentazioneToolStripMenuItem.Name = "AutoPresentazioneToolStripMenuItem"
        Me.AutoPresentazioneToolStripMenuItem.Size = New System.Drawing.Size(233, 26)
        Me.AutoPresentazioneToolStripMenuItem.Text = "Auto-Presentazione"
        '
        'Menu1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(921, 43)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Gestione)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Menu1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Menu - Obvivo (Demo)"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TitoliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabulatoDeiTitoliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeseDaCaricareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuietanzeDaRestituireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gestione As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Produzione1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Agenzia1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CassaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Intermediari1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SinistriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AltroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpostazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampatiSenzaEsitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RicercaStampatoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaricamentoStampatiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiariCassaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstrattiContoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitorAziendaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrimaNotaCassaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContiCorrentiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntermediariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AltreOperazioniGiornaliereToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichiestaOperazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstrattiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProduzioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SinistriToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValutazioneComplessivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnagraficaClientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessaggiAutomatizzatiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalePortafoglioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingoloClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientiDirettiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientiDegliIntermediariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaqToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAQProdottiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorrispondenzaConDGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisiToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncassiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SinistriToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntermediariToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DipendentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObiettiviToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaricamentoObiettiviEPremiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RiepilogoEAnalisiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RicercaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisiToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotalePortafoglioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientiDirettiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientiIntermediariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerritorioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsulenzaAutomatizzataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAQLegaliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAQClientiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CircolariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RicercaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnagraficaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InserimentoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RicercaEStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Titoli2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProdottoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaranzieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemorandumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotivoNonIncassabileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgenziaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DenominazioneUfficiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DipendentiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgenzieDiRiferimentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompagnieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FatturazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerazioneFattureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpostazioniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoPresentazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
