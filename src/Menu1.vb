''' <summary>
''' Top-of-screen menu bar shown after login. On load it hides the Accesso form, docks itself at the
''' top-right of the primary screen's working area, and hides or relabels menu entries according to
''' the login name it copied from Accesso when the form was created. titolo_log builds the caption
''' from that same login, both at load and whenever the bar is expanded again. Button1 toggles
''' between full width and a collapsed width equal to the button, keeping the full width in
''' memory_x_form; after each toggle the bar is re-anchored to the right edge, or centred by centra
''' when CheckBox1 is checked. Apart from the information box and two entries that open other forms,
''' every menu handler shows the same notice through messaggio.
''' </summary>
Public Class Menu1
    ''' <summary>
    ''' Full form width saved by the collapse branch of Button1_Click and read back by the expand
    ''' branch; nothing else writes it, so it stays 0 until the first collapse.
    ''' </summary>
    Dim memory_x_form As Integer
    ''' <summary>
    ''' Read once when the instance is created; every placement in Load, Button1_Click and centra
    ''' uses this stored value.
    ''' </summary>
    Dim larghezza_schermo As Integer = Screen.PrimaryScreen.WorkingArea.Width
    ''' <summary>
    ''' Copied from Accesso's text box when Menu1 is constructed, so that box must already hold the
    ''' name before this form is created, and later edits to it have no effect here; every profile
    ''' check and the caption compare against this copy.
    ''' </summary>
    Dim login As String = Accesso.Login_Text.Text


    Private Sub Menu1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Accesso is only hidden, not closed, so it stays alive behind the menu until Menu1_Closed
        ' closes it.
        Accesso.Visible = False
        ' Right-aligns the bar 5 pixels below the top edge: with a working-area width of 1920 and
        ' a form width of 937, X = 1920 - 937 = 983.
        Me.Location = New Point(larghezza_schermo - Me.Width, 5)

        'Impostazioni utente: gestione dell'interfaccia applicativa per Profilo 1 (Dipendente1)
        If (login = "Dipendente1") Then 'Solo ed esclusivamente per il Dipendente 1 rimuovere quanto qui presente.
            ' Profile blocks only change visibility and captions, never enable states or handlers;
            ' a login that matches none of the three blocks, Admin included, keeps every item
            ' visible.
            MeseDaCaricareToolStripMenuItem.Visible = False
            Produzione1ToolStripMenuItem.Visible = False
            Agenzia1ToolStripMenuItem.Visible = False
            AnalisiToolStripMenuItem.Visible = False
            EstrattiContoToolStripMenuItem.Visible = False
            AltreOperazioniGiornaliereToolStripMenuItem.Visible = False
            EstrattiToolStripMenuItem.Visible = False
            CircolariToolStripMenuItem.Visible = False
            AnagraficaToolStripMenuItem.Visible = False
            SinistriToolStripMenuItem.Visible = False
            AltroToolStripMenuItem.Visible = False
        End If

        'Impostazioni utente: gestione dell'interfaccia applicativa per Profilo 2
        If (login = "Dipendente2") Then 'Solo ed esclusivamente per il Dipendente 2 rimuovere quanto qui presente.
            ' AnalisiToolStripMenuItem, AltroToolStripMenuItem, Produzione1ToolStripMenuItem and
            ' Agenzia1ToolStripMenuItem are hidden for both employee profiles, so changing one of
            ' them means editing both blocks.
            TitoliToolStripMenuItem.Visible = False
            MessaggiAutomatizzatiToolStripMenuItem.Visible = False
            AnalisiToolStripMenuItem.Visible = False
            ConsulenzaAutomatizzataToolStripMenuItem.Visible = False
            Produzione1ToolStripMenuItem.Visible = False
            Agenzia1ToolStripMenuItem.Visible = False
            CassaToolStripMenuItem.Visible = False
            Intermediari1ToolStripMenuItem.Visible = False
            ' AnalisiToolStripMenuItem3 is a separate item from AnalisiToolStripMenuItem hidden
            ' two lines above; both are hidden for this profile.
            AnalisiToolStripMenuItem3.Visible = False
            AltroToolStripMenuItem.Visible = False
        End If

        'Impostazioni utente: gestione dell'interfaccia applicativa per Profilo 3(Subagente ovvero un soggetto collegato ad un agente di riferimento)
        If (login = "Subagente") Then 'Solo ed esclusivamente per il Subagente rimuovere quanto qui presente.
            ' Agenzia1ToolStripMenuItem and AnagraficaToolStripMenuItem are the only items hidden
            ' for all three restricted profiles.
            Agenzia1ToolStripMenuItem.Visible = False
            CreazioneToolStripMenuItem.Visible = False
            AnagraficaClientiToolStripMenuItem.Visible = False
            ClientiDirettiToolStripMenuItem.Visible = False
            ClientiDegliIntermediariToolStripMenuItem.Visible = False
            IntermediariToolStripMenuItem.Visible = False
            AnagraficaToolStripMenuItem.Visible = False
            ClientiDirettiToolStripMenuItem1.Visible = False
            ClientiIntermediariToolStripMenuItem.Visible = False
            ' Renaming changes only the visible text: the item labelled "Subagente" is still
            ' AgenteToolStripMenuItem and still runs AgenteToolStripMenuItem_Click.
            Intermediari1ToolStripMenuItem.Text = "Operazioni"
            AgenziaToolStripMenuItem.Text = "Subagenzia"
            AgenteToolStripMenuItem.Text = "Subagente"
        End If

        ' Runs after the profile blocks; for Admin this call is the only per-user change made at
        ' load.
        titolo_log() 'Invocazione procedura gestione form personalizzato in ragione al soggetto loggato.
    End Sub

    ''' <summary>
    ''' Because Load only hid Accesso, closing the menu has to close that form as well.
    ''' </summary>
    Private Sub Menu1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        'In uscita dopo la fase di logging richiama nuovamente il form di accesso.
        Accesso.Close()
    End Sub

    ''' <summary>
    ''' Sets the caption for the four known logins. Any other login leaves the current text
    ''' unchanged, so after a collapse and expand it keeps "Obvivo".
    ''' </summary>
    Private Sub titolo_log()
        ' The four tests are independent Ifs, but login holds one value, so at most one caption is
        ' set per call.
        If login = "Admin" Then Me.Text = "Menu - Obvivo (Demo) - Marco Titolare"
        If login = "Dipendente1" Then Me.Text = "Menu - Obvivo (Demo) - Marco Dipendente1"
        If login = "Dipendente2" Then Me.Text = "Menu - Obvivo (Demo) - Marco Dipendente2"
        If login = "Subagente" Then Me.Text = "Menu - Obvivo (Demo) - Marco Subagente"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button's own text is the toggle state: ">>" means the bar is expanded and the click
        ' collapses it, "<<" means it is collapsed.
        If Button1.Text = ">>" Then
            ' The width must be saved before the resize below overwrites it; the expand branch has
            ' no other source for it.
            memory_x_form = Me.Width
            ' Only the width changes, so the collapsed bar keeps its height and is exactly as wide
            ' as Button1, for example 40 pixels if the button is 40 wide.
            Me.Size = New Size(Button1.Size.Width, Me.Size.Height)
            Button1.Text = "<<"
            ' Gestione is hidden while collapsed and shown again by the expand branch.
            Gestione.Visible = False
            ' Short caption for the narrow bar; the full per-user caption comes back through
            ' titolo_log on expand.
            Me.Text = "Obvivo"
        Else
            ' Restores the width stored by the previous collapse, which requires the bar to have
            ' been collapsed at least once before this branch runs.
            Me.Size = New Size(memory_x_form, Me.Size.Height)
            Button1.Text = ">>"
            Gestione.Visible = True
            titolo_log()
        End If
        ' Position is recomputed after the resize because the right-edge X depends on the new
        ' width: collapsed to 40 it becomes 1920 - 40 = 1880, expanded back to 937 it returns to
        ' 983.
        If CheckBox1.Checked = False Then
            Me.Location = New Point(larghezza_schermo - Me.Width, 5)
        Else
            centra()
        End If
    End Sub

    ''' <summary>
    ''' Centres the bar horizontally, 5 pixels from the top. The "/" gives a Double that is rounded
    ''' into the Integer coordinate: with larghezza_schermo = 1920 and a width of 937,
    ''' 960 - 468.5 = 491.5, which rounds to 492.
    ''' </summary>
    Private Sub centra()
        ' The check is repeated here because CheckedChanged also calls this on uncheck; then
        ' nothing moves, and the bar stays centred until the next Button1 click re-anchors it to
        ' the right.
        If CheckBox1.Checked = True Then
            Me.Location = New Point(larghezza_schermo / 2 - (Me.Width) / 2, 5)
        End If
    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking; only checking moves the form.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        centra()
    End Sub

    ''' <summary>
    ''' Only displays fixed text; no menu or form state changes.
    ''' </summary>
    Private Sub InformazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformazioniToolStripMenuItem.Click
        ' Each vbCr carriage return starts a new line in the message box; two in a row leave a
        ' blank line.
        MsgBox("Versione Dimostrativa di Obvivo: 3.0" + vbCr + vbCr + "Progetto e Software ideato e realizzato" + vbCr + "da Marco Bianchi", MsgBoxStyle.Information, "Obvivo (Demo)")
    End Sub

    ''' <summary>
    ''' Single shared notice: every handler from MeseDaCaricareToolStripMenuItem_Click through
    ''' ImpostazioniToolStripMenuItem1_Click calls it, so activating one feature means changing that
    ''' handler's call, not this method.
    ''' </summary>
    Private Sub messaggio()
        MsgBox("Funzionalità ancora non attiva", MsgBoxStyle.Exclamation, "Obvivo (Demo)")
    End Sub

    ''' <summary>
    ''' Show opens the form without blocking, so the menu bar stays usable while it is open.
    ''' </summary>
    Private Sub TabulatoDeiTitoliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabulatoDeiTitoliToolStripMenuItem.Click
        Tabulato_Titoli.Show()
    End Sub

    ''' <summary>
    ''' This item is hidden for Dipendente1 at load, so that profile cannot reach this handler from
    ''' the menu.
    ''' </summary>
    Private Sub MeseDaCaricareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeseDaCaricareToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub QuietanzeDaRestituireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuietanzeDaRestituireToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub StampatiSenzaEsitoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampatiSenzaEsitoToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub RicercaStampatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicercaStampatoToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub StampeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampeToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub CaricamentoStampatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaricamentoStampatiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub CorrispondenzaConDGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrispondenzaConDGToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub IncassiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncassiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub SinistriToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinistriToolStripMenuItem2.Click
        messaggio()
    End Sub

    Private Sub IntermediariToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntermediariToolStripMenuItem1.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' IntermediariToolStripMenuItem is hidden for Subagente; IntermediariToolStripMenuItem1 above
    ''' is a different item and stays visible.
    ''' </summary>
    Private Sub IntermediariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntermediariToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub RicercaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicercaToolStripMenuItem1.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Hidden for Subagente at load.
    ''' </summary>
    Private Sub CreazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreazioneToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub DipendentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DipendentiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub DiariCassaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiariCassaToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub MonitorAziendaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorAziendaleToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub PrimaNotaCassaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimaNotaCassaToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub ContiCorrentiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContiCorrentiToolStripMenuItem1.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Hidden for Dipendente1 at load.
    ''' </summary>
    Private Sub AltreOperazioniGiornaliereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltreOperazioniGiornaliereToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub RichiestaOperazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichiestaOperazioneToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub ContoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContoToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub ProduzioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProduzioneToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub SinistriToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinistriToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub ValutazioneComplessivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValutazioneComplessivaToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub RicercaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicercaToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub InserimentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub TotalePortafoglioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalePortafoglioToolStripMenuItem1.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' ClientiDirettiToolStripMenuItem1 and ClientiDirettiToolStripMenuItem further down are
    ''' separate items with separate handlers; Load hides both for Subagente.
    ''' </summary>
    Private Sub ClientiDirettiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiDirettiToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub ClientiIntermediariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiIntermediariToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub TerritorioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TerritorioToolStripMenuItem.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Hidden for Subagente at load.
    ''' </summary>
    Private Sub AnagraficaClientiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnagraficaClientiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub StampeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampeToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub EmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub SMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMSToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub TotalePortafoglioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalePortafoglioToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub SingoloClienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingoloClienteToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub ClientiDirettiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiDirettiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub ClientiDegliIntermediariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiDegliIntermediariToolStripMenuItem.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Hidden for Dipendente2 at load.
    ''' </summary>
    Private Sub ConsulenzaAutomatizzataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsulenzaAutomatizzataToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub FAQProdottiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQProdottiToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub FAQLegaliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQLegaliToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub FAQClientiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQClientiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub InserimentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub RicercaEStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicercaEStatusToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub MemorandumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemorandumToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub ProdottoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdottoToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub GaranzieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GaranzieToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub MotivoNonIncassabileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotivoNonIncassabileToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub PasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordToolStripMenuItem.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' For Subagente this item is labelled "Subagente" by Load, but the same handler runs for every
    ''' profile.
    ''' </summary>
    Private Sub AgenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgenteToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub DenominazioneUfficiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DenominazioneUfficiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub DipendentiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DipendentiToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub CaricamentoObiettiviEPremiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaricamentoObiettiviEPremiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub RiepilogoEAnalisiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiepilogoEAnalisiToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub AgenzieDiRiferimentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgenzieDiRiferimentoToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub CompagnieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompagnieToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub GenerazioneFattureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerazioneFattureToolStripMenuItem.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Last of the handlers that route to messaggio.
    ''' </summary>
    Private Sub ImpostazioniToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpostazioniToolStripMenuItem1.Click
        messaggio()
    End Sub

    Private Sub AutoPresentazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoPresentazioneToolStripMenuItem.Click
        ' The only menu entry besides TabulatoDeiTitoliToolStripMenuItem that opens another form;
        ' like that one it uses a non-blocking Show.
        AutoPresentazione.Show() 'Procedura di gestione form di auto-presentazione.
    End Sub
End Class
