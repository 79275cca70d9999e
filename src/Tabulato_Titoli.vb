' Builds a grid of titoli in Load with 19 columns in a fixed order, and shows one row at a time in
' a panel of text boxes. cella_corrente takes the row at memory_row_color, clamps it to the last
' row, makes it current and green, and copies each cell through valore_cella, which turns empty
' values into "---". The panel reads cells by position, so the columns must exist before the month
' handler is first run. A SpeechSynthesizer supplies the voice names listed in SelezionaVoce.
' Closing the form runs the same handler as the fineLettura button.
Imports System.Speech.Synthesis

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Tabulato_Titoli
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form release its handle and controls even if disposing the
        ' component container throws.
        Try
            ' The container is disposed only on an explicit Dispose, not from a finalizer, and
            ' only when the designer created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Contraente1 receives column 4 (Contraente) of the row cella_corrente shows, through
    ''' valore_cella.
    ''' </summary>
    Friend WithEvents Contraente1 As System.Windows.Forms.TextBox
    Friend WithEvents Contraente As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents NumeroTitoli As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IncollaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiaImpostazioniColoriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Riepilogo_Dati As System.Windows.Forms.TabPage
    Friend WithEvents Dati_Polizza As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Anagrafica_Cliente As System.Windows.Forms.TabPage
    Friend WithEvents Numero_Polizza As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents SalvaModifiche As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Numero_Polizza1 receives column 5 (Numero Polizza) of the shown row.
    ''' </summary>
    Friend WithEvents Numero_Polizza1 As System.Windows.Forms.TextBox
    Friend WithEvents Tipo_Titolo2 As System.Windows.Forms.TextBox
    Friend WithEvents Tipo_Titolo As System.Windows.Forms.Label
    Friend WithEvents Agenzia2 As System.Windows.Forms.TextBox
    Friend WithEvents Agenzia As System.Windows.Forms.Label
    Friend WithEvents Compagnia2 As System.Windows.Forms.TextBox
    Friend WithEvents Compagnia As System.Windows.Forms.Label
    Friend WithEvents Incassata2 As System.Windows.Forms.TextBox
    Friend WithEvents Incassata As System.Windows.Forms.Label
    Friend WithEvents Premio1 As System.Windows.Forms.TextBox
    Friend WithEvents Premio As System.Windows.Forms.Label
    Friend WithEvents Stornata2 As System.Windows.Forms.TextBox
    Friend WithEvents Stornata As System.Windows.Forms.Label
    Friend WithEvents RestituitainAgenzia2 As System.Windows.Forms.TextBox
    Friend WithEvents RestituitainAgenzia As System.Windows.Forms.Label
    Friend WithEvents Dal As System.Windows.Forms.Label
    Friend WithEvents Al As System.Windows.Forms.Label
    Friend WithEvents Totale_Premio As System.Windows.Forms.Label
    Friend WithEvents CopiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Totale_Netto As System.Windows.Forms.Label
    Friend WithEvents Ritenuta_d_acconto As System.Windows.Forms.Label
    Friend WithEvents Provvigioni_Previste As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Provvigioni_Subagenti As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InviaEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InviaSMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampaLetteraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Annulla As System.Windows.Forms.Button
    Friend WithEvents Invia As System.Windows.Forms.Button
    Friend WithEvents Annulla1 As System.Windows.Forms.Button
    Friend WithEvents ScadenzaRata As System.Windows.Forms.Label
    Friend WithEvents ScadenzaContrattuale As System.Windows.Forms.Label
    Friend WithEvents ScadenzaContratto As System.Windows.Forms.Label
    Friend WithEvents Frazionamento As System.Windows.Forms.Label
    Friend WithEvents BeneAssicurato As System.Windows.Forms.Label
    Friend WithEvents IdBeneAssicurato As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' The panel fields suffixed 2, such as ScadenzaRata2, are the ones cella_corrente fills; the
    ''' combo boxes and date pickers suffixed 1 beside them are not touched by it.
    ''' </summary>
    Friend WithEvents ScadenzaRata2 As System.Windows.Forms.TextBox
    Friend WithEvents ScadenzaContratto1 As System.Windows.Forms.ComboBox
    Friend WithEvents ScadenzaContratto2 As System.Windows.Forms.TextBox
    Friend WithEvents MotivoNonIncassabile As System.Windows.Forms.Label
    Friend WithEvents MotivoNonIncassabile2 As System.Windows.Forms.TextBox
    Friend WithEvents MotivoNonIncassabile1 As System.Windows.Forms.ComboBox
    Friend WithEvents IdBeneAssicurato1 As System.Windows.Forms.TextBox
    Friend WithEvents BeneAssicurato2 As System.Windows.Forms.TextBox
    Friend WithEvents Frazionamento2 As System.Windows.Forms.TextBox
    Friend WithEvents ScadenzaContrattuale2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RigaSelezionata As System.Windows.Forms.RadioButton
    Friend WithEvents RigaTutte As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Frazionamento1 As System.Windows.Forms.ComboBox
    Friend WithEvents Leggi As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents fineLettura As System.Windows.Forms.Button
    Friend WithEvents SelezionaVoce As System.Windows.Forms.ListBox
    Friend WithEvents CambiaImpostazioniColonneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Note As System.Windows.Forms.Label
    Friend WithEvents Intermediario As System.Windows.Forms.Label
    Friend WithEvents Note1 As System.Windows.Forms.TextBox
    Friend WithEvents Intermediario2 As System.Windows.Forms.TextBox
    Friend WithEvents BeneAssicurato1 As System.Windows.Forms.ComboBox
    Friend WithEvents Intermediario1 As System.Windows.Forms.ComboBox
    Friend WithEvents Tipo_Titolo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Compagnia1 As System.Windows.Forms.ComboBox
    Friend WithEvents Agenzia1 As System.Windows.Forms.ComboBox
    Friend WithEvents Stornata1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RestituitainAgenzia1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ScadenzaContrattuale1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Incassata1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ScadenzaRata1 As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' Read once, while this form is being constructed. Because strings are immutable, later edits
    ''' to that text box do not change this value. The Accesso form's text box must exist before
    ''' Tabulato_Titoli is created.
    ''' </summary>
    Dim login As String = Accesso.Login_Text.Text
    ''' <summary>
    ''' Index of the row cella_corrente shows. It starts at 0, and values beyond the last row are
    ''' clamped there.
    ''' </summary>
    Dim memory_row_color As Integer
    Dim memory_cell_color As Integer
    Dim stoParlando As Integer = 0
    ''' <summary>
    ''' Load lists the voices installed for this synthesizer, and the Closed handler ends any
    ''' reading through fineLettura_Click.
    ''' </summary>
    Dim Lettura As New SpeechSynthesizer
    Dim righe_in_lettura As Integer = 0
    WithEvents txtNumeric As New DataGridViewTextBoxEditingControl

    ''' <summary>
    ''' Field initializers, including login and Lettura, run before InitializeComponent, so the
    ''' controls do not exist yet when they run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens on the demo's month, August 2020. Year and month are set while the grid has no
    ''' columns, so their handlers load nothing yet; the 19 columns the code reads by index come
    ''' next, then the rows, the totals and the first row, as the filter handlers load them.
    ''' </summary>
    Private Sub Tabulato_Titoli_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboBox3.Text = "2020"
        ComboBox4.Text = "Agosto"

        With DataGridView1

            ' Mono sizes the new columns against the new-row placeholder's missing cells, so the
            ' automatic sizing waits until all the columns are there.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            ' Clearing first leaves only the columns added below. Their order fixes the indices 0
            ' to 18 that cella_corrente reads. For example, index 8 is the check box column and
            ' index 14 is the image column.
            .Columns.Clear()

            ' The name and header overload adds a text box column. Its Name is the key for lookups
            ' by column name.
            .Columns.Add("Compagnia", "Compagnia")
            .Columns.Add("Agenzia", "Agenzia")
            .Columns.Add("Intermediario", "Intermediario")
            .Columns.Add("Tipo Titolo", "Tipo Titolo")
            .Columns.Add("Contraente", "Contraente")
            .Columns.Add("Numero Polizza", "Numero Polizza")
            .Columns.Add("Bene Assicurato", "Bene Assicurato")
            .Columns.Add("Identificativo", "Identificativo")
            ' Index 8 holds a Boolean. cella_corrente turns "True" into "Si" and "False" into
            ' "No", and shows "---" when the cell has no value.
            .Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "Scadenza Contrattuale", .HeaderText = "Scadenza Contrattuale"})
            .Columns.Add("Scadenza Rata", "Scadenza Rata")
            .Columns.Add("Frazionamento", "Frazionamento")
            ' Index 11, "Scadenza Prossima Rata", is the column cella_corrente copies into
            ' ScadenzaContrattuale2.
            .Columns.Add("Scadenza Prossima Rata", "Scadenza Prossima Rata")
            .Columns.Add("Premio", "Premio")
            .Columns.Add("Note", "Note")
            ' Index 14 holds images, so cella_corrente copies no text from it into the panel.
            .Columns.Add(New DataGridViewImageColumn With {.Name = "Documenti", .HeaderText = "Documenti"})
            .Columns.Add("Incassata", "Incassata")
            .Columns.Add("Restituita in Agenzia", "Restituita in Agenzia")
            .Columns.Add("Stornata", "Stornata")
            .Columns.Add("Motivo Non Incassabile", "Motivo Non Incassabile")
            ' Switching to AllCells now sizes every column to its header and content in one pass.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            .ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Azure
            ' With header visual styles on, WinForms ignores the header BackColor set above.
            ' Turning them off lets the Azure background and the centred bold font show.
            .EnableHeadersVisualStyles = False
            .RowsDefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Regular)

        End With

        ' Leggi_Click reads the selected voice, so the first one is selected.
        For Each voce As InstalledVoice In Lettura.GetInstalledVoices()
            ' Names are added in the order GetInstalledVoices returns them, so index 0 is the
            ' first installed voice.
            SelezionaVoce.Items.Add(voce.VoiceInfo.Name)
        Next
        ' With no installed voices the list stays empty, and setting index 0 throws
        ' ArgumentOutOfRangeException, ending Load at this point.
        SelezionaVoce.SelectedIndex = 0

        ' The handler is called directly, as the selection event would call it, so it runs again
        ' now that the columns exist. The same sender and empty arguments are passed.
        ComboBox4_SelectedIndexChanged(ComboBox4, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Any reading in progress ends with the list.
    ''' </summary>
    Private Sub Tabulato_Titoli_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Passing the button and EventArgs.Empty runs the same path as a click on fineLettura.
        fineLettura_Click(fineLettura, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Shows the row memory_row_color in the Riepilogo Dati panel and highlights it. An empty cell
    ''' shows "---", the placeholder every editor tests for. With an empty list the new-row
    ''' placeholder is shown, all "---".
    ''' </summary>
    Private Sub cella_corrente()

        ' Math.Min clamps an index past the end to the last row. For example, with three data rows
        ' plus the new-row placeholder, Count is 4, so a memory_row_color of 7 shows row 3, the
        ' placeholder. A negative value, or a grid with no rows at all, gives an index below 0,
        ' and Rows throws.
        With DataGridView1.Rows(Math.Min(memory_row_color, DataGridView1.Rows.Count - 1))

            ' The row shown is the one Salva and the documents window use, so it becomes the
            ' grid's current row. The new-row placeholder is shown but neither coloured nor current.
            If Not .IsNewRow Then
                ' The colours go on the row's own DefaultCellStyle. Nothing here restores the
                ' colours of a row highlighted earlier.
                .DefaultCellStyle.BackColor = Color.Green
                .DefaultCellStyle.ForeColor = Color.White
                ' Setting CurrentCell moves the selection and scrolls the row into view. The check
                ' skips the assignment when the row is already current, so the current-cell events
                ' are not raised again.
                If DataGridView1.CurrentRow Is Nothing OrElse DataGridView1.CurrentRow.Index <> .Index Then DataGridView1.CurrentCell = .Cells(0)
            End If

            ' Each panel field takes the cell at the position Load gave its column. Every value
            ' goes through valore_cella, so an empty cell shows "---" rather than a blank.
            Compagnia2.Text = valore_cella(.Cells(0))
            Agenzia2.Text = valore_cella(.Cells(1))
            Intermediario2.Text = valore_cella(.Cells(2))
            Tipo_Titolo2.Text = valore_cella(.Cells(3))
            Contraente1.Text = valore_cella(.Cells(4))
            Numero_Polizza1.Text = valore_cella(.Cells(5))
            BeneAssicurato2.Text = valore_cella(.Cells(6))
            IdBeneAssicurato1.Text = valore_cella(.Cells(7))
            ' Boolean.ToString gives "True" or "False". A check box cell that was never set holds
            ' Nothing, so valore_cella returns "---" and the third branch runs.
            If valore_cella(.Cells(8)) = "True" Then
                ScadenzaContratto2.Text = "Si"
            ElseIf valore_cella(.Cells(8)) = "False" Then
                ScadenzaContratto2.Text = "No"
            Else
                ScadenzaContratto2.Text = "---"
            End If
            ScadenzaRata2.Text = valore_cella(.Cells(9))
            Frazionamento2.Text = valore_cella(.Cells(10))
            ' Index 11 is "Scadenza Prossima Rata", while the check box at index 8 feeds
            ' ScadenzaContratto2 above.
            ScadenzaContrattuale2.Text = valore_cella(.Cells(11))
            Premio1.Text = valore_cella(.Cells(12))
            Note1.Text = valore_cella(.Cells(13))
            ' Index 14, the Documenti image column, is skipped, so the indices jump from 13 to 15.
            Incassata2.Text = valore_cella(.Cells(15))
            RestituitainAgenzia2.Text = valore_cella(.Cells(16))
            Stornata2.Text = valore_cella(.Cells(17))
            MotivoNonIncassabile2.Text = valore_cella(.Cells(18))

        End With

    End Sub

    ''' <summary>
    ''' Turns a cell value into display text, with "---" for anything empty. DBNull.Value.ToString
    ''' returns an empty string, so DBNull also becomes "---". Other values use their ToString in
    ''' the current culture; for example, the Double 150.5 shows as "150,5" under an Italian
    ''' culture.
    ''' </summary>
    Private Function valore_cella(cella As DataGridViewCell) As String
        ' OrElse stops before ToString when Value is Nothing, so a null cell cannot throw here.
        If cella.Value Is Nothing OrElse cella.Value.ToString = "" Then Return "---"
        Return cella.Value.ToString
    End Function

End Class
