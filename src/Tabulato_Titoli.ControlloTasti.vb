' Restricts and reformats keyboard input on the form. While the premium box has a yellow
' background, its text is rewritten as a euro amount with dot-grouped thousands and two decimals.
' The instalment due-date box and selected grid columns accept only digits plus a separator that
' depends on the column. Tab or arrow keys in the grid move focus on to the next control. Grid
' filtering takes two steps: EditingControlShowing binds the cell's text editor to txtNumeric, and
' txtNumeric's KeyPress handler then chooses the allowed characters by the current column.
Partial Public Class Tabulato_Titoli


#Region "Controllo del Premio"

    Private Sub Premio1_TextChanged(sender As Object, e As EventArgs) Handles Premio1.TextChanged

        Dim premio As String
        Dim premio_euro As String
        Dim premio_cent As String
        Dim premio_suddiviso_punti() As String
        Dim premio_totale As String
        Dim premio_definitivo As String

        ' Reformatting runs only while the box is yellow. With any other background the typed text
        ' is left untouched.
        If Premio1.BackColor = Color.Yellow Then

            If Premio1.Text.IndexOf("€") > -1 Then

                ' The "€" is dropped wherever it stands, before or after the number.
                premio = Trim(Premio1.Text.Replace("€", ""))

            Else

                premio = Trim(Premio1.Text)

            End If

            ' Only the first two comma-separated pieces are used, so anything after a second comma
            ' is discarded. Without a comma the cents default to "00".
            If premio.IndexOf(",") > -1 Then

                Dim array_premio() As String = premio.Split(",")

                premio_euro = array_premio(0)
                premio_cent = array_premio(1)

            Else

                premio_euro = premio
                premio_cent = "00"

            End If

            ' Dots in the euro part are treated as thousands separators and removed. So "12.34"
            ' becomes "1234" and is later shown as "1.234,00", not as a decimal.
            If premio_euro.IndexOf(".") > -1 Then

                premio_suddiviso_punti = premio_euro.Split(".")

                For i = 0 To premio_suddiviso_punti.Length - 1

                    ' premio_totale starts as Nothing, which & treats as an empty string, so the
                    ' first piece is appended without a leading value.
                    premio_totale = premio_totale & Trim(premio_suddiviso_punti(i))

                Next

            Else

                premio_totale = premio_euro

            End If


            ' Each branch groups the characters in threes from the right. For example, "1234567"
            ' (7 characters) gives "1.234.567". Lengths 0 to 3 and lengths above 15 stay
            ' ungrouped. The length counts every character, including any non-digit still in the
            ' text.
            If premio_totale.Length >= 0 And premio_totale.Length <= 3 Then

                premio_definitivo = premio_totale

            ElseIf premio_totale.Length = 4 Then

                premio_definitivo = premio_totale(0) & "." & premio_totale(1) & premio_totale(2) & premio_totale(3)

            ElseIf premio_totale.Length = 5 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & "." & premio_totale(2) & premio_totale(3) & premio_totale(4)

            ElseIf premio_totale.Length = 6 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & premio_totale(2) & "." & premio_totale(3) & premio_totale(4) & premio_totale(5)

            ElseIf premio_totale.Length = 7 Then

                premio_definitivo = premio_totale(0) & "." & premio_totale(1) & premio_totale(2) & premio_totale(3) & "." & premio_totale(4) & premio_totale(5) & premio_totale(6)

            ElseIf premio_totale.Length = 8 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & "." & premio_totale(2) & premio_totale(3) & premio_totale(4) & "." & premio_totale(5) & premio_totale(6) & premio_totale(7)

            ElseIf premio_totale.Length = 9 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & premio_totale(2) & "." & premio_totale(3) & premio_totale(4) & premio_totale(5) & "." & premio_totale(6) & premio_totale(7) & premio_totale(8)

            ElseIf premio_totale.Length = 10 Then

                premio_definitivo = premio_totale(0) & "." & premio_totale(1) & premio_totale(2) & premio_totale(3) & "." & premio_totale(4) & premio_totale(5) & premio_totale(6) & "." & premio_totale(7) & premio_totale(8) & premio_totale(9)

            ElseIf premio_totale.Length = 11 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & "." & premio_totale(2) & premio_totale(3) & premio_totale(4) & "." & premio_totale(5) & premio_totale(6) & premio_totale(7) & "." & premio_totale(8) & premio_totale(9) & premio_totale(10)

            ElseIf premio_totale.Length = 12 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & premio_totale(2) & "." & premio_totale(3) & premio_totale(4) & premio_totale(5) & "." & premio_totale(6) & premio_totale(7) & premio_totale(8) & "." & premio_totale(9) & premio_totale(10) & premio_totale(11)

            ElseIf premio_totale.Length = 13 Then

                premio_definitivo = premio_totale(0) & "." & premio_totale(1) & premio_totale(2) & premio_totale(3) & "." & premio_totale(4) & premio_totale(5) & premio_totale(6) & "." & premio_totale(7) & premio_totale(8) & premio_totale(9) & "." & premio_totale(10) & premio_totale(11) & premio_totale(12)

            ElseIf premio_totale.Length = 14 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & "." & premio_totale(2) & premio_totale(3) & premio_totale(4) & "." & premio_totale(5) & premio_totale(6) & premio_totale(7) & "." & premio_totale(8) & premio_totale(9) & premio_totale(10) & "." & premio_totale(11) & premio_totale(12) & premio_totale(13)

            ElseIf premio_totale.Length = 15 Then

                premio_definitivo = premio_totale(0) & premio_totale(1) & premio_totale(2) & "." & premio_totale(3) & premio_totale(4) & premio_totale(5) & "." & premio_totale(6) & premio_totale(7) & premio_totale(8) & "." & premio_totale(9) & premio_totale(10) & premio_totale(11) & "." & premio_totale(12) & premio_totale(13) & premio_totale(14)

            Else

                premio_definitivo = premio_totale


            End If


            ' The cents are forced to exactly two characters: "5" becomes "50" and "567" becomes
            ' "56".
            If premio_cent.Length = 0 Then

                premio_cent = "00"

            ElseIf premio_cent.Length = 1 Then

                premio_cent = premio_cent & "0"

            ElseIf premio_cent.Length > 2 Then

                premio_cent = premio_cent(0) & premio_cent(1)

            End If


            ' For example, "1234567,5" ends as "€ 1.234.567,50". The caret is then placed three
            ' characters from the end, just before the comma, so further typing goes into the euro
            ' part.
            Premio1.Text = "€ " + premio_definitivo + "," + premio_cent
            Premio1.SelectionStart = Premio1.TextLength - 3
        End If

    End Sub

#End Region

#Region "Controllo Scadenza Rate"

    ''' <summary>
    ''' Suppresses every key except digits, "/" and backspace by setting Handled, so the due date
    ''' can only be typed with numbers and slashes.
    ''' </summary>
    Private Sub ScadenzaRata1_Keypress(sender As Object, e As KeyPressEventArgs) Handles ScadenzaRata1.KeyPress

        Dim values As String() = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "/"}
        Dim cont As Integer = 0
        Dim flag As Integer = 0

        cont = 0

        ' flag ends at 0 only when KeyChar matches an entry, because a match exits the loop before
        ' a later mismatch can set flag back to 1.
        Do While cont < values.Length
            If e.KeyChar.ToString <> values(cont) Then
                flag = 1
            Else
                flag = 0
                Exit Do
            End If
            cont += 1
        Loop

        ' Backspace (character code 8, the same value as Keys.Back) is let through so the user can
        ' still delete.
        If Asc(e.KeyChar) = Keys.Back Then
            flag = 0
        End If

        If flag = 1 Then
            e.Handled = True
        End If

    End Sub


    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        With DataGridView1
            ' Columns 0, 1, 2, 3, 6, 10 and 18 are skipped, so this step does not bind their
            ' editor to txtNumeric. The cast expects the editor of every other column to be a text
            ' box editing control.
            If .CurrentCell.ColumnIndex <> 0 And .CurrentCell.ColumnIndex <> 1 And .CurrentCell.ColumnIndex <> 2 And .CurrentCell.ColumnIndex <> 3 And .CurrentCell.ColumnIndex <> 6 And .CurrentCell.ColumnIndex <> 10 And .CurrentCell.ColumnIndex <> 18 Then
                txtNumeric = CType(e.Control, DataGridViewTextBoxEditingControl)
            End If
        End With
    End Sub


    Private Sub txtNumeric_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtNumeric.KeyPress
        Dim flag As Integer = 0

        With DataGridView1

            ' The column index read through the cell in row memory_row_color is the current cell's
            ' column index, and memory_row_color must be a valid row index. Column 8 is not
            ' filtered at all.
            If .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex <> 8 Then

                ' Slots 10 and 11 start empty. A one-character KeyChar never equals "", so a slot
                ' left empty never allows a key.
                Dim values As String() = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "", ""}

                ' Columns 9, 11, 15, 16 and 17 accept digits and "/".
                If .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex = 9 Or .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex = 11 Or .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex = 15 Or .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex = 16 Or .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex = 17 Then
                    values(10) = "/"
                    flag = 1
                End If

                ' Column 12 accepts digits, "." and ",". In any column not listed here, flag stays
                ' 0 and every key passes.
                If .Rows(memory_row_color).Cells(.CurrentCell.ColumnIndex).ColumnIndex = 12 Then
                    values(10) = "."
                    values(11) = ","
                    flag = 1
                End If

                If flag = 1 Then

                    Dim cont_cifre As Integer = 0
                    Dim flag_cifre As Integer = 0

                    cont_cifre = 0

                    Do While cont_cifre < values.Length
                        If e.KeyChar.ToString <> values(cont_cifre) Then
                            flag_cifre = 1
                        Else
                            flag_cifre = 0
                            Exit Do
                        End If
                        cont_cifre += 1
                    Loop

                    If Asc(e.KeyChar) = Keys.Back Then
                        flag_cifre = 0
                    End If

                    If flag_cifre = 1 Then
                        e.Handled = True
                    End If

                    flag = 0

                End If

            End If

        End With

    End Sub


    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        ' Tab and the arrow keys move focus to the next tab-stop control after the grid. The
        ' search goes forward, includes nested controls and wraps at the end of the tab order.
        ' e.Handled is not set here.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Me.SelectNextControl(DataGridView1, True, True, True, True)
        End If

    End Sub

#End Region

End Class
