' Turns one row of DataGridView1, a record of an insurance title, into one Italian sentence that
' is spoken aloud. righe_da_leggere reads cells 0 to 18 by fixed position and builds one labelled
' phrase per column. Dates are day/month/year strings split on "/" and spoken through
' leggimese_data and leggianno_data, and the premium goes through leggi_importo_con_centesimi. The
' phrases are then joined with "..." and handed to Lettura.SpeakAsync. The only shared state is
' the grid and Lettura, and nothing is kept between calls, so the cell indexes are a fixed
' contract with the grid's column layout.
Partial Public Class Tabulato_Titoli

#Region "lettura delle righe"
    ''' <summary>
    ''' Reads the row at index riga and speaks it. Each block below fills one string variable; the
    ''' final concatenation fixes the order in which they are heard.
    ''' </summary>
    Private Sub righe_da_leggere(ByVal riga As Integer)

        ' An index past the last row does nothing, so a caller can step beyond the end of the grid
        ' without an error.
        If riga < DataGridView1.Rows.Count Then

            'INDICO LA COMPAGNIA DEL TITOLO
            Dim nome_compagnia As String
            ' Only the three listed company codes produce a phrase. Any other value leaves
            ' nome_compagnia as Nothing, which the final & joins as an empty piece between
            ' separators.
            If DataGridView1.Rows(riga).Cells(0).Value.ToString = "ARIX" Then
                nome_compagnia = "Compagnia: arics"
            End If
            If DataGridView1.Rows(riga).Cells(0).Value.ToString = "RDI" Then
                nome_compagnia = "Compagnia: erre di i"
            End If
            If DataGridView1.Rows(riga).Cells(0).Value.ToString = "Nuova" Then
                nome_compagnia = "Compagnia: Nuova"
            End If

            'INDICO L'AGENZIA PROPRIETARIA DEL TITOLO
            Dim codice_agenzia As String
            ' Optional cells follow the same pattern from here on: an empty cell leaves its
            ' variable Nothing, so that piece is silent but its "..." separators are still spoken
            ' around it.
            If DataGridView1.Rows(riga).Cells(1).Value <> "" Then
                codice_agenzia = "Codice dell'Agenzia di riferimento:" & DataGridView1.Rows(riga).Cells(1).Value.ToString
            End If

            'INDICO L'INTERMEDIARIO PROPRIETARIO DEL TITOLO
            Dim intermediario As String
            If DataGridView1.Rows(riga).Cells(2).Value <> "" Then
                intermediario = "Appartiene all'intermediario:" & DataGridView1.Rows(riga).Cells(2).Value.ToString
            End If

            'INDICO IL NOME DELL'ASSICURAZIONE
            Dim tipo_assicurazione As String
            If DataGridView1.Rows(riga).Cells(3).Value <> "" Then
                tipo_assicurazione = "Il titolo è una:" & DataGridView1.Rows(riga).Cells(3).Value.ToString
            End If

            'INDICO IL CONTRAENTE 
            Dim tipo_contraente As String
            If DataGridView1.Rows(riga).Cells(4).Value <> "" Then
                tipo_contraente = "Il contraente è:" & DataGridView1.Rows(riga).Cells(4).Value.ToString
            End If

            'INDICO IL NUMERO DI POLIZZA
            Dim numero_di_polizza As String
            If DataGridView1.Rows(riga).Cells(5).Value <> "" Then
                numero_di_polizza = "Il numero di polizza è:" & DataGridView1.Rows(riga).Cells(5).Value.ToString
            End If

            'INDICO IL BENE ASSICURATO
            Dim bene_assicurato As String
            If DataGridView1.Rows(riga).Cells(6).Value <> "" Then
                bene_assicurato = "Il Bene Assicurato è:" & DataGridView1.Rows(riga).Cells(6).Value.ToString
            End If

            'INDICO LA TARGA DELL'AUTO ASSICURATA
            Dim targa As String
            ' Cell 7 holds a plate or an identifier, depending on the kind of insured item in cell
            ' 6. For the three vehicle kinds it is read as a plate.
            If DataGridView1.Rows(riga).Cells(7).Value <> "" And (DataGridView1.Rows(riga).Cells(6).Value.ToString = "Autovettura" Or DataGridView1.Rows(riga).Cells(6).Value.ToString = "Autocarro" Or
            DataGridView1.Rows(riga).Cells(6).Value.ToString = "Motorino") Then
                targa = "Targato:" & DataGridView1.Rows(riga).Cells(7).Value.ToString
            End If

            'INDICO L'ID DEL FABBRICATO
            If DataGridView1.Rows(riga).Cells(7).Value <> "" And DataGridView1.Rows(riga).Cells(6).Value.ToString = "Fabbricato(i)" Then
                ' The same targa variable is reused for a building's identifier. Because cell 6
                ' cannot match both checks, only one phrase is ever set.
                targa = "Identificato come:" & DataGridView1.Rows(riga).Cells(7).Value.ToString
            End If

            'INDICO SE E' UNA SCADENZA DI RATA O UNA SCADENZA CONTRATTUALE
            Dim scadenza_contrattuale As String
            ' The flag is compared as text, so only a value whose ToString gives exactly "True",
            ' such as a Boolean True from a checkbox column, counts as a contractual expiry.
            ' Anything else, including empty, is read as an instalment expiry.
            If DataGridView1.Rows(riga).Cells(8).Value.ToString = "True" Then
                scadenza_contrattuale = "è una scadenza contrattuale"
            Else
                scadenza_contrattuale = "è una scadenza di rata"
            End If

            'INDICO LA SCADENZA DELLA RATA
            Dim scadenza_rata As String
            Dim parole_data_scadenza() As String
            Dim mese_lettura As String
            Dim anno_lettura As String
            If DataGridView1.Rows(riga).Cells(9).Value.ToString <> "" Then
                parole_data_scadenza = DataGridView1.Rows(riga).Cells(9).Value.ToString.Split("/")
                ' A non-empty date needs at least three "/"-separated parts, because index 2 is
                ' read. For example, "15/03/2024" passes "15", "03" and the preposition "il" for
                ' the day and month words, and "2024" for the year.
                mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "il")
                anno_lettura = leggianno_data(parole_data_scadenza(2))
                scadenza_rata = "la rata scade:" & mese_lettura & anno_lettura
            End If

            'INDICO IL FRAZIONAMENTO DELLA RATA
            Dim frazionamento As String
            ' Frazionamento is always read, without an emptiness check, so an empty cell still
            ' produces the label with nothing after it.
            frazionamento = "il frazionamento è:" & DataGridView1.Rows(riga).Cells(10).Value.ToString

            'INDICO LA SCADENZA DELLA RATA FUTURA
            Dim scadenza_rata_futura As String
            If DataGridView1.Rows(riga).Cells(11).Value.ToString <> "" Then
                parole_data_scadenza = DataGridView1.Rows(riga).Cells(11).Value.ToString.Split("/")
                mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "il")
                anno_lettura = leggianno_data(parole_data_scadenza(2))
                scadenza_rata_futura = "la rata futura scadrà:" & mese_lettura & anno_lettura
            End If

            'INDICO IL PREMIO DA PAGARE
            Dim premio As String
            ' The premium is always read, and its text must contain a comma for
            ' leggi_importo_con_centesimi to find the cents part.
            premio = "Il premio da pagare è pari ha:" + leggi_importo_con_centesimi(DataGridView1.Rows(riga).Cells(12).Value.ToString)

            'INDICO LE NOTE EVENTUALI
            Dim note As String
            If DataGridView1.Rows(riga).Cells(13).Value.ToString <> "" Then
                note = "bisogna tenere presente che " & DataGridView1.Rows(riga).Cells(13).Value.ToString
            End If

            'INDICO LO STATO DEL TITOLO
            Dim stato_del_titolo As String
            ' Cell 15 is the cash-in date and cell 17 the reversal date. The four branches cover
            ' each combination of present and absent dates, and cell 16 adds where the title has
            ' been.
            If DataGridView1.Rows(riga).Cells(15).Value <> "" And DataGridView1.Rows(riga).Cells(17).Value = "" Then
                'E' MANCANTE DATA STORNO
                parole_data_scadenza = DataGridView1.Rows(riga).Cells(15).Value.ToString.Split("/")
                mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "il")
                anno_lettura = leggianno_data(parole_data_scadenza(2))
                stato_del_titolo = "il titolo è stato incassato:" & mese_lettura & anno_lettura
            ElseIf DataGridView1.Rows(riga).Cells(15).Value = "" And DataGridView1.Rows(riga).Cells(17).Value <> "" Then
                'è MANCANTE DATA INCASSO
                parole_data_scadenza = DataGridView1.Rows(riga).Cells(17).Value.ToString.Split("/")
                mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "il")
                anno_lettura = leggianno_data(parole_data_scadenza(2))
                stato_del_titolo = "il titolo è stato stornato:" & mese_lettura & anno_lettura
            ElseIf DataGridView1.Rows(riga).Cells(15).Value = "" And DataGridView1.Rows(riga).Cells(17).Value = "" Then
                'AMBEDUE MANCANTI
                If DataGridView1.Rows(riga).Cells(16).Value <> "" Then
                    parole_data_scadenza = DataGridView1.Rows(riga).Cells(16).Value.ToString.Split("/")
                    ' The cell 16 date is read with "dal" instead of "il", so it is spoken as the
                    ' date the title has been in the agency since.
                    mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "dal")
                    anno_lettura = leggianno_data(parole_data_scadenza(2))
                    stato_del_titolo = "il titolo non è stato ancora né incassato né stornato e si trova in agenzia:" & mese_lettura & anno_lettura
                Else
                    ' With no dates at all, an intermediary of "Agenzia" means the agency holds
                    ' the title itself, so nothing is said about a return from an intermediary.
                    If DataGridView1.Rows(riga).Cells(2).Value = "Agenzia" Then
                        stato_del_titolo = "il titolo non è stato ancora né incassato né stornato"
                    Else
                        stato_del_titolo = "il titolo non è stato ancora né incassato né stornato e non risulta essere stato restituito dall'intermediario"
                    End If
                End If
            ElseIf DataGridView1.Rows(riga).Cells(15).Value <> "" And DataGridView1.Rows(riga).Cells(17).Value <> "" Then
                'SONO PRESENTI AMBEDUE LE DATE
                Dim data1() As String = DataGridView1.Rows(riga).Cells(15).Value.ToString.Split("/")
                Dim data2() As String = DataGridView1.Rows(riga).Cells(17).Value.ToString.Split("/")
                ' The order of the two events is found by comparing year, then month, then day as
                ' integers. For example, cash-in 20/05/2023 against reversal 10/05/2023 gives
                ' equal year and month, then 20 > 10, so the title was reversed first and cashed
                ' in afterwards.
                If data1.Length = 3 And data2.Length = 3 Then
                    If CInt(data1(2)) > CInt(data2(2)) Then
                        'PRIMA USCITO POI INCASSATO
                        stato_del_titolo = "il titolo è stato prima stornato e successivamento incassato"
                    ElseIf CInt(data1(2)) < CInt(data2(2)) Then
                        'PRIMA INCASSATO POI USCITO
                        stato_del_titolo = "il titolo è stato prima incassato e successivamento stornato"
                    ElseIf CInt(data1(2)) = CInt(data2(2)) Then
                        'STESSO ANNO
                        If CInt(data1(1)) > CInt(data2(1)) Then
                            'PRIMA USCITO POI INCASSATO
                            stato_del_titolo = "il titolo è stato prima stornato e successivamento incassato"
                        ElseIf CInt(data1(1)) < CInt(data2(1)) Then
                            'PRIMA INCASSATO POI USCITO
                            stato_del_titolo = "il titolo è stato prima incassato e successivamento stornato"
                        ElseIf CInt(data1(1)) = CInt(data2(1)) Then
                            ' STESSO GIORNO E MESE
                            If CInt(data1(0)) > CInt(data2(0)) Then
                                'PRIMA USCITO POI INCASSATO
                                stato_del_titolo = "il titolo è stato prima stornato e successivamento incassato"
                            ElseIf CInt(data1(0)) < CInt(data2(0)) Then
                                'PRIMA INCASSATO POI USCITO
                                stato_del_titolo = "il titolo è stato prima incassato e successivamento stornato"
                            ElseIf CInt(data1(0)) = CInt(data2(0)) Then
                                'NELLO STESSO GIORNO E MESE E ANNO
                                stato_del_titolo = "il titolo è stato contestualmente incassato e poi stornato"
                            End If
                        End If
                    Else
                        stato_del_titolo = "il titolo non è stato ancora né incassato né stornato e non risulta essere stato restituito dall'intermediario"
                    End If
                End If

                ' After the ordering phrase, both exact dates are appended, cash-in first and then
                ' reversal, whatever order was found above.
                parole_data_scadenza = DataGridView1.Rows(riga).Cells(15).Value.ToString.Split("/")
                mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "il")
                anno_lettura = leggianno_data(parole_data_scadenza(2))
                stato_del_titolo = stato_del_titolo & " e precisamente è stato incassato:" & mese_lettura & anno_lettura

                parole_data_scadenza = DataGridView1.Rows(riga).Cells(17).Value.ToString.Split("/")
                mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "il")
                anno_lettura = leggianno_data(parole_data_scadenza(2))
                stato_del_titolo = stato_del_titolo & " ed è stato stornato:" & mese_lettura & anno_lettura

                ' When a cell 16 date also exists, its wording depends on cell 2 in the same way
                ' as in the no-dates case: "rimasto in agenzia" for the agency, otherwise returned
                ' by the intermediary.
                If DataGridView1.Rows(riga).Cells(16).Value <> "" Then
                    parole_data_scadenza = DataGridView1.Rows(riga).Cells(16).Value.ToString.Split("/")
                    mese_lettura = leggimese_data(parole_data_scadenza(0), parole_data_scadenza(1), "dal")
                    anno_lettura = leggianno_data(parole_data_scadenza(2))
                    If CStr(DataGridView1.Rows(riga).Cells(2).Value) = "Agenzia" Then
                        stato_del_titolo = stato_del_titolo & " ed è rimasto in agenzia:" & mese_lettura & anno_lettura
                    Else
                        stato_del_titolo = stato_del_titolo & " ed è stato restituito dall'intermediario:" & mese_lettura & anno_lettura
                    End If
                End If
            End If

            'INDICO SE IL TITOLO E' INCASSABILE
            Dim gestione_titolo As String
            ' Cell 18 holds the reason text. When it is present, the title is announced as not
            ' cashable for that reason.
            If DataGridView1.Rows(riga).Cells(18).Value <> "" Then
                gestione_titolo = "non è incassabile perché " & CStr(DataGridView1.Rows(riga).Cells(18).Value)
            End If

            'INCOLLO I DATI ED ASCOLTO
            Dim pagamento_titolo As String
            ' Fixed order of the sixteen pieces. Empty pieces still keep their "..." separators,
            ' so the speech pauses are the same for every row.
            pagamento_titolo = nome_compagnia & "..." & codice_agenzia & "..." & intermediario & "..." & tipo_assicurazione & "..." & tipo_contraente & "..." & numero_di_polizza & "..." & bene_assicurato & "..." & targa & "..." & scadenza_contrattuale & "..." & scadenza_rata & "..." & frazionamento & "..." & scadenza_rata_futura & "..." & premio & "..." & note & "..." & stato_del_titolo & "..." & gestione_titolo
            ' The whole record is spoken as a single utterance.
            Lettura.SpeakAsync(pagamento_titolo)

        End If
    End Sub
#End Region

#Region "leggere se e' presente il centesimo"
    ''' <summary>
    ''' Splits an amount such as "120,05" at the comma into units and cents. Cents "00" to "09" are
    ''' spoken as words, so "120,05" becomes "120" followed by "e cinque centesimi". Any other cents
    ''' text is inserted as it stands between " e " and "centesimi". The input must contain a comma,
    ''' because parole(1) is read in every case.
    ''' </summary>
    Private Function leggi_importo_con_centesimi(ByVal valore)
        Dim parole() As String
        Dim centesimo As String
        parole = valore.ToString.Split(",")
        If parole(1) = "00" Then
            centesimo = "e zero centesimi"
        ElseIf parole(1) = "01" Then
            centesimo = "e un centesimo"
        ElseIf parole(1) = "02" Then
            centesimo = "e due centesimi"
        ElseIf parole(1) = "03" Then
            centesimo = "e tre centesimi"
        ElseIf parole(1) = "04" Then
            centesimo = "e quattro centesimi"
        ElseIf parole(1) = "05" Then
            centesimo = "e cinque centesimi"
        ElseIf parole(1) = "06" Then
            centesimo = "e sei centesimi"
        ElseIf parole(1) = "07" Then
            centesimo = "e sette centesimi"
        ElseIf parole(1) = "08" Then
            centesimo = "e otto centesimi"
        ElseIf parole(1) = "09" Then
            centesimo = "e nove centesimi"
        Else
            centesimo = " e " & parole(1) & "centesimi"
        End If
        Return parole(0) & centesimo
    End Function
#End Region

End Class
