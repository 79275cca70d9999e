' Fills a policy grid with fixed sample rows chosen by five filter combo boxes, then totals the
' premiums and derives commission figures that it shows in labels. Each filter's change handler
' runs the same sequence: rebuild the rows with dati_di_prova, recompute totals with
' calcolo_importi_datagridview, select the first cell, then call cella_corrente. The totals parse
' the amount text exactly as the rows are built (for example "€ 1.250,00"). Both routines treat
' the grid's last row as the empty new-entry row and leave it out. Changing the company filter
' also refills the code filter with the codes that go with that company.
Partial Public Class Tabulato_Titoli

    ''' <summary>
    ''' Year filter changed: runs the shared rebuild sequence.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged

        ' The rebuild runs only once the grid has more than 15 columns, because each added row
        ' fills cells 0 to 14 and the totals read cells 12 and 14. Changes that arrive while the
        ' grid has 15 or fewer columns do nothing.
        If DataGridView1.ColumnCount > 15 Then
            dati_di_prova()
            calcolo_importi_datagridview()
            ' Rows(0) exists even when no data was added, because the new-entry row stays in
            ' place; in that case it is that row's cell that gets selected.
            DataGridView1.Rows(0).Cells(0).Selected = True
            ' memory_row_color is reset only when at least one data row sits above the new-entry
            ' row.
            If DataGridView1.Rows.Count > 1 Then
                memory_row_color = 0
            End If

            cella_corrente()
        End If

    End Sub

    ''' <summary>
    ''' Month filter changed: the same guarded rebuild sequence as the year filter.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged

        If DataGridView1.ColumnCount > 15 Then
            dati_di_prova()
            calcolo_importi_datagridview()
            DataGridView1.Rows(0).Cells(0).Selected = True
            If DataGridView1.Rows.Count > 1 Then
                memory_row_color = 0
            End If

            cella_corrente()
        End If

    End Sub

    ''' <summary>
    ''' Company filter changed: first refills the code list so that it matches the company, then
    ''' rebuilds.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' The list is cleared every time. A company text that matches none of the four branches
        ' leaves the code list empty, and then no code test in dati_di_prova can pass except
        ' through "Tutte".
        ComboBox2.Items.Clear()

        ' "Tutte" offers every code plus "Tutte" itself. Each named company offers only its own
        ' code and preselects it, so the code filter cannot contradict the company filter.
        If ComboBox1.Text = "Tutte" Then
            ComboBox2.Items.Add("Tutte")
            ComboBox2.Items.Add("399")
            ComboBox2.Items.Add("751")
            ComboBox2.Items.Add("983")

            ComboBox2.Text = "Tutte"
        ElseIf ComboBox1.Text = "ARIX" Then
            ComboBox2.Items.Add("751")
            ComboBox2.Text = "751"
        ElseIf ComboBox1.Text = "RDI" Then
            ComboBox2.Items.Add("399")
            ComboBox2.Text = "399"
        ElseIf ComboBox1.Text = "Nuova" Then
            ComboBox2.Items.Add("983")
            ComboBox2.Text = "983"
        End If

        ' With the grid ready, the rebuild and totals run here and then again in the block below,
        ' so the grid ends in the same state either way.
        If DataGridView1.ColumnCount > 15 Then
            dati_di_prova()
            calcolo_importi_datagridview()
        End If

        If DataGridView1.ColumnCount > 15 Then
            dati_di_prova()
            calcolo_importi_datagridview()
            DataGridView1.Rows(0).Cells(0).Selected = True
            If DataGridView1.Rows.Count > 1 Then
                memory_row_color = 0
            End If

            cella_corrente()
        End If


    End Sub

    ''' <summary>
    ''' Code filter changed: the same guarded rebuild sequence.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        If DataGridView1.ColumnCount > 15 Then
            dati_di_prova()
            calcolo_importi_datagridview()
            DataGridView1.Rows(0).Cells(0).Selected = True
            If DataGridView1.Rows.Count > 1 Then
                memory_row_color = 0
            End If

            cella_corrente()
        End If


    End Sub

    ''' <summary>
    ''' Intermediary filter changed: the same guarded rebuild sequence.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged

        If DataGridView1.ColumnCount > 15 Then
            dati_di_prova()
            calcolo_importi_datagridview()
            DataGridView1.Rows(0).Cells(0).Selected = True
            If DataGridView1.Rows.Count > 1 Then
                memory_row_color = 0
            End If

            cella_corrente()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the grid rows from hard-coded sample data. A row is added only when each of the
    ''' five filters is either its catch-all value ("Tutti"/"Tutte") or equals that row's year,
    ''' month, company, code or intermediary.
    ''' </summary>
    Private Sub dati_di_prova()

        Dim icona_pdf As Image = My.Resources.pdf
        Dim icona_nopdf As Image = My.Resources.nopdf


        ' For the "Subagente" login, the intermediary filter is forced to one fixed entry and
        ' disabled before any filtering, so that login only ever sees that intermediary's rows.
        If login = "Subagente" Then
            ComboBox5.Text = "Giuseppe Social Obvivo"
            ComboBox5.Enabled = False
        End If

        With DataGridView1

            ' The link starts hidden on each rebuild. It becomes visible only for the August data,
            ' and only for a login other than "Subagente".
            LinkLabel1.Visible = False

            ' Every call starts from an empty grid, so the filters always select from the full
            ' sample set and never from the previous result.
            .Rows.Clear()

            ' Sample rows exist only for year "2020"; any other year leaves the grid empty and
            ' leads to the "no due dates" message below.
            If ComboBox3.Text = "2020" Then

                If ComboBox4.Text = "Tutti" Or ComboBox4.Text = "Agosto" Then

                    If login = "Subagente" Then
                        LinkLabel1.Visible = False
                    Else
                        LinkLabel1.Visible = True
                    End If

                    ' Each Rows.Add passes 15 values in column order. Cell 4 is the sort key, cell
                    ' 12 is the euro amount text that calcolo_importi_datagridview parses, and
                    ' cell 14 takes the PDF or no-PDF icon.
                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "RDI") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "399") Then

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Agenzia" Then
                            .Rows.Add("RDI", "399", "Agenzia", "Quietanza", "Rossetti Paolo", "01000PN", "Autovettura", "TG289GC", True, "01/08/2020", "Annuale", "01/08/2021", "€ 1.250,00", "", icona_pdf)
                        End If

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Group S.R.L." Then
                            .Rows.Add("RDI", "399", "Giuseppe Group S.R.L.", "Polizza Nuova", "Verdini Carlo", "02.19.2134N", "Casa", "", True, "12/08/2020", "Annuale", "12/08/2021", "€ 357,50", "", icona_pdf)
                        End If

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Social Obvivo" Then
                            .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Polizza Sostituente", "Lazzo Andrea", "H101PPU10", "Infortuni", "", False, "14/08/2020", "Annuale", "14/08/2021", "€ 853,30", "", icona_pdf)
                            .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Quietanza", "Bianconi Luca", "1254K", "Ufficio", "", False, "15/08/2020", "Semestrale", "15/02/2021", "€ 297,70", "", icona_pdf)
                            .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Polizza Nuova", "Condominio Lascito", "19759C", "Fabbricato(i)", "Via Felicis, 8", True, "18/08/2020", "Annuale", "18/08/2021", "€ 900,50", "", icona_pdf)
                        End If

                    End If

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "ARIX") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "751") Then

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Agenzia" Then
                            .Rows.Add("ARIX", "751", "Agenzia", "Polizza Sostituente", "Zuzzurellone Marco", "385008Q", "Motociclo", "TG289GC", True, "30/08/2020", "Semestrale", "30/02/2021", "€ 285,55", "", icona_nopdf)
                            .Rows.Add("ARIX", "751", "Agenzia", "Quietanza", "Sognatrice Mariella", "145876325B", "Autovettura", "TS555955", True, "13/08/2020", "Annuale", "13/08/2021", "€ 318,00", "", icona_pdf)
                            .Rows.Add("ARIX", "751", "Agenzia", "Appendice", "Stupenda Costanza", "85.1485220Y", "Autovettura", "FG98541", False, "24/08/2020", "Semestrale", "24/02/2021", "€ 925,00", "", icona_pdf)
                        End If

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Group S.R.L." Then
                            .Rows.Add("ARIX", "751", "Giuseppe Group S.R.L.", "Polizza Nuova", "Neroni Stefano", "MN104.590", "Autocarro", "FB785OO", True, "15/08/2020", "Annuale", "15/08/2021", "€ 510,50", "", icona_nopdf)
                        End If

                    End If

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "Nuova") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "983") Then

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Group S.R.L." Then
                            .Rows.Add("Nuova", "983", "Giuseppe Group S.R.L.", "Polizza Nuova", "Traguardo Domenico", "T0154985", "Infortuni", "", True, "28/08/2020", "Annuale", "28/08/2021", "€ 515,00", "", icona_nopdf)
                        End If

                        If ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Social Obvivo" Then
                            .Rows.Add("Nuova", "983", "Giuseppe Social Obvivo", "Quietanza", "Canterino Michele", "10.251.013", "Motorino", "TA39900", False, "21/08/2020", "Semestrale", "21/02/2021", "€ 315,00", "", icona_nopdf)
                            .Rows.Add("Nuova", "983", "Giuseppe Social Obvivo", "Polizza Nuova", "Condominio Moschito", "184527M", "Fabbricato(i)", "Via Canalis", True, "18/08/2020", "Annuale", "18/08/2021", "€ 700,10", "", icona_nopdf)
                            .Rows.Add("Nuova", "983", "Giuseppe Social Obvivo", "Quietanza", "Cambiante Susanna", "968745U", "Autovettura", "XM779O", True, "31/08/2020", "Semestrale", "31/02/2021", "€ 1.593,50", "", icona_nopdf)
                        End If

                    End If

                End If

                ' With month "Tutti", the August, September and October blocks all run, so the
                ' same policies can appear once for each month.
                If ComboBox4.Text = "Tutti" Or ComboBox4.Text = "Settembre" Then

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "RDI") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "399") And (ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Social Obvivo") Then
                        .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Polizza Sostituente", "Lazzo Andrea", "H101PPU10", "Infortuni", "", False, "14/09/2020", "Annuale", "14/09/2021", "€ 853,30", "", icona_nopdf)
                        .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Polizza Nuova", "Verdini Carlo", "02.19.2134N", "Casa", "", True, "12/09/2020", "Annuale", "12/09/2021", "€ 357,50", "", icona_nopdf)
                        .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Quietanza", "Bianconi Luca", "1254K", "Ufficio", "", False, "15/09/2020", "Semestrale", "15/03/2021", "€ 297,70", "", icona_nopdf)
                    End If

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "ARIX") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "751") And (ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Agenzia") Then
                        .Rows.Add("ARIX", "751", "Agenzia", "Quietanza", "Sognatrice Mariella", "145876325B", "Autovettura", "TS555955", True, "13/09/2020", "Annuale", "13/09/2021", "€ 318,00", "", icona_nopdf)
                    End If

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "Nuova") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "983") And (ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Social Obvivo") Then
                        .Rows.Add("Nuova", "983", "Giuseppe Social Obvivo", "Polizza Nuova", "Condominio Moschito", "184527M", "Fabbricato(i)", "Via Canalis", True, "18/09/2020", "Annuale", "18/09/2021", "€ 700,10", "", icona_nopdf)
                    End If

                End If

                If ComboBox4.Text = "Tutti" Or ComboBox4.Text = "Ottobre" Then

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "RDI") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "399") And (ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Social Obvivo") Then
                        .Rows.Add("RDI", "399", "Giuseppe Social Obvivo", "Quietanza", "Rossetti Paolo", "01000PN", "Autovettura", "TG289GC", True, "01/10/2020", "Annuale", "01/10/2021", "€ 1.250,00", "", icona_nopdf)
                    End If

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "ARIX") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "751") And (ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Group S.R.L.") Then
                        .Rows.Add("ARIX", "751", "Giuseppe Group S.R.L.", "Polizza Nuova", "Neroni Stefano", "MN104.590", "Autocarro", "FB785OO", True, "15/10/2020", "Annuale", "15/10/2021", "€ 510,50", "", icona_nopdf)
                    End If

                    If (ComboBox1.Text = "Tutte" Or ComboBox1.Text = "Nuova") And (ComboBox2.Text = "Tutte" Or ComboBox2.Text = "983") And (ComboBox5.Text = "Tutti" Or ComboBox5.Text = "Giuseppe Social Obvivo") Then
                        .Rows.Add("Nuova", "983", "Giuseppe Social Obvivo", "Quietanza", "Canterino Michele", "10.251.013", "Motorino", "TA39900", False, "21/10/2020", "Semestrale", "21/04/2021", "€ 315,00", "", icona_pdf)
                    End If

                End If

            End If

            ' A row count of 1 means only the new-entry row is left. The groups and the Leggi
            ' button are then disabled, and a message reports that there are no due dates.
            If .RowCount = 1 Then
                GroupBox3.Enabled = False
                GroupBox4.Enabled = False
                GroupBox5.Enabled = False
                Leggi.Enabled = False
                MsgBox("Non risultano scadenze nel mese selezionato", MsgBoxStyle.Information, "Obvivo - Titoli")
            Else
                ' Rows are sorted ascending by column 4, so the display order does not depend on
                ' the order of the Add calls.
                .Sort(DataGridView1.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
                GroupBox3.Enabled = True
                GroupBox4.Enabled = True
                GroupBox5.Enabled = True
                Leggi.Enabled = True
            End If


        End With

    End Sub

    ''' <summary>
    ''' Gives the new-entry row the no-PDF icon in cell 14, so that image cell has an image before
    ''' the user types anything.
    ''' </summary>
    Private Sub DataGridView1_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView1.DefaultValuesNeeded

        e.Row.Cells(14).Value = My.Resources.nopdf

    End Sub

    ''' <summary>
    ''' Switches the period input between the two date pickers with their labels (range mode) and
    ''' the month combo with Label6. Only visibility changes here; the grid is not rebuilt.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

        If RadioButton2.Checked = True Then
            Dal.Visible = True
            Al.Visible = True
            DateTimePicker1.Visible = True
            DateTimePicker2.Visible = True

            Label6.Visible = False
            ComboBox4.Visible = False

        Else
            Dal.Visible = False
            Al.Visible = False
            DateTimePicker1.Visible = False
            DateTimePicker2.Visible = False

            Label6.Visible = True
            ComboBox4.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Sums the premium text of every data row and derives commission figures from the sum, writing
    ''' each figure to a label through sistema_importo. Worked example with one "€ 1.250,00" row:
    ''' sum1 = 1250; sum2 = round(1250 / 1.23 * 8.5 / 100, 2) = 86.38; sum3 = round(86.38 * 0.6) =
    ''' 52; sum4 = round(52 * 0.115) = 6; net = 86.38 - 52 - 6 = 28.38.
    ''' </summary>
    Private Sub calcolo_importi_datagridview()

        Dim arr As String()
        Dim arr1 As String()
        Dim ctr As Integer
        Dim ctr1 As Integer
        Dim ris As String
        Dim ris1 As String
        Dim ris2 As String
        Dim ris3 As String
        Dim ris4 As String


        Dim sum1 As Double
        With DataGridView1
            sum1 = 0
            ' The loop stops at Count - 2, so it skips the last row, which is the new-entry row
            ' with no amount. With no data rows the loop does not run and every total is 0.
            For ctr = 0 To .Rows.Count - 2
                ' Splitting on "€" puts the number text in arr(1). A cell without a "€" gives a
                ' one-element array, and arr(1) then throws.
                arr = .Rows(ctr).Cells(12).Value.ToString.Split("€")

                If arr(1).IndexOf(".") > -1 Then
                    arr1 = arr(1).Split(".")
                    ctr1 = 0
                    ris = ""
                    Do While ctr1 < arr1.Length
                        ris = ris & arr1(ctr1)
                        ctr1 = ctr1 + 1
                    Loop
                Else
                    ris = arr(1)
                End If

                sum1 = sum1 + Convert.ToDouble(ris)
            Next
        End With

        ris1 = sistema_importo(sum1.ToString)

        Totale_Premio.Text = "Totale Premi: € " & ris1

        'Calcolo Provvigioni Previste
        Dim sum2 As Double
        ' Gross commission is 8.5% of the premium after dividing by 1.23, rounded to 2 decimals.
        sum2 = Math.Round(((sum1 / 1.23) * 8.5) / 100, 2)
        ris2 = sistema_importo(sum2.ToString)

        Provvigioni_Previste.Text = "Provvigioni Lorde Previste: € " & ris2

        'Calcolo provvigioni da elargire Subagenti
        Dim sum3 As Double
        ' Math.Round with no digit count rounds to a whole number using banker's rounding, so the
        ' intermediaries' 60% share and the 11.5% withholding below are whole euros, while sum2
        ' keeps its cents.
        sum3 = Math.Round((sum2 * 60) / 100)
        ris3 = sistema_importo(sum3.ToString)

        'Provvigioni da elargire Subagenti
        Provvigioni_Subagenti.Text = "Provvigioni da Elargire agli Intermediari: € " & ris3

        'Calcolo ritenuta d'acconto
        Dim sum4 As Double
        sum4 = Math.Round((sum3 * 11.5) / 100)
        ris4 = sistema_importo(sum4.ToString)

        'Provvigioni ritenuta d'acconto da elargire
        Ritenuta_d_acconto.Text = "Totale ritenute d'acconto previste: € " & ris4


        Dim sum5 As Double
        ' The net figure is left unrounded, so it keeps any cents carried from sum2, as in 86.38 -
        ' 52 - 6 = 28.38.
        sum5 = sum2 - sum3 - sum4

        Dim ris5 As String
        ris5 = sistema_importo(sum5.ToString)

        Totale_Netto.Text = "Totale Provvigioni Nette: € " & ris5


        Dim totale_titoli As String
        ' The title count is the row count minus the new-entry row. It goes through
        ' sistema_importo, and only the text before the first comma of the result is kept for the
        ' label.
        totale_titoli = sistema_importo(DataGridView1.Rows.Count - 1)
        Dim arr6 As String()
        arr6 = totale_titoli.Split(",")
        NumeroTitoli.Text = "Totale Numero Titoli: " & arr6(0)


    End Sub

End Class
