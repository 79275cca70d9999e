''' <summary>
''' Lists policies with their suspension expiry dates in the first grid. Left-clicking a row
''' highlights it, shows its contract holder and policy number, and fills a second grid with contact
''' details for that policy. The two remembered indices link the click handler to the sort handler.
''' Each click first restores the previously marked row and cell, then marks the new ones and stores
''' their positions. Sorting finds the green row again so the stored row index stays valid.
''' Right-clicking the contact grid opens a menu whose items all show the same not-active notice.
''' </summary>
Public Class Scadenza_Sospensioni

    ''' <summary>
    ''' Index of the row currently painted green, read on the next click to undo the highlight and
    ''' to look up the policy number. As an Integer it starts at 0, so before any click it refers to
    ''' the first row.
    ''' </summary>
    Private memory_row_color As Integer
    ''' <summary>
    ''' Column index of the cell drawn bold with black selection colours, paired with
    ''' memory_row_color so that cell style can be undone later.
    ''' </summary>
    Private memory_cell_color As Integer

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick

        ' Only left clicks change the highlight; other buttons do nothing here.
        If e.Button = MouseButtons.Left Then

            ' Enlarges the form so the labels and the contact grid below the list become visible;
            ' the Closed handler sets the smaller height back.
            Me.Size = New Size(700, 463)

            With Me.DataGridView1

                If Me.memory_row_color.ToString <> "" Then

                    ' Resets the previous row and cell to the plain look before the new row is
                    ' marked, so only the latest clicked row stays green.
                    .Rows(Me.memory_row_color).DefaultCellStyle.BackColor = Color.White
                    .Rows(Me.memory_row_color).DefaultCellStyle.ForeColor = Color.Black
                    .Rows(Me.memory_row_color).DefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Regular)
                    .Rows(Me.memory_row_color).Cells(Me.memory_cell_color).Style.Font = New Font("Calibri", 10, FontStyle.Regular)
                    .Rows(Me.memory_row_color).Cells(Me.memory_cell_color).Style.SelectionBackColor = Color.Empty
                    .Rows(Me.memory_row_color).Cells(Me.memory_cell_color).Style.SelectionForeColor = Color.Empty

                End If

                .CurrentRow.DefaultCellStyle.BackColor = Color.Green
                .CurrentRow.DefaultCellStyle.ForeColor = Color.White
                ' Clearing the row selection lets the green row colour show instead of the default
                ' selection colours, while the clicked cell gets its own black selection colours.
                .CurrentRow.Selected = False
                .CurrentCell.Style.Font = New Font("Calibri", 10, FontStyle.Bold)
                .CurrentCell.Style.SelectionBackColor = Color.Black
                .CurrentCell.Style.SelectionForeColor = Color.White

                ' Saved after styling so the next click and the Sorted handler can find this row
                ' and cell again.
                Me.memory_row_color = .CurrentRow.Index
                Me.memory_cell_color = .CurrentCell.ColumnIndex

                With .CurrentRow

                    ' A placeholder new row carries no data, so the labels and contacts are left
                    ' as they were.
                    If Not .IsNewRow Then

                        ' Value is an Object, so this comparison is late-bound; a cell with no
                        ' value compares equal to the empty string and hides the label.
                        If .Cells(3).Value <> "" Then
                            Me.Contraente.Visible = True
                            Me.Contraente.Text = "Contraente: " & Trim(.Cells(3).Value.ToString)
                        Else
                            Me.Contraente.Text = "---"
                            Me.Contraente.Visible = False
                        End If

                        If .Cells(2).Value <> "" Then
                            Me.N_Polizza.Visible = True
                            Me.N_Polizza.Text = "N. Polizza: " & Trim(.Cells(2).Value.ToString)
                        Else
                            Me.N_Polizza.Visible = False
                            Me.N_Polizza.Text = "---"
                        End If

                        With Me.DataGridView2

                            .Visible = True

                            ' Columns are rebuilt on every click, so the contact grid has the same
                            ' layout whichever row was chosen.
                            .Columns.Clear()

                            .Columns.Add("Contatto Tramite", "Contatto Tramite")
                            .Columns.Add("Telefono", "Telefono")
                            .Columns.Add("Indirizzo", "Indirizzo")
                            .ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Bold)
                            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                            .ColumnHeadersDefaultCellStyle.BackColor = Color.Azure
                            .EnableHeadersVisualStyles = False
                            .RowsDefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Regular)

                            ' Contacts come from fixed rows chosen by the policy number in column
                            ' 2 of the highlighted row; a policy matching neither branch gets no
                            ' contact rows added.
                            If Me.DataGridView1.Rows(Me.memory_row_color).Cells(2).Value = "178952P" Then

                                .Rows.Clear()

                                .Rows.Add("Casa", "000-0000001", "Via Esempio 1 - 00100 - Roma(RM)")
                                .Rows.Add("Ufficio", "000-0000002", "Via Esempio 2 - 00100 - Roma(RM)")
                                ' Rows.Add fills cells from the left, so the mobile entry leaves
                                ' the address cell empty, and the email entry passes an empty
                                ' phone to reach the third column.
                                .Rows.Add("Cellulare", "+39000-0000003")
                                .Rows.Add("Email", "", "bianchimarco@posta.example")

                            ElseIf Me.DataGridView1.Rows(Me.memory_row_color).Cells(2).Value = "A999X888A" Then

                                .Rows.Clear()

                                .Rows.Add("Casa", "000-0000004", "Via Esempio 3 - 20100 - Milano(MI)")
                                .Rows.Add("Ufficio", "000-0000002", "Via Esempio 4 - 20100 - Milano(MI)")
                                .Rows.Add("Cellulare", "+39000-0000005")
                                .Rows.Add("Email", "", "verdiluca@posta.example")

                            End If

                        End With

                    End If

                End With

            End With

        End If

    End Sub
    Private Sub Scadenza_Sospensioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With Me.DataGridView1

            ' Columns are created in code, and the click handler relies on their order: index 2 is
            ' the policy number, 3 the contract holder and 4 the expiry.
            .Columns.Clear()

            .Columns.Add("Compagnia", "Compagnia")
            .Columns.Add("Agenzia", "Agenzia")
            .Columns.Add("Numero di Polizza", "Numero di Polizza")
            .Columns.Add("Contraente", "Contraente")
            .Columns.Add("Scadenza Sospensione", "Scadenza Sospensione")

            .Rows.Clear()

            .Rows.Add("RDI", "399", "178952P", "Bianchi Marco", "22/08/2020")
            .Rows.Add("ARIX", "751", "A999X888A", "Verdi Luca", "30/08/2020")

            .ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Azure
            .EnableHeadersVisualStyles = False
            .RowsDefaultCellStyle.Font = New Font("Calibri", 10, FontStyle.Regular)

            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Sorting ascending by the expiry column raises the Sorted event; at load no row is
            ' green yet, so the stored index stays unchanged.
            .Sort(.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

        End With

    End Sub
    ''' <summary>
    ''' Sorting moves the rows, so the stored index follows the highlighted row to its new place.
    ''' </summary>
    Private Sub DataGridView1_Sorted(sender As Object, e As EventArgs) Handles DataGridView1.Sorted
        For Each riga As DataGridViewRow In Me.DataGridView1.Rows
            ' Only the row index is updated; sorting reorders rows, not columns, so the stored
            ' cell column stays correct.
            If riga.DefaultCellStyle.BackColor = Color.Green Then Me.memory_row_color = riga.Index
        Next
    End Sub
    Private Sub Scadenza_Sospensioni_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' Returns the form to its compact height so the next opening starts without the detail
        ' area.
        Me.Size = New Size(700, 255)

    End Sub

    Private Sub messaggio()
        ' Shared by the three menu items so each shows the same not-active notice.
        MsgBox("Funzionalità ancora non attiva", MsgBoxStyle.Exclamation, "Obvivo (Demo) - Scadenza Sospensioni")
    End Sub

    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick

        ' Only right clicks on the contact grid open the context menu, whose items all lead to
        ' messaggio.
        If e.Button = MouseButtons.Right Then

            Me.ContextMenuStrip1.Show(Me.DataGridView1, e.Location)
            Me.ContextMenuStrip1.Show(System.Windows.Forms.Cursor.Position)

        End If


    End Sub
    Private Sub InviaEmailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InviaEmailToolStripMenuItem.Click
        messaggio()
    End Sub
    Private Sub InviaSMSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InviaSMSToolStripMenuItem.Click
        messaggio()
    End Sub
    Private Sub StampaLetteraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StampaLetteraToolStripMenuItem.Click
        messaggio()
    End Sub
End Class
