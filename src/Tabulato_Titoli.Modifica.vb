' Lets the user edit one policy row of DataGridView1 in place and have grid rows read aloud. Most
' fields pair a display control (suffix 2) with an editor (suffix 1); a click hides the display,
' shows the editor at the same height as the base label, and paints it yellow.
' SalvaModifiche_Click writes back only the fields whose editor is visible or coloured, and then
' calls ripristina_panel1, which restores every display control. The speech part drives the shared
' Lettura synthesizer through a Leggi/Pausa/Continua button. SpeakCompleted advances
' righe_in_lettura row by row until the grid is exhausted.
Imports System.Speech.Synthesis
Partial Public Class Tabulato_Titoli

    ''' <summary>
    ''' Opens the editor for the instalment due date. A "---" display means no value, so the editor
    ''' text is blanked instead of parsed. Any other text is assigned to Value and relies on
    ''' implicit string-to-date conversion.
    ''' </summary>
    Private Sub ScadenzaRata2_Click(sender As Object, e As EventArgs) Handles ScadenzaRata2.Click
        ' Panel4 becomes visible whenever any edit starts, and ripristina_panel1 hides it again.
        Panel4.Visible = True
        ScadenzaRata2.Visible = False
        ScadenzaRata1.Visible = True
        ' Yellow marks the field as being edited, matching the colour checks in
        ' SalvaModifiche_Click.
        ScadenzaRata1.BackColor = Color.Yellow
        If ScadenzaRata2.Text = "---" Then
            ScadenzaRata1.Text = ""
        Else
            ScadenzaRata1.Value = ScadenzaRata2.Text
        End If
        ' Only Y is aligned with the base label; the editor keeps its own designer X, so it
        ' overlays the hidden display control.
        ScadenzaRata1.Location = New Point(ScadenzaRata1.Location.X, ScadenzaRata.Location.Y)
        ScadenzaRata1.Focus()
    End Sub

    ''' <summary>
    ''' Unlike the date fields, this editor is filled through Text. SalvaModifiche_Click later turns
    ''' "Si" into True and anything else into False in cell 8.
    ''' </summary>
    Private Sub ScadenzaContratto2_Click(sender As Object, e As EventArgs) Handles ScadenzaContratto2.Click
        Panel4.Visible = True
        ScadenzaContratto2.Visible = False
        ScadenzaContratto1.Visible = True
        ScadenzaContratto1.BackColor = Color.Yellow
        If ScadenzaContratto2.Text = "---" Then
            ScadenzaContratto1.Text = ""
        Else
            ScadenzaContratto1.Text = ScadenzaContratto2.Text
        End If
        ScadenzaContratto1.Location = New Point(ScadenzaContratto1.Location.X, ScadenzaContratto.Location.Y)
        ScadenzaContratto1.Focus()
    End Sub

    ''' <summary>
    ''' Premio1 is edited in place with no separate display control. Its yellow background is the
    ''' only flag that SalvaModifiche_Click uses to save cell 12.
    ''' </summary>
    Private Sub Premio1_Click(sender As Object, e As EventArgs) Handles Premio1.Click
        Panel4.Visible = True
        Premio1.BackColor = Color.Yellow
        If Premio1.Text = "---" Then Premio1.Text = ""
    End Sub

    ''' <summary>
    ''' Same show-editor pattern for the cashed date, which is saved to cell 15.
    ''' </summary>
    Private Sub Incassata2_Click(sender As Object, e As EventArgs) Handles Incassata2.Click
        Panel4.Visible = True
        Incassata2.Visible = False
        Incassata1.Visible = True
        Incassata1.BackColor = Color.Yellow
        If Incassata2.Text = "---" Then
            Incassata1.Text = ""
        Else
            Incassata1.Value = Incassata2.Text
        End If
        Incassata1.Location = New Point(Incassata1.Location.X, Incassata.Location.Y)
        Incassata1.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern for the reversal date, which is saved to cell 17.
    ''' </summary>
    Private Sub Stornata2_Click(sender As Object, e As EventArgs) Handles Stornata2.Click
        Panel4.Visible = True
        Stornata2.Visible = False
        Stornata1.Visible = True
        Stornata1.BackColor = Color.Yellow
        If Stornata2.Text = "---" Then
            Stornata1.Text = ""
        Else
            Stornata1.Value = Stornata2.Text
        End If
        Stornata1.Location = New Point(Stornata1.Location.X, Stornata.Location.Y)
        Stornata1.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern for the returned-to-agency date, which is saved to cell 16.
    ''' </summary>
    Private Sub RestituitainAgenzia2_Click(sender As Object, e As EventArgs) Handles RestituitainAgenzia2.Click
        Panel4.Visible = True
        RestituitainAgenzia2.Visible = False
        RestituitainAgenzia1.Visible = True
        RestituitainAgenzia1.BackColor = Color.Yellow
        If RestituitainAgenzia2.Text = "---" Then
            RestituitainAgenzia1.Text = ""
        Else
            RestituitainAgenzia1.Value = RestituitainAgenzia2.Text
        End If
        RestituitainAgenzia1.Location = New Point(RestituitainAgenzia1.Location.X, RestituitainAgenzia.Location.Y)
        RestituitainAgenzia1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the reason-not-collectable list. The text copied from the display need not be one of
    ''' the listed items.
    ''' </summary>
    Private Sub MotivoNonIncassabile2_Click(sender As Object, e As EventArgs) Handles MotivoNonIncassabile2.Click
        Panel4.Visible = True
        MotivoNonIncassabile2.Visible = False
        MotivoNonIncassabile1.Visible = True
        MotivoNonIncassabile1.BackColor = Color.Yellow
        ' Clearing first keeps repeated clicks from stacking duplicate entries in the list.
        MotivoNonIncassabile1.Items.Clear()
        MotivoNonIncassabile1.Items.Add("Disdettato da D.G.")
        MotivoNonIncassabile1.Items.Add("Disdettato da Cliente")
        MotivoNonIncassabile1.Items.Add("Titolo Sostituito")
        MotivoNonIncassabile1.Items.Add("Non ritirato dal Cliente")
        MotivoNonIncassabile1.Items.Add("Stornato dall'Agenzia")
        If MotivoNonIncassabile2.Text = "---" Then
            MotivoNonIncassabile1.Text = ""
        Else
            MotivoNonIncassabile1.Text = MotivoNonIncassabile2.Text
        End If
        MotivoNonIncassabile1.Location = New Point(MotivoNonIncassabile1.Location.X, MotivoNonIncassabile.Location.Y)
        MotivoNonIncassabile1.Focus()
    End Sub


    ''' <summary>
    ''' Opens the insured-asset list, rebuilt from scratch on each click. The chosen text is saved
    ''' to cell 6.
    ''' </summary>
    Private Sub BeneAssicurato2_Click(sender As Object, e As EventArgs) Handles BeneAssicurato2.Click
        Panel4.Visible = True
        BeneAssicurato2.Visible = False
        BeneAssicurato1.Visible = True
        BeneAssicurato1.BackColor = Color.Yellow
        BeneAssicurato1.Items.Clear()
        BeneAssicurato1.Items.Add("Autovettura")
        BeneAssicurato1.Items.Add("Autocarro")
        BeneAssicurato1.Items.Add("Motorino")
        BeneAssicurato1.Items.Add("Motociclo")
        BeneAssicurato1.Items.Add("Fabbricato(i)")
        BeneAssicurato1.Items.Add("Infortuni")
        BeneAssicurato1.Items.Add("Casa")
        BeneAssicurato1.Items.Add("Ufficio")
        If BeneAssicurato2.Text = "---" Then
            BeneAssicurato1.Text = ""
        Else
            BeneAssicurato1.Text = BeneAssicurato2.Text
        End If
        BeneAssicurato1.Location = New Point(BeneAssicurato1.Location.X, BeneAssicurato.Location.Y)
        BeneAssicurato1.Focus()
    End Sub
    ''' <summary>
    ''' Edited in place like Premio1. A yellow background triggers saving to cell 7.
    ''' </summary>
    Private Sub IdBeneAssicurato1_Click(sender As Object, e As EventArgs) Handles IdBeneAssicurato1.Click
        Panel4.Visible = True
        IdBeneAssicurato1.BackColor = Color.Yellow
        If IdBeneAssicurato1.Text = "---" Then
            IdBeneAssicurato1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Opens the payment-frequency list, rebuilt on every click. The value is saved to cell 10.
    ''' </summary>
    Private Sub Frazionamento2_Click(sender As Object, e As EventArgs) Handles Frazionamento2.Click
        Panel4.Visible = True
        Frazionamento2.Visible = False
        Frazionamento1.Visible = True
        Frazionamento1.BackColor = Color.Yellow
        Frazionamento1.Items.Clear()
        Frazionamento1.Items.Add("Annuale")
        Frazionamento1.Items.Add("Semestrale")
        Frazionamento1.Items.Add("Quadrimestrale")
        Frazionamento1.Items.Add("Trimestrale")
        Frazionamento1.Items.Add("Bimensile")
        Frazionamento1.Items.Add("Mensile")
        If Frazionamento2.Text = "---" Then
            Frazionamento1.Text = ""
        Else
            Frazionamento1.Text = Frazionamento2.Text
        End If
        Frazionamento1.Location = New Point(Frazionamento1.Location.X, Frazionamento.Location.Y)
        Frazionamento1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the contractual due date editor, whose value SalvaModifiche_Click truncates into cell
    ''' 11.
    ''' </summary>
    Private Sub ScadenzaContrattuale2_Click(sender As Object, e As EventArgs) Handles ScadenzaContrattuale2.Click
        Panel4.Visible = True
        ScadenzaContrattuale2.Visible = False
        ScadenzaContrattuale1.Visible = True
        ScadenzaContrattuale1.BackColor = Color.Yellow
        If ScadenzaContrattuale2.Text = "---" Then
            ScadenzaContrattuale1.Text = ""
        Else
            ScadenzaContrattuale1.Value = ScadenzaContrattuale2.Text
        End If
        ScadenzaContrattuale1.Location = New Point(ScadenzaContrattuale1.Location.X, ScadenzaContrattuale.Location.Y)
        ScadenzaContrattuale1.Focus()
    End Sub

    ''' <summary>
    ''' The intermediary list depends on the login value. When login is "Subagente", only one entry
    ''' is offered; otherwise three are.
    ''' </summary>
    Private Sub Intermediario2_Click(sender As Object, e As EventArgs) Handles Intermediario2.Click
        Panel4.Visible = True
        Intermediario2.Visible = False
        Intermediario1.Visible = True
        Intermediario1.BackColor = Color.Yellow
        Intermediario1.Items.Clear()
        If login = "Subagente" Then
            Intermediario1.Items.Add("Sportello Partner Uno")
        Else
            Intermediario1.Items.Add("Agenzia")
            Intermediario1.Items.Add("Consulenze Esempio Srl")
            Intermediario1.Items.Add("Sportello Partner Uno")
        End If
        If Intermediario2.Text = "---" Then
            Intermediario1.Text = ""
        Else
            Intermediario1.Text = Intermediario2.Text
        End If
        Intermediario1.Location = New Point(Intermediario1.Location.X, Intermediario.Location.Y)
        Intermediario1.Focus()
    End Sub

    ''' <summary>
    ''' Notes are edited in place. A vertical scrollbar is shown only while editing, and
    ''' ripristina_panel1 turns it off.
    ''' </summary>
    Private Sub Note1_Click(sender As Object, e As EventArgs) Handles Note1.Click
        Panel4.Visible = True
        Note1.BackColor = Color.Yellow
        Note1.ScrollBars = ScrollBars.Vertical
        If Note1.Text = "---" Then
            Note1.Text = ""
        End If
    End Sub

    Private Sub Annulla1_Click(sender As Object, e As EventArgs) Handles Annulla1.Click
        'SPOSTA I CONTROLLI NASCOSTI SOPRA A QUELLI VISIBILI E NASCONDI QUELLI MODIFICATI E VISIBILI
        ripristina_panel1()
    End Sub
    ''' <summary>
    ''' Undoes every edit state: editors are hidden, display controls are shown again at their base
    ''' label's Y, and backgrounds return to ActiveCaption. Resetting the colour matters because the
    ''' yellow and aqua checks in SalvaModifiche_Click would otherwise save stale fields next time.
    ''' It ends by calling cella_corrente and hiding Panel4.
    ''' </summary>
    Private Sub ripristina_panel1()
        Tipo_Titolo1.Visible = False
        Tipo_Titolo2.Visible = True
        Tipo_Titolo2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Tipo_Titolo2.Location = New Point(Tipo_Titolo2.Location.X, Tipo_Titolo.Location.Y)
        Compagnia1.Visible = False
        Compagnia2.Visible = True
        Compagnia2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Compagnia2.Location = New Point(Compagnia2.Location.X, Compagnia.Location.Y)
        Agenzia1.Visible = False
        Agenzia2.Visible = True
        Agenzia2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Agenzia2.Location = New Point(Agenzia2.Location.X, Agenzia.Location.Y)
        ' In-place text boxes only lose their yellow and their border here; their text is left as
        ' typed.
        Numero_Polizza1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Numero_Polizza1.BorderStyle = BorderStyle.None
        Contraente1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Contraente1.BorderStyle = BorderStyle.None
        ScadenzaRata1.Visible = False
        ScadenzaRata2.Visible = True
        ScadenzaRata2.BackColor = System.Drawing.SystemColors.ActiveCaption
        ScadenzaRata2.Location = New Point(ScadenzaRata2.Location.X, ScadenzaRata.Location.Y)
        ScadenzaContratto1.Visible = False
        ScadenzaContratto2.Visible = True
        ScadenzaContratto2.BackColor = System.Drawing.SystemColors.ActiveCaption
        ScadenzaContratto2.Location = New Point(ScadenzaContratto2.Location.X, ScadenzaContratto.Location.Y)
        Premio1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Premio1.BorderStyle = BorderStyle.None
        Incassata1.Visible = False
        Incassata2.Visible = True
        Incassata2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Incassata2.Location = New Point(Incassata2.Location.X, Incassata.Location.Y)
        Stornata1.Visible = False
        Stornata2.Visible = True
        Stornata2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Stornata2.Location = New Point(Stornata2.Location.X, Stornata.Location.Y)
        RestituitainAgenzia1.Visible = False
        RestituitainAgenzia2.Visible = True
        RestituitainAgenzia2.BackColor = System.Drawing.SystemColors.ActiveCaption
        RestituitainAgenzia2.Location = New Point(RestituitainAgenzia2.Location.X, RestituitainAgenzia.Location.Y)
        MotivoNonIncassabile1.Visible = False
        MotivoNonIncassabile2.Visible = True
        MotivoNonIncassabile2.BackColor = System.Drawing.SystemColors.ActiveCaption
        MotivoNonIncassabile2.Location = New Point(MotivoNonIncassabile2.Location.X, MotivoNonIncassabile.Location.Y)
        BeneAssicurato1.Visible = False
        BeneAssicurato2.Visible = True
        BeneAssicurato2.BackColor = System.Drawing.SystemColors.ActiveCaption
        BeneAssicurato2.Location = New Point(BeneAssicurato2.Location.X, BeneAssicurato.Location.Y)
        IdBeneAssicurato1.BackColor = System.Drawing.SystemColors.ActiveCaption
        IdBeneAssicurato1.BorderStyle = BorderStyle.None
        Frazionamento1.Visible = False
        Frazionamento2.Visible = True
        Frazionamento2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Frazionamento2.Location = New Point(Frazionamento2.Location.X, Frazionamento.Location.Y)
        ScadenzaContrattuale1.Visible = False
        ScadenzaContrattuale2.Visible = True
        ScadenzaContrattuale2.BackColor = System.Drawing.SystemColors.ActiveCaption
        ScadenzaContrattuale2.Location = New Point(ScadenzaContrattuale2.Location.X, ScadenzaContrattuale.Location.Y)
        Intermediario1.Visible = False
        Intermediario2.Visible = True
        Intermediario2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Intermediario2.Location = New Point(Intermediario2.Location.X, Intermediario.Location.Y)
        Note1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Note1.ScrollBars = ScrollBars.None
        ' cella_corrente runs after every control is back in display state and before Panel4 is
        ' hidden.
        cella_corrente()
        Panel4.Visible = False
    End Sub
    ''' <summary>
    ''' Copies edited values into the current grid row, one fixed column index per field. A field is
    ''' written only if its editor is visible or its in-place box is yellow (Agenzia2 aqua).
    ''' Untouched fields keep their old cell values.
    ''' </summary>
    Private Sub SalvaModifiche_Click(sender As Object, e As EventArgs) Handles SalvaModifiche.Click
        Dim riga As Integer
        riga = DataGridView1.CurrentRow.Index
        ' When the current row is the last one, a blank row is added and its index is taken as
        ' Count - 2. For example, 5 rows with index 4 current become 6 rows, and riga is 4.
        If DataGridView1.CurrentRow.Index = (DataGridView1.Rows.Count - 1) Then
            DataGridView1.Rows.Add("", "", "", "", "", "")
            riga = DataGridView1.Rows.Count - 2
        End If

        If Tipo_Titolo1.Visible Then DataGridView1.Rows(riga).Cells(3).Value = Tipo_Titolo1.Text
        If Compagnia1.Visible Then DataGridView1.Rows(riga).Cells(0).Value = Compagnia1.Text
        If Agenzia1.Visible Then DataGridView1.Rows(riga).Cells(1).Value = Agenzia1.Text
        ' Agenzia2 uses aqua rather than visibility as its edit flag, and it is checked after
        ' Agenzia1, so it overwrites cell 1 when both apply.
        If Agenzia2.BackColor = Color.Aqua Then DataGridView1.Rows(riga).Cells(1).Value = Agenzia2.Text
        If Numero_Polizza1.BackColor = Color.Yellow Then DataGridView1.Rows(riga).Cells(5).Value = Numero_Polizza1.Text
        If Contraente1.BackColor = Color.Yellow Then DataGridView1.Rows(riga).Cells(4).Value = Contraente1.Text
        Dim scadenza_rata1 As String
        ' The picker value is converted to a string before the visibility check, so this runs even
        ' when the field was not edited.
        scadenza_rata1 = ScadenzaRata1.Value
        ' Keeps only the first ten characters of the date string. A date-then-time string in
        ' dd/MM/yyyy form is reduced to its date part. This needs at least ten characters.
        If ScadenzaRata1.Visible Then DataGridView1.Rows(riga).Cells(9).Value = (scadenza_rata1(0) & scadenza_rata1(1) & scadenza_rata1(2) & scadenza_rata1(3) & scadenza_rata1(4) & scadenza_rata1(5) & scadenza_rata1(6) & scadenza_rata1(7) & scadenza_rata1(8) & scadenza_rata1(9))
        ' The boolean cell is set only while the editor is visible. Any text other than "Si",
        ' including blank, stores False.
        If ScadenzaContratto1.Visible Then
            If ScadenzaContratto1.Text = "Si" Then
                DataGridView1.Rows(riga).Cells(8).Value = True
            Else
                DataGridView1.Rows(riga).Cells(8).Value = False
            End If
        End If
        If Premio1.BackColor = Color.Yellow Then DataGridView1.Rows(riga).Cells(12).Value = Premio1.Text
        Dim incassati_il As String
        incassati_il = Incassata1.Value
        ' Same ten-character truncation, stored in cell 15.
        If Incassata1.Visible Then DataGridView1.Rows(riga).Cells(15).Value = (incassati_il(0) & incassati_il(1) & incassati_il(2) & incassati_il(3) & incassati_il(4) & incassati_il(5) & incassati_il(6) & incassati_il(7) & incassati_il(8) & incassati_il(9))
        Dim stornata_il As String
        stornata_il = Stornata1.Value
        ' Same truncation for the reversal date, stored in cell 17 (note 16 and 17 are not in
        ' field order).
        If Stornata1.Visible Then DataGridView1.Rows(riga).Cells(17).Value = (stornata_il(0) & stornata_il(1) & stornata_il(2) & stornata_il(3) & stornata_il(4) & stornata_il(5) & stornata_il(6) & stornata_il(7) & stornata_il(8) & stornata_il(9))
        Dim restituita_il As String
        restituita_il = RestituitainAgenzia1.Value
        ' Returned-to-agency date goes to cell 16.
        If RestituitainAgenzia1.Visible Then DataGridView1.Rows(riga).Cells(16).Value = (restituita_il(0) & restituita_il(1) & restituita_il(2) & restituita_il(3) & restituita_il(4) & restituita_il(5) & restituita_il(6) & restituita_il(7) & restituita_il(8) & restituita_il(9))
        If MotivoNonIncassabile1.Visible Then DataGridView1.Rows(riga).Cells(18).Value = MotivoNonIncassabile1.Text
        If BeneAssicurato1.Visible Then DataGridView1.Rows(riga).Cells(6).Value = BeneAssicurato1.Text
        If IdBeneAssicurato1.BackColor = Color.Yellow Then DataGridView1.Rows(riga).Cells(7).Value = IdBeneAssicurato1.Text
        If Frazionamento1.Visible Then DataGridView1.Rows(riga).Cells(10).Value = Frazionamento1.Text
        Dim scadenza_cont As String
        scadenza_cont = ScadenzaContrattuale1.Value
        ' Contractual due date goes to cell 11 with the same truncation.
        If ScadenzaContrattuale1.Visible Then DataGridView1.Rows(riga).Cells(11).Value = (scadenza_cont(0) & scadenza_cont(1) & scadenza_cont(2) & scadenza_cont(3) & scadenza_cont(4) & scadenza_cont(5) & scadenza_cont(6) & scadenza_cont(7) & scadenza_cont(8) & scadenza_cont(9))
        If Intermediario1.Visible Then DataGridView1.Rows(riga).Cells(2).Value = Intermediario1.Text
        If Note1.BackColor = Color.Yellow Then DataGridView1.Rows(riga).Cells(13).Value = Note1.Text

        ' Restoring the display state also clears every yellow flag, so a second save without new
        ' edits writes nothing.
        ripristina_panel1()
    End Sub

    ''' <summary>
    ''' One button cycles through three states by its caption: Leggi starts reading, Pausa pauses,
    ''' Continua resumes.
    ''' </summary>
    Private Sub Leggi_Click(sender As Object, e As EventArgs) Handles Leggi.Click
        ' Removing before adding keeps exactly one SpeakCompleted handler on Lettura. This also
        ' reattaches the handler to a synthesizer freshly created by fineLettura_Click or the end
        ' of a full read.
        RemoveHandler Lettura.SpeakCompleted, AddressOf SintesiVocale_SpeakCompleted
        AddHandler Lettura.SpeakCompleted, AddressOf SintesiVocale_SpeakCompleted
        If Leggi.Text = "Leggi" Then
            fineLettura.Visible = True
            Leggi.Text = "Pausa"
            ' The voice is applied on each start, so a new SpeechSynthesizer picks up the current
            ' selection.
            Lettura.SelectVoice(SelezionaVoce.SelectedItem.ToString())
            ' Selected-row mode reads the row stored in memory_row_color. All-rows mode starts
            ' from righe_in_lettura, which SpeakCompleted later advances.
            If RigaSelezionata.Checked Then righe_da_leggere(memory_row_color)
            If RigaTutte.Checked Then righe_da_leggere(righe_in_lettura)
            ' The five combo boxes stay disabled while reading and are re-enabled on every path
            ' that ends it.
            ComboBox1.Enabled = False
            ComboBox2.Enabled = False
            ComboBox3.Enabled = False
            ComboBox4.Enabled = False
            ComboBox5.Enabled = False
        ElseIf Leggi.Text = "Pausa" Then
            Lettura.Pause()
            Leggi.Text = "Continua"
        ElseIf Leggi.Text = "Continua" Then
            Lettura.Resume()
            Leggi.Text = "Pausa"
        End If
    End Sub
    ''' <summary>
    ''' Called when Lettura finishes an utterance. In selected-row mode it just resets the UI. In
    ''' all-rows mode it moves to the next row, or ends the cycle once past the last data row.
    ''' </summary>
    Private Sub SintesiVocale_SpeakCompleted(sender As Object, e As SpeakCompletedEventArgs)

        Try
            If RigaSelezionata.Checked Then
                Leggi.Text = "Leggi"
                fineLettura.Visible = False
                ComboBox1.Enabled = True
                ComboBox2.Enabled = True
                ComboBox3.Enabled = True
                ComboBox4.Enabled = True
                ComboBox5.Enabled = True
            End If
            If RigaTutte.Checked Then
                righe_in_lettura += 1
                ' The bound is Count - 1, which skips the final grid row. With 4 rows, rows 0 to 2
                ' are read; after row 2 the counter is 3, and reading stops.
                If righe_in_lettura < DataGridView1.Rows.Count - 1 Then
                    righe_da_leggere(righe_in_lettura)
                Else
                    ' The synthesizer is disposed and replaced, and the counter is reset to 0 so
                    ' the next full read starts at the top.
                    Lettura.Dispose()
                    fineLettura.Visible = False
                    righe_in_lettura = 0
                    ' The new instance has no SpeakCompleted handler until Leggi_Click attaches it
                    ' again.
                    Lettura = New SpeechSynthesizer
                    Leggi.Text = "Leggi"
                    ComboBox1.Enabled = True
                    ComboBox2.Enabled = True
                    ComboBox3.Enabled = True
                    ComboBox4.Enabled = True
                    ComboBox5.Enabled = True

                End If
            End If
        Catch ex As Exception
            ' Any exception while advancing is shown to the user rather than propagated out of the
            ' event.
            MessageBox.Show("Errore: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Stops reading in either mode by disposing Lettura, then resets the counter, caption and
    ''' combo boxes the same way as a completed full read.
    ''' </summary>
    Private Sub fineLettura_Click(sender As Object, e As EventArgs) Handles fineLettura.Click
        Lettura.Dispose()
        fineLettura.Visible = False
        righe_in_lettura = 0
        Lettura = New SpeechSynthesizer
        Leggi.Text = "Leggi"
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        ComboBox4.Enabled = True
        ComboBox5.Enabled = True
    End Sub
End Class
