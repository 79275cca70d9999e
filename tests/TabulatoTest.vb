''' <summary>
''' Tests the titles report opened from the menu: its starting month, filters and totals, the row
''' summary and its edit panel, key filtering, speech, the grid's context menu, date search, the
''' suspensions link and the document windows. Each test logs in afresh. Clicks and key presses go
''' through the controls' protected On... methods via Clic and Evento, message boxes through Modali,
''' and spoken lines through Parlato. Private helpers are reached by reflection through Chiama. The
''' assertions depend on fixed data: row indexes, column numbers 0–18 and totals.
''' </summary>
Public Class TabulatoTest
    Inherits Prova

    <Fact>
    Public Sub Apre_su_agosto_2020_e_filtra_con_i_totali()
        Dim t = Tabulato()
        Dim g = t.DataGridView1

        ' The form opens on August 2020 whatever day the test runs, so the counts and totals below
        ' hold.
        Assert.Equal("2020", t.ComboBox3.Text)
        Assert.Equal("Agosto", t.ComboBox4.Text)
        Assert.Equal(19, g.ColumnCount)
        ' Rows.Count includes the empty new-row placeholder, which is why 14 grid rows stand for
        ' 13 titles.
        Assert.Equal(14, g.Rows.Count)
        Assert.Equal("Totale Premi: € 8.821,65", t.Totale_Premio.Text)
        Assert.Equal("Provvigioni Lorde Previste: € 609,63", t.Provvigioni_Previste.Text)
        Assert.Equal("Provvigioni da Elargire agli Intermediari: € 366,00", t.Provvigioni_Subagenti.Text)
        Assert.Equal("Totale ritenute d'acconto previste: € 42,00", t.Ritenuta_d_acconto.Text)
        ' The net equals the gross minus the intermediaries' share and the withholding: 609,63 −
        ' 366,00 − 42,00 = 201,63, in Italian format with a dot for thousands and a comma for
        ' decimals.
        Assert.Equal("Totale Provvigioni Nette: € 201,63", t.Totale_Netto.Text)
        Assert.Equal("Totale Numero Titoli: 13", t.NumeroTitoli.Text)
        Assert.True(t.LinkLabel1.Visible)

        ' Choosing a company narrows the grid and reloads ComboBox2 with only that company's
        ' agency code; the totals are recomputed for the remaining rows.
        t.ComboBox1.SelectedItem = "ARIX"
        Assert.Equal(New Object() {"751"}, t.ComboBox2.Items.Cast(Of Object).ToArray())
        Assert.Equal(5, g.Rows.Count)
        Assert.Equal("Totale Premi: € 2.039,05", t.Totale_Premio.Text)

        ' The intermediary filter stacks on the company filter, and the summary shows the first
        ' remaining row.
        t.ComboBox5.SelectedItem = "Giuseppe Group S.R.L."
        Assert.Equal(2, g.Rows.Count)
        Assert.Equal("Neroni Stefano", g.Rows(0).Cells(4).Value)
        Assert.Equal("Neroni Stefano", t.Contraente1.Text)

        ' A month with no titles raises a message box. Reading and the edit group are then
        ' disabled, and the summary is reset to "---".
        Dim avvisi = Modali(Sub() t.ComboBox4.SelectedItem = "Gennaio")
        Assert.StartsWith("Obvivo - Titoli: ", Assert.Single(avvisi))
        Assert.Contains("Non risultano scadenze nel mese selezionato", avvisi(0))
        Assert.False(t.Leggi.Enabled)
        Assert.False(t.GroupBox3.Enabled)
        Assert.Equal("---", t.Contraente1.Text)
        Assert.Equal("Totale Numero Titoli: 0", t.NumeroTitoli.Text)
        Assert.NotEqual(Color.Green, g.Rows(0).DefaultCellStyle.BackColor)

        t.ComboBox4.SelectedItem = "Agosto"
        ' After the month was emptied, the green highlight comes back on exactly one row once a
        ' month with data is chosen again.
        Assert.Single(g.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.DefaultCellStyle.BackColor = Color.Green))
    End Sub

    <Fact>
    Public Sub Il_Subagente_vede_solo_il_proprio_intermediario()
        Dim t = Tabulato("Subagente")

        ' This profile is locked to its own intermediary: the filter is preset and disabled, and
        ' the suspensions link is hidden.
        Assert.Equal("Giuseppe Social Obvivo", t.ComboBox5.Text)
        Assert.False(t.ComboBox5.Enabled)
        Assert.False(t.LinkLabel1.Visible)
        Assert.Equal(7, t.DataGridView1.Rows.Count)
        ' The placeholder row is skipped because its cells are empty.
        Assert.All(t.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow),
                   Sub(r) Assert.Equal("Giuseppe Social Obvivo", r.Cells(2).Value))
    End Sub

    <Fact>
    Public Sub Il_clic_su_una_riga_la_mostra_nel_riepilogo()
        Dim t = Tabulato()
        Dim g = t.DataGridView1

        ' Clic sets CurrentCell first and then raises CellMouseClick, as a real click does.
        Clic(g, 3, 1)

        Assert.Equal("Condominio Lascito", t.Contraente1.Text)
        Assert.Equal("19759C", t.Numero_Polizza1.Text)
        Assert.Equal("RDI", t.Compagnia2.Text)
        Assert.Equal("Fabbricato(i)", t.BeneAssicurato2.Text)
        Assert.Equal("Via Felicis, 8", t.IdBeneAssicurato1.Text)
        Assert.Equal("Si", t.ScadenzaContratto2.Text)
        Assert.Equal("18/08/2020", t.ScadenzaRata2.Text)
        Assert.Equal("€ 900,50", t.Premio1.Text)
        Assert.Equal("---", t.Note1.Text)
        Assert.Equal("---", t.Incassata2.Text)
        ' Only the clicked row turns green; the second click shows that the previous row goes back
        ' to white.
        Assert.Equal(Color.Green, g.Rows(3).DefaultCellStyle.BackColor)
        Assert.Equal(Color.White, g.Rows(0).DefaultCellStyle.BackColor)

        Clic(g, 0, 1)
        Assert.Equal("No", t.ScadenzaContratto2.Text)
        Assert.Equal(Color.White, g.Rows(3).DefaultCellStyle.BackColor)
    End Sub

    <Fact>
    Public Sub Salva_riporta_i_campi_nella_riga_e_Annulla_li_scarta()
        Dim t = Tabulato()
        Dim g = t.DataGridView1
        Dim contraenti = g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(4).Value).ToList()
        ' No row has been clicked, so the summary shows row 0; clicking a label opens its editor,
        ' and saving changes only row 0's contraente.
        Evento(t.Contraente1, "Click", EventArgs.Empty)
        t.Contraente1.Text = "Bianconi Lucia"
        t.SalvaModifiche.PerformClick()
        contraenti(0) = "Bianconi Lucia"
        Assert.Equal(contraenti, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(4).Value).ToList())

        Clic(g, 3, 1)
        Evento(t.Contraente1, "Click", EventArgs.Empty)
        Assert.True(t.Panel4.Visible)
        t.Contraente1.Text = "Condominio Nuovo"
        ' Each field pairs a display label with an editor: Frazionamento2 shows the value and
        ' Frazionamento1 edits it; ScadenzaRata1 opens on the row's own date.
        Evento(t.Frazionamento2, "Click", EventArgs.Empty)
        Assert.True(t.Frazionamento1.Visible)
        t.Frazionamento1.Text = "Mensile"
        Evento(t.ScadenzaRata2, "Click", EventArgs.Empty)
        Assert.Equal(New Date(2020, 8, 18), t.ScadenzaRata1.Value)
        t.ScadenzaRata1.Value = New Date(2020, 9, 1)
        Evento(t.Premio1, "Click", EventArgs.Empty)
        ' The premium box reformats what is typed: "12.34,5" loses its dot, is read as 1234,5 and
        ' is shown as "€ 1.234,50", with the caret placed just before ",50".
        t.Premio1.Text = "12.34,5"
        Assert.Equal("€ 1.234,50", t.Premio1.Text)
        Assert.Equal(t.Premio1.TextLength - 3, t.Premio1.SelectionStart)
        t.SalvaModifiche.PerformClick()

        ' Saving writes the values back into columns 4, 10, 9 (as dd/MM/yyyy) and 12, and hides
        ' Panel4.
        Assert.Equal("Condominio Nuovo", g.Rows(3).Cells(4).Value)
        Assert.Equal("Mensile", g.Rows(3).Cells(10).Value)
        Assert.Equal("01/09/2020", g.Rows(3).Cells(9).Value)
        Assert.Equal("€ 1.234,50", g.Rows(3).Cells(12).Value)
        Assert.False(t.Panel4.Visible)
        Assert.Equal("Mensile", t.Frazionamento2.Text)

        Evento(t.Numero_Polizza1, "Click", EventArgs.Empty)
        t.Numero_Polizza1.Text = "ALTRO"
        Evento(t.Compagnia2, "Click", EventArgs.Empty)
        t.Compagnia1.SelectedItem = "ARIX"
        ' Annulla1 discards unsaved edits: column 5 and column 0 keep their values and the company
        ' editor is hidden.
        t.Annulla1.PerformClick()

        Assert.Equal("19759C", g.Rows(3).Cells(5).Value)
        Assert.Equal("19759C", t.Numero_Polizza1.Text)
        Assert.Equal("RDI", g.Rows(3).Cells(0).Value)
        Assert.False(t.Compagnia1.Visible)
    End Sub

    <Fact>
    Public Sub I_campi_del_premio_e_delle_date_lasciano_passare_solo_i_loro_tasti()
        Dim t = Tabulato()
        ' passa raises KeyPress and reports whether the key got through, that is, whether the
        ' handler left Handled false.
        Dim passa = Function(controllo As Control, tasto As Char)
                        Dim pressione As New KeyPressEventArgs(tasto)
                        Evento(controllo, "KeyPress", pressione)
                        Return Not pressione.Handled
                    End Function

        ' The premium field accepts the decimal comma and Backspace (ChrW(8)) but rejects letters.
        Assert.True(passa(t.Premio1, ","c))
        Assert.True(passa(t.Premio1, ChrW(8)))
        Assert.False(passa(t.Premio1, "a"c))

        Dim g = t.DataGridView1
        ' BeginEdit creates EditingControl. The grid filters keys by column: the date column 9
        ' takes "/" but not ",", the amount column 12 the reverse, and column 4 lets letters
        ' through.
        g.CurrentCell = g.Rows(0).Cells(9)
        g.BeginEdit(True)
        Assert.True(passa(g.EditingControl, "/"c))
        Assert.False(passa(g.EditingControl, ","c))
        g.EndEdit()
        g.CurrentCell = g.Rows(0).Cells(12)
        g.BeginEdit(True)
        Assert.True(passa(g.EditingControl, ","c))
        Assert.False(passa(g.EditingControl, "/"c))
        g.EndEdit()
        g.CurrentCell = g.Rows(0).Cells(4)
        g.BeginEdit(True)
        Assert.True(passa(g.EditingControl, "a"c))
        g.EndEdit()

        t.Activate()
        g.Focus()
        ' Tab pressed in the grid moves focus to Button1 instead of to the next cell; Activate and
        ' Focus first make the grid the active control.
        Evento(g, "KeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Same(t.Button1, t.ActiveControl)
    End Sub

    <Fact>
    Public Sub Legge_la_riga_selezionata_e_poi_tutte()
        Dim t = Tabulato()
        Clic(t.DataGridView1, 0, 1)

        ' One selected row gives one spoken line, with dates spelled out in words and the premium
        ' read as euros and cents.
        Dim letto = Parlato(Sub() t.Leggi.PerformClick(), Function() t.Leggi.Text = "Leggi")
        Assert.Contains("Compagnia: erre di i...Codice dell'Agenzia di riferimento:399...", Assert.Single(Righe(letto)))
        Assert.Contains("Il contraente è:Bianconi Luca...Il numero di polizza è:1254K", letto)
        Assert.Contains("la rata scade:ilquindiciagostoduemila e venti...il frazionamento è:Semestrale", letto)
        Assert.Contains("Il premio da pagare è pari ha:€ 297 e 70centesimi", letto)
        Assert.True(t.ComboBox1.Enabled)
        Assert.False(t.fineLettura.Visible)

        ' With RigaTutte set, each of the 13 titles is read as its own line, in grid order.
        t.RigaTutte.Checked = True
        letto = Parlato(Sub() t.Leggi.PerformClick(), Function() t.Leggi.Text = "Leggi")
        Assert.Equal(13, Righe(letto).Length)
        Assert.Contains("Il contraente è:Zuzzurellone Marco", Righe(letto)(12))
    End Sub

    <Fact>
    Public Sub Lo_stato_del_titolo_letto_ha_quattro_esiti()
        Dim t = Tabulato()
        Dim riga = t.DataGridView1.Rows(0)
        ' esito fills the cashed, returned and reversed dates in columns 15–17 of row 0, then runs
        ' the private righe_da_leggere on row 0 and returns what was spoken.
        Dim esito = Function(incassata As String, restituita As String, stornata As String)
                        riga.Cells(15).Value = incassata
                        riga.Cells(16).Value = restituita
                        riga.Cells(17).Value = stornata
                        Return Parlato(Sub() Chiama(t, "righe_da_leggere", 0))
                    End Function

        Assert.Contains("...il titolo è stato incassato:ilprimosettembreduemila e venti...", esito("01/09/2020", "", ""))
        Assert.Contains("...il titolo è stato stornato:ilduesettembreduemila e venti...", esito("", "", "02/09/2020"))
        Assert.Contains("...il titolo non è stato ancora né incassato né stornato e non risulta essere stato restituito dall'intermediario...", esito("", "", ""))
        Assert.Contains("...il titolo non è stato ancora né incassato né stornato e si trova in agenzia:dall'ottosettembreduemila e venti...", esito("", "08/09/2020", ""))
        ' With both dates set, their order decides the wording: reversed on the 4th and cashed on
        ' the 5th gives "reversed, then cashed". Reversed a month later gives the opposite, and
        ' the same day gives "at the same time".
        Assert.Contains("...il titolo è stato prima stornato e successivamento incassato e precisamente è stato incassato:ilcinquesettembreduemila e venti ed è stato stornato:ilquattrosettembreduemila e venti ed è stato restituito dall'intermediario:dalsettesettembreduemila e venti...",
                        esito("05/09/2020", "07/09/2020", "04/09/2020"))
        Assert.Contains("il titolo è stato prima incassato e successivamento stornato", esito("05/09/2020", "", "04/10/2020"))
        Assert.Contains("il titolo è stato contestualmente incassato e poi stornato", esito("05/09/2020", "", "05/09/2020"))
        ' A value in column 18 overrides the outcome: the first line ends with that reason for not
        ' cashing.
        riga.Cells(18).Value = "Titolo Sostituito"
        Assert.EndsWith("...non è incassabile perché Titolo Sostituito", Righe(esito("", "", ""))(0))
    End Sub

    <Fact>
    Public Sub Chiudere_il_tabulato_ferma_la_lettura()
        Dim t = Tabulato()
        t.RigaTutte.Checked = True
        Dim inizio As Date = Now

        ' Closing the form right after a full reading starts must stop it: after two seconds, at
        ' most one line has been spoken.
        Dim letto = Parlato(Sub()
                                t.Leggi.PerformClick()
                                t.Close()
                            End Sub, Function() (Now - inizio).TotalSeconds > 2)

        Assert.True(Righe(letto).Length <= 1)
    End Sub

    <Fact>
    Public Sub Il_menu_della_griglia_aggiunge_e_toglie_la_colonna_dei_destinatari()
        Dim t = Tabulato()
        Dim g = t.DataGridView1

        ' Email and SMS each add one destination column at index 19 and show Annulla and Invia;
        ' switching from one to the other relabels that column instead of adding a second.
        t.InviaEmailToolStripMenuItem.PerformClick()
        Assert.Equal(20, g.ColumnCount)
        Assert.Equal("Invio Messaggi Email a", g.Columns(19).HeaderText)
        Assert.True(t.Annulla.Visible And t.Invia.Visible)

        t.InviaSMSToolStripMenuItem.PerformClick()
        Assert.Equal(20, g.ColumnCount)
        Assert.Equal("Invio Messaggi SMS a", g.Columns(19).HeaderText)

        ' Invia and Copia each show only a notice, so Modali records two captions.
        Dim avvisi = Modali(Sub()
                                t.Invia.PerformClick()
                                t.CopiaToolStripMenuItem.PerformClick()
                            End Sub)
        Assert.Equal(2, avvisi.Count)
        Assert.All(avvisi, Sub(a) Assert.StartsWith("Obvivo (Demo) - Tabulato Titoli: ", a))
        Assert.Contains("Funzionalità ancora non attiva", avvisi(0))

        t.Annulla.PerformClick()
        Assert.Equal(19, g.ColumnCount)
        Assert.False(t.Annulla.Visible Or t.Invia.Visible)
    End Sub

    <Fact>
    Public Sub Ricerca_per_Data_mostra_Dal_e_Al()
        Dim t = Tabulato()

        ' RadioButton2 switches from the month search to a date range, swapping ComboBox4 and its
        ' label for the two pickers with Dal and Al.
        t.RadioButton2.Checked = True
        Assert.True(t.DateTimePicker1.Visible And t.DateTimePicker2.Visible And t.Dal.Visible And t.Al.Visible)
        Assert.False(t.ComboBox4.Visible Or t.Label6.Visible)

        t.RadioButton1.Checked = True
        Assert.False(t.DateTimePicker1.Visible)
        Assert.True(t.ComboBox4.Visible)
    End Sub

    <Fact>
    Public Sub Il_collegamento_apre_le_sospensioni_in_scadenza()
        Dim t = Tabulato()

        ' The link is clicked with the label's first link; the form it opens is modal, so Modali
        ' closes it and records its caption.
        Dim dialoghi = Modali(Sub() Evento(t.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(t.LinkLabel1.Links(0))))

        Assert.StartsWith("Obvivo - Scadenza Sospensioni", Assert.Single(dialoghi))
    End Sub

    <Fact>
    Public Sub L_icona_apre_i_documenti_della_riga()
        ' Documents are looked up in a pdf folder under the current directory. A unique temporary
        ' folder with one empty file makes row 0 find a document and row 3 find none; Finally
        ' restores the directory and deletes the folder.
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "obvivo-" & Guid.NewGuid().ToString())
        Directory.CreateDirectory(Path.Combine(cartella, "pdf"))
        File.WriteAllText(Path.Combine(cartella, "pdf", "RDI_assicurazioni.pdf"), "")
        Dim prima As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = cartella
        Try
            Dim t = Tabulato()

            Clic(t.DataGridView1, 0, 14)
            Clic(t.DataGridView1, 3, 14)
            ' Only column 14 opens a document window: the click on column 4 adds none, so two
            ' windows remain.
            Clic(t.DataGridView1, 3, 4)

            Dim finestre = Application.OpenForms.OfType(Of Obvivo.PDF).ToList()
            Assert.Equal(2, finestre.Count)
            Assert.Equal("N. Polizza: 19759C", finestre(1).Label1.Text)
            Assert.Equal("Compagnia: RDI", finestre(1).Label2.Text)
            Assert.Equal(cartella & "\pdf\RDI_assicurazioni.pdf", finestre(0).PolizzaPDF.src)
            Assert.False(finestre(0).Label16.Visible)
            Assert.True(finestre(1).Label16.Visible)
            Assert.Equal("Nessun files presente", finestre(1).Label16.Text)
            finestre(0).Document.SelectedTab = finestre(0).Documenti
            Assert.True(finestre(0).Label17.Visible)
        Finally
            Environment.CurrentDirectory = prima
            Directory.Delete(cartella, True)
        End Try
    End Sub

    <Fact>
    Public Sub Le_regole_di_importi_e_date()
        ' These helpers need no login and no data, so a bare form is created and disposed.
        Using t As New Obvivo.Tabulato_Titoli
            ' sistema_importo takes a dot-decimal string or a number and returns Italian grouping
            ' with two decimals; a string that already has a comma, such as "12,345", comes back
            ' unchanged.
            Assert.Equal("1.234.567,50", Chiama(t, "sistema_importo", "1234567.5"))
            Assert.Equal("250,00", Chiama(t, "sistema_importo", 250))
            Assert.Equal("12,345", Chiama(t, "sistema_importo", "12,345"))
            ' Cents under ten are spelled as a word joined to the euros; from ten up they stay as
            ' digits, written between " e " and "centesimi".
            Assert.Equal("125e cinque centesimi", Chiama(t, "leggi_importo_con_centesimi", "125,05"))
            Assert.Equal("12 e 34centesimi", Chiama(t, "leggi_importo_con_centesimi", "12,34"))
            ' The prefix is joined to the day and month in words, elided before a vowel, and day
            ' 01 reads "primo"; with month 13 only the prefix and the day come back.
            Assert.Equal("dall'ottomarzo", Chiama(t, "leggimese_data", "08", "03", "dal"))
            Assert.Equal("ilprimodicembre", Chiama(t, "leggimese_data", "01", "12", "il"))
            Assert.Equal("il1", Chiama(t, "leggimese_data", "1", "13", "il"))
            ' 2020 is spelled out in words, while 2036 comes back as digits.
            Assert.Equal("duemila e venti", Chiama(t, "leggianno_data", 2020))
            Assert.Equal("2036", Chiama(t, "leggianno_data", "2036"))
        End Using
    End Sub
End Class

Public Class ScadenzaSospensioniTest
    Inherits Prova

    <Fact>
    Public Sub Il_clic_mostra_i_recapiti_e_il_loro_menu()
        ' The suspensions form is built and shown directly, without logging in.
        Dim s As New Obvivo.Scadenza_Sospensioni
        s.Show()

        ' Clicking row 1 fills the contraente and policy labels and lists that customer's contacts
        ' in DataGridView2: phone numbers in column 1, email addresses in column 2.
        Clic(s.DataGridView1, 1, 3)

        Assert.Equal("Contraente: Verdi Luca", s.Contraente.Text)
        Assert.Equal("N. Polizza: A999X888A", s.N_Polizza.Text)
        Assert.Equal("000-0000004", s.DataGridView2.Rows(0).Cells(1).Value)
        Assert.Equal("verdiluca@posta.example", s.DataGridView2.Rows(3).Cells(2).Value)

        ' A right click on the contacts grid opens its context menu; its SMS item shows only a
        ' notice.
        Evento(s.DataGridView2, "CellMouseClick", New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)))
        Assert.True(s.ContextMenuStrip1.Visible)
        Dim avvisi = Modali(Sub() s.InviaSMSToolStripMenuItem.PerformClick())
        Assert.StartsWith("Obvivo (Demo) - Scadenza Sospensioni: ", Assert.Single(avvisi))
    End Sub
End Class
