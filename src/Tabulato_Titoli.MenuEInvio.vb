' Handles the titles window's grid, menus and filter fields, plus a helper that turns a number
' into text with dot-grouped thousands and a two-digit comma fraction. Most menu commands, and the
' final send button, only show the warning from messaggio. Choosing email, SMS or letter adds a
' checkbox column at index 19, shown first, and reveals Annulla and Invia; eliminacolonna20 undoes
' this, and each send command removes an earlier such column before adding its own. Filter fields
' use "---" as the empty placeholder, and clicking a display control ending in 2 swaps in its
' editable counterpart ending in 1.
Partial Public Class Tabulato_Titoli

    ''' <summary>
    ''' The value's text is split at the first comma or, failing that, at the first dot, into
    ''' integer and fraction parts. A value with neither separator gets the fraction "00". Only the
    ''' first two split pieces are used, so any text after a second separator is dropped.
    ''' </summary>
    Private Function sistema_importo(ByVal valore As Object)

        Dim ris1 As String
        Dim ris2 As String
        Dim segno As String = ""
        If valore.ToString.IndexOf(",") > -1 Then
            Dim vetimp() As String = valore.ToString.Split(",")
            ris1 = vetimp(0)
            ris2 = vetimp(1)
        ElseIf valore.ToString.IndexOf(".") > -1 Then
            Dim vetimp() As String = valore.ToString.Split(".")
            ris1 = vetimp(0)
            ris2 = vetimp(1)
        Else
            ris1 = valore.ToString
            ris2 = "00"
        End If
        ' A minus sign is set aside, so that only the digits are grouped.
        If ris1.StartsWith("-") Then
            segno = "-"
            ris1 = ris1.Substring(1)
        End If

        ' Integer parts of 4 to 22 digits get a dot before each group of three counted from the
        ' right, and the first group holds the 1 to 3 leftover digits. Shorter or longer parts are
        ' left as they are. Example: 1234567.5 gives ris1 "1234567" (length 7), which becomes
        ' "1.234.567", and ris2 "5".
        If ris1.Length = 4 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3)
        ElseIf ris1.Length = 5 Then
            ris1 = ris1(0) & ris1(1) & "." & ris1(2) & ris1(3) & ris1(4)
        ElseIf ris1.Length = 6 Then
            ris1 = ris1(0) & ris1(1) & ris1(2) & "." & ris1(3) & ris1(4) & ris1(5)
        ElseIf ris1.Length = 7 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3) & "." & ris1(4) & ris1(5) & ris1(6)
        ElseIf ris1.Length = 8 Then
            ris1 = ris1(0) & ris1(1) & "." & ris1(2) & ris1(3) & ris1(4) & "." & ris1(5) & ris1(6) & ris1(7)
        ElseIf ris1.Length = 9 Then
            ris1 = ris1(0) & ris1(1) & ris1(2) & "." & ris1(3) & ris1(4) & ris1(5) & "." & ris1(6) & ris1(7) & ris1(8)
        ElseIf ris1.Length = 10 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3) & "." & ris1(4) & ris1(5) & ris1(6) & "." & ris1(7) & ris1(8) & ris1(9)
        ElseIf ris1.Length = 11 Then
            ris1 = ris1(0) & ris1(1) & "." & ris1(2) & ris1(3) & ris1(4) & "." & ris1(5) & ris1(6) & ris1(7) & "." & ris1(8) & ris1(9) & ris1(10)
        ElseIf ris1.Length = 12 Then
            ris1 = ris1(0) & ris1(1) & ris1(2) & "." & ris1(3) & ris1(4) & ris1(5) & "." & ris1(6) & ris1(7) & ris1(8) & "." & ris1(9) & ris1(10) & ris1(11)
        ElseIf ris1.Length = 13 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3) & "." & ris1(4) & ris1(5) & ris1(6) & "." & ris1(7) & ris1(8) & ris1(9) & "." & ris1(10) & ris1(11) & ris1(12)
        ElseIf ris1.Length = 14 Then
            ris1 = ris1(0) & ris1(1) & "." & ris1(2) & ris1(3) & ris1(4) & "." & ris1(5) & ris1(6) & ris1(7) & "." & ris1(8) & ris1(9) & ris1(10) & "." & ris1(11) & ris1(12) & ris1(13)
        ElseIf ris1.Length = 15 Then
            ris1 = ris1(0) & ris1(1) & ris1(2) & "." & ris1(3) & ris1(4) & ris1(5) & "." & ris1(6) & ris1(7) & ris1(8) & "." & ris1(9) & ris1(10) & ris1(11) & "." & ris1(12) & ris1(13) & ris1(14)
        ElseIf ris1.Length = 16 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3) & "." & ris1(4) & ris1(5) & ris1(6) & "." & ris1(7) & ris1(8) & ris1(9) & "." & ris1(10) & ris1(11) & ris1(12) & "." & ris1(13) & ris1(14) & ris1(15)
        ElseIf ris1.Length = 17 Then
            ris1 = ris1(0) & ris1(1) & "." & ris1(2) & ris1(3) & ris1(4) & "." & ris1(5) & ris1(6) & ris1(7) & "." & ris1(8) & ris1(9) & ris1(10) & "." & ris1(11) & ris1(12) & ris1(13) & "." & ris1(14) & ris1(15) & ris1(16)
        ElseIf ris1.Length = 18 Then
            ris1 = ris1(0) & ris1(1) & ris1(2) & "." & ris1(3) & ris1(4) & ris1(5) & "." & ris1(6) & ris1(7) & ris1(8) & "." & ris1(9) & ris1(10) & ris1(11) & "." & ris1(12) & ris1(13) & ris1(14) & "." & ris1(15) & ris1(16) & ris1(17)
        ElseIf ris1.Length = 19 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3) & "." & ris1(4) & ris1(5) & ris1(6) & "." & ris1(7) & ris1(8) & ris1(9) & "." & ris1(10) & ris1(11) & ris1(12) & "." & ris1(13) & ris1(14) & ris1(15) & "." & ris1(16) & ris1(17) & ris1(18)
        ElseIf ris1.Length = 20 Then
            ris1 = ris1(0) & ris1(1) & "." & ris1(2) & ris1(3) & ris1(4) & "." & ris1(5) & ris1(6) & ris1(7) & "." & ris1(8) & ris1(9) & ris1(10) & "." & ris1(11) & ris1(12) & ris1(13) & "." & ris1(14) & ris1(15) & ris1(16) & "." & ris1(17) & ris1(18) & ris1(19)
        ElseIf ris1.Length = 21 Then
            ris1 = ris1(0) & ris1(1) & ris1(2) & "." & ris1(3) & ris1(4) & ris1(5) & "." & ris1(6) & ris1(7) & ris1(8) & "." & ris1(9) & ris1(10) & ris1(11) & "." & ris1(12) & ris1(13) & ris1(14) & "." & ris1(15) & ris1(16) & ris1(17) & "." & ris1(18) & ris1(19) & ris1(20)
        ElseIf ris1.Length = 22 Then
            ris1 = ris1(0) & "." & ris1(1) & ris1(2) & ris1(3) & "." & ris1(4) & ris1(5) & ris1(6) & "." & ris1(7) & ris1(8) & ris1(9) & "." & ris1(10) & ris1(11) & ris1(12) & "." & ris1(13) & ris1(14) & ris1(15) & "." & ris1(16) & ris1(17) & ris1(18) & "." & ris1(19) & ris1(20) & ris1(21)
        End If
        ' A trailing separator leaves an empty fraction, which becomes "00". A single digit is
        ' padded on the right, so "5" reads as 50 hundredths. Longer fractions pass through
        ' untrimmed.
        If ris2.Length = 0 Then
            ris2 = "00"
        End If
        If ris2.Length = 1 Then
            ris2 = ris2 & "0"
        End If

        ' Completing the example gives "1.234.567,50". With a sign, -1234,5 comes out as
        ' "-1.234,50".
        Return segno & ris1 & "," & ris2
    End Function

    ''' <summary>
    ''' Warning shared by every command that has no behaviour yet, the Invia button included.
    ''' </summary>
    Private Sub messaggio()
        MsgBox("Funzionalità ancora non attiva", MsgBoxStyle.Exclamation, "Obvivo (Demo) - Tabulato Titoli")
    End Sub
    Private Sub CambiaImpostazioniColoriToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CambiaImpostazioniColoriToolStripMenuItem.Click
        messaggio()
    End Sub


    Private Sub CopiaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopiaToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub IncollaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IncollaToolStripMenuItem.Click
        messaggio()
    End Sub

    Private Sub CambiaImpostazioniColonneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CambiaImpostazioniColonneToolStripMenuItem.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Shown modally, so this window waits until that dialog closes.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Scadenza_Sospensioni.ShowDialog()
    End Sub
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A right click shows ContextMenuStrip1 twice: first placed against the grid at the click
        ' point, then again at the screen cursor position.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ContextMenuStrip1.Show(DataGridView1, e.Location)
            ContextMenuStrip1.Show(Cursor.Position)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left And e.RowIndex >= 0 Then
            With DataGridView1
                ' The previous row gets its plain colours back before the clicked one is shown.
                If memory_row_color < .Rows.Count Then
                    .Rows(memory_row_color).DefaultCellStyle.BackColor = Color.White
                    .Rows(memory_row_color).DefaultCellStyle.ForeColor = Color.Black
                End If
                ' Both fields are stored before cella_corrente runs, and the next click uses the
                ' row index to reset colours.
                memory_row_color = e.RowIndex
                memory_cell_color = e.ColumnIndex
                cella_corrente()
                ' A data row's document icon opens the documents window for that row. PDF reads
                ' the current row when it is built, so each click gets a new window.
                If e.ColumnIndex = 14 And Not .Rows(e.RowIndex).IsNewRow Then
                    Dim documenti As New PDF
                    documenti.Show()
                End If
            End With
        End If
    End Sub

    Private Sub InviaEmailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InviaEmailToolStripMenuItem.Click
        ' A count of 20 means a send column from an earlier choice is still present. Dropping it
        ' first brings the grid back to 19 columns, so invio's new column lands at index 19 and
        ' the choice switches instead of stacking.
        If DataGridView1.Columns.Count = 20 Then
            eliminacolonna20()
        End If
        invio("Email")
    End Sub

    Private Sub InviaSMSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InviaSMSToolStripMenuItem.Click
        ' Same reset as for email, before the SMS column is added.
        If DataGridView1.Columns.Count = 20 Then
            eliminacolonna20()
        End If
        invio("SMS")
    End Sub
    Private Sub StampaLetteraToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StampaLetteraToolStripMenuItem.Click
        ' Same reset again, before the letter column is added.
        If DataGridView1.Columns.Count = 20 Then
            eliminacolonna20()
        End If
        invio("Tramite Lettera")
    End Sub

    ''' <summary>
    ''' cosa is untyped and only joined into the header and the name, giving for example "Invio
    ''' Messaggi SMS a".
    ''' </summary>
    Private Sub invio(cosa)
        With DataGridView1
            Dim Column As New DataGridViewCheckBoxColumn
            Column.HeaderText = "Invio Messaggi " + cosa + " a"
            Column.Name = "Invio Messaggi " + cosa + " a"
            ' Mono would size it against rows that have no cell for it yet, so it keeps its width.
            Column.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .Columns.Add(Column)
            ' Columns(19) is the column just added only when the grid had 19 columns before the
            ' Add. DisplayIndex 0 moves it to the left edge on screen while its index stays 19,
            ' and eliminacolonna20 removes it by that index.
            .Columns(19).DisplayIndex = 0
        End With
        ' Both buttons stay visible until eliminacolonna20 hides them.
        Annulla.Visible = True
        Invia.Visible = True
    End Sub

    Private Sub Annulla_Click(sender As System.Object, e As System.EventArgs) Handles Annulla.Click
        eliminacolonna20()
    End Sub
    Private Sub eliminacolonna20()
        ' Removal goes by position, not by name, so whatever column sits at index 19 is the one
        ' removed.
        DataGridView1.Columns.RemoveAt(19)
        Annulla.Visible = False
        Invia.Visible = False
    End Sub

    ''' <summary>
    ''' The checked rows are not read here. The column stays until Annulla or another send choice
    ''' removes it.
    ''' </summary>
    Private Sub Invia_Click(sender As System.Object, e As System.EventArgs) Handles Invia.Click
        messaggio()
    End Sub

    ''' <summary>
    ''' Tipo_Titolo2 is hidden and the combo Tipo_Titolo1 is shown in its place, yellow while it is
    ''' open.
    ''' </summary>
    Private Sub Tipo_Titolo2_Click(sender As System.Object, e As System.EventArgs) Handles Tipo_Titolo2.Click
        Panel4.Visible = True
        Tipo_Titolo2.Visible = False
        With Tipo_Titolo1
            .Visible = True
            .BackColor = Color.Yellow
            ' Items are cleared before they are added, so repeated clicks never duplicate the four
            ' choices.
            .Items.Clear()
            .Items.Add("Quietanza")
            .Items.Add("Polizza Nuova")
            .Items.Add("Polizza Sostituente")
            .Items.Add("Appendice")
            ' "---" is the empty placeholder, so the combo opens blank. Otherwise the current
            ' value carries over.
            If Tipo_Titolo2.Text = "---" Then
                .Text = ""
            Else
                .Text = Tipo_Titolo2.Text
            End If
            ' The combo keeps its own X but takes the Y of Tipo_Titolo, which lines it up with
            ' that row.
            .Location = New Point(.Location.X, Tipo_Titolo.Location.Y)
            .Focus()
        End With
    End Sub
    ''' <summary>
    ''' Same swap for the company field, which offers three companies.
    ''' </summary>
    Private Sub Compagnia2_Click(sender As System.Object, e As System.EventArgs) Handles Compagnia2.Click
        Panel4.Visible = True
        Compagnia2.Visible = False
        With Compagnia1
            .Visible = True
            .BackColor = Color.Yellow
            .Items.Clear()
            .Items.Add("RDI")
            .Items.Add("ARIX")
            .Items.Add("Nuova")

            If Compagnia2.Text = "---" Then
                .Text = ""
            Else
                .Text = Compagnia2.Text
            End If
            .Location = New Point(.Location.X, Compagnia.Location.Y)
            .Focus()
        End With
    End Sub
    Private Sub Agenzia2_Click(sender As System.Object, e As System.EventArgs) Handles Agenzia2.Click
        Panel4.Visible = True
        Agenzia2.Visible = False
        With Agenzia1
            .Visible = True
            .BackColor = Color.Yellow
            .Items.Clear()
            ' The company is read from Compagnia1 while that combo is open, or else from
            ' Compagnia2, so the list follows the latest choice. Each company maps to one agency:
            ' RDI to 399, ARIX to 751 and Nuova to 983. Any other text leaves the list empty.
            If Compagnia1.Visible = True Then
                If Compagnia1.Text = "RDI" Then
                    .Items.Add("399")
                End If
                If Compagnia1.Text = "ARIX" Then
                    .Items.Add("751")
                End If
                If Compagnia1.Text = "Nuova" Then
                    .Items.Add("983")
                End If
            Else
                If Compagnia2.Text = "RDI" Then
                    .Items.Add("399")
                End If
                If Compagnia2.Text = "ARIX" Then
                    .Items.Add("751")
                End If
                If Compagnia2.Text = "Nuova" Then
                    .Items.Add("983")
                End If
            End If
            If Agenzia2.Text = "---" Then
                .Text = ""
            Else
                .Text = Agenzia2.Text
            End If
            .Location = New Point(.Location.X, Agenzia.Location.Y)
            .Focus()
        End With
    End Sub

    Private Sub Compagnia1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Compagnia1.SelectedIndexChanged
        ' While the agency is still shown by Agenzia2, its text is replaced and coloured Aqua,
        ' which differs from the yellow of opened fields. A company with no match leaves the old
        ' text in place.
        If Agenzia2.Visible = True Then
            If Compagnia1.Text = "RDI" Then
                Agenzia2.Text = "399"
            End If
            If Compagnia1.Text = "ARIX" Then
                Agenzia2.Text = "751"
            End If
            If Compagnia1.Text = "Nuova" Then
                Agenzia2.Text = "983"
            End If
            Agenzia2.BackColor = Color.Aqua
        Else
            ' Otherwise the open combo gets only the matching agency, selected at once. For
            ' example, choosing ARIX leaves just 751.
            Agenzia1.Items.Clear()
            If Compagnia1.Text = "RDI" Then
                Agenzia1.Items.Add("399")
                Agenzia1.Text = "399"
            End If
            If Compagnia1.Text = "ARIX" Then
                Agenzia1.Items.Add("751")
                Agenzia1.Text = "751"
            End If
            If Compagnia1.Text = "Nuova" Then
                Agenzia1.Items.Add("983")
                Agenzia1.Text = "983"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The policy number is edited in place: Panel4 is shown, the field turns yellow and the "---"
    ''' placeholder is cleared, while real text is left untouched.
    ''' </summary>
    Private Sub Numero_Polizza1_Click(sender As System.Object, e As System.EventArgs) Handles Numero_Polizza1.Click
        Panel4.Visible = True
        Numero_Polizza1.BackColor = Color.Yellow
        If Numero_Polizza1.Text = "---" Then
            Numero_Polizza1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same in-place handling as the policy number, for the contracting party field.
    ''' </summary>
    Private Sub Contraente1_Click(sender As System.Object, e As System.EventArgs) Handles Contraente1.Click
        Panel4.Visible = True
        Contraente1.BackColor = Color.Yellow
        If Contraente1.Text = "---" Then
            Contraente1.Text = ""
        End If
    End Sub

End Class
