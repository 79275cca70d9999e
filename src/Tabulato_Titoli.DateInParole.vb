' Turns a day, a month and a year into Italian words, and filters what can be typed into the
' Premio1 control. leggimese_data builds one string from an article, the day in words and the
' month name. leggianno_data separately maps a year to words. Both compare the text form of their
' untyped arguments against fixed strings, so input that matches no entry passes through unchanged
' or drops out of the result. The key handler works on its own, rejecting every typed character
' except digits, ".", "," and backspace.
Partial Public Class Tabulato_Titoli

    ''' <summary>
    ''' Takes untyped arguments, so giorno, mese and articolo can be any object. Each is compared
    ''' through ToString against fixed strings, and the function returns the article, the day word
    ''' and the month name joined in that order. Day and month must arrive as two-digit, zero-padded
    ''' text such as "03" for a match. articolo is only recognised as exactly "il" or "dal".
    ''' </summary>
    Private Function leggimese_data(giorno, mese, articolo)
        Dim risultato As String
        Dim mese_lettera As String
        ' Stays Nothing when articolo is neither "il" nor "dal". The & operator treats Nothing as
        ' an empty string, so the result then starts straight with the day word.
        Dim articolo_lettera As String
        ' The day is matched as text, so "01" matches but "1", or an Integer 1 whose ToString is
        ' "1", falls through to the final Else branch. Every branch picks the article the same way
        ' except the ones for 08 and 11.
        If giorno.ToString = "01" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            ' Day 01 is read as the ordinal "primo", while every other day uses the cardinal
            ' number word.
            risultato = "primo"

        ElseIf giorno.ToString = "02" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "due"
        ElseIf giorno.ToString = "03" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "tre"
        ElseIf giorno.ToString = "04" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "quattro"
        ElseIf giorno.ToString = "05" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "cinque"
        ElseIf giorno.ToString = "06" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "sei"
        ElseIf giorno.ToString = "07" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "sette"
        ElseIf giorno.ToString = "08" Then

            ' "otto" starts with a vowel, so the article is elided. For example, ("08", "03",
            ' "il") gives "l'" & "otto" & "marzo" = "l'ottomarzo".
            If articolo.ToString = "il" Then
                articolo_lettera = "l'"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dall'"
            End If

            risultato = "otto"
        ElseIf giorno.ToString = "09" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "nove"
        ElseIf giorno.ToString = "10" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "dieci"
        ElseIf giorno.ToString = "11" Then

            ' The same elision applies to "undici", where "il" becomes "l'" and "dal" becomes
            ' "dall'".
            If articolo.ToString = "il" Then
                articolo_lettera = "l'"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dall'"
            End If

            risultato = "undici"
        ElseIf giorno.ToString = "12" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "dodici"
        ElseIf giorno.ToString = "13" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "tredici"
        ElseIf giorno.ToString = "14" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "quattordici"
        ElseIf giorno.ToString = "15" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "quindici"
        ElseIf giorno.ToString = "16" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "sedici"
        ElseIf giorno.ToString = "17" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "diciassette"
        ElseIf giorno.ToString = "18" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "diciotto"
        ElseIf giorno.ToString = "19" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "diciannove"
        ElseIf giorno.ToString = "20" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "venti"
        ElseIf giorno.ToString = "21" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventuno"
        ElseIf giorno.ToString = "22" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventidue"
        ElseIf giorno.ToString = "23" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventitre"
        ElseIf giorno.ToString = "24" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventiquattro"
        ElseIf giorno.ToString = "25" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "venticinque"
        ElseIf giorno.ToString = "26" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventisei"
        ElseIf giorno.ToString = "27" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventisette"
        ElseIf giorno.ToString = "28" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventotto"
        ElseIf giorno.ToString = "29" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "ventinove"
        ElseIf giorno.ToString = "30" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "trenta"
        ElseIf giorno.ToString = "31" Then

            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            risultato = "trentuno"
        Else

            ' Any day text outside "01" to "31" arrives here, and it still gets the usual "il" or
            ' "dal" article.
            If articolo.ToString = "il" Then
                articolo_lettera = "il"
            ElseIf articolo.ToString = "dal" Then
                articolo_lettera = "dal"
            End If

            ' The raw giorno value is used as the day text. For example, ("1", "04", "il")
            ' produces "il1aprile".
            risultato = giorno
        End If

        ' The month is also matched as two-digit text. An unmatched value such as "3" or "13"
        ' leaves mese_lettera as Nothing, which adds nothing to the returned string.
        If mese.ToString = "01" Then

            mese_lettera = "gennaio"

        ElseIf mese.ToString = "02" Then

            mese_lettera = "febbraio"

        ElseIf mese.ToString = "03" Then

            mese_lettera = "marzo"

        ElseIf mese.ToString = "04" Then

            mese_lettera = "aprile"

        ElseIf mese.ToString = "05" Then

            mese_lettera = "maggio"

        ElseIf mese.ToString = "06" Then

            mese_lettera = "giugno"

        ElseIf mese.ToString = "07" Then

            mese_lettera = "luglio"

        ElseIf mese.ToString = "08" Then

            mese_lettera = "agosto"

        ElseIf mese.ToString = "09" Then

            mese_lettera = "settembre"

        ElseIf mese.ToString = "10" Then

            mese_lettera = "ottobre"

        ElseIf mese.ToString = "11" Then

            mese_lettera = "novembre"

        ElseIf mese.ToString = "12" Then

            mese_lettera = "dicembre"

        End If

        ' The three parts are joined with no separator. For example, ("02", "12", "il") gives "il"
        ' & "due" & "dicembre" = "ilduedicembre".
        Return articolo_lettera & risultato & mese_lettera

    End Function
    ''' <summary>
    ''' Matches anno through ToString, so an Integer 2024 and the string "2024" both hit the same
    ''' branch. Only 2001 to 2035 are covered. The returned text is exactly the string in each
    ''' branch, which mixes spaced forms like "duemila e otto" with joined forms like
    ''' "duemilasette".
    ''' </summary>
    Private Function leggianno_data(anno)
        Dim risultato As String
        If anno.ToString = "2001" Then

            risultato = "duemila e uno"
        ElseIf anno.ToString = "2002" Then

            risultato = "duemila e due"

        ElseIf anno.ToString = "2003" Then

            risultato = "duemila e tre"

        ElseIf anno.ToString = "2004" Then

            risultato = "duemila e quattro"

        ElseIf anno.ToString = "2005" Then

            risultato = "duemila e cinque"

        ElseIf anno.ToString = "2006" Then

            risultato = "duemila e sei"

        ElseIf anno.ToString = "2007" Then

            risultato = "duemilasette"

        ElseIf anno.ToString = "2008" Then

            risultato = "duemila e otto"

        ElseIf anno.ToString = "2009" Then

            risultato = "duemilanove"

        ElseIf anno.ToString = "2010" Then

            risultato = "duemiladieci"

        ElseIf anno.ToString = "2011" Then

            risultato = "duemilaundici"

        ElseIf anno.ToString = "2012" Then

            risultato = "duemiladodici"

        ElseIf anno.ToString = "2013" Then

            risultato = "duemilatredici"

        ElseIf anno.ToString = "2014" Then

            risultato = "duemilaquattordici"

        ElseIf anno.ToString = "2015" Then

            risultato = "duemilaquindici"

        ElseIf anno.ToString = "2016" Then

            risultato = "duemilasedici"

        ElseIf anno.ToString = "2017" Then

            risultato = "duemiladiciassette"

        ElseIf anno.ToString = "2018" Then

            risultato = "duemiladiciotto"

        ElseIf anno.ToString = "2019" Then

            risultato = "duemiladiciannove"

        ElseIf anno.ToString = "2020" Then

            risultato = "duemila e venti"

        ElseIf anno.ToString = "2021" Then

            risultato = "duemila e ventuno"

        ElseIf anno.ToString = "2022" Then

            risultato = "duemila e ventidue"

        ElseIf anno.ToString = "2023" Then

            risultato = "duemila e ventitre"

        ElseIf anno.ToString = "2024" Then

            risultato = "duemila e ventiquattro"

        ElseIf anno.ToString = "2025" Then

            risultato = "duemila e venticinque"

        ElseIf anno.ToString = "2026" Then

            risultato = "duemila e ventisei"

        ElseIf anno.ToString = "2027" Then

            risultato = "duemila e ventisette"

        ElseIf anno.ToString = "2028" Then

            risultato = "duemila e ventotto"

        ElseIf anno.ToString = "2029" Then

            risultato = "duemila e ventinove"

        ElseIf anno.ToString = "2030" Then

            risultato = "duemila e trenta"

        ElseIf anno.ToString = "2031" Then

            risultato = "duemila e trentuno"

        ElseIf anno.ToString = "2032" Then

            risultato = "duemila e trentadue"

        ElseIf anno.ToString = "2033" Then

            risultato = "duemila e trentatre"

        ElseIf anno.ToString = "2034" Then

            risultato = "duemila e trentaquattro"

        ElseIf anno.ToString = "2035" Then

            risultato = "duemila e trentacinque"

        Else

            ' Years outside the table, for example 2000 or 2036, come back as their digits via
            ' ToString rather than in words.
            risultato = anno.ToString

        End If

        Return risultato
    End Function

    ''' <summary>
    ''' Runs for every character typed into Premio1 and decides whether the control may receive it.
    ''' Only digits, ".", "," and backspace get through.
    ''' </summary>
    Private Sub Premio1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Premio1.KeyPress


        Dim valori As String()
        Dim cont As Integer = 0
        Dim flag As Integer
        ' Holds the accepted characters. The loop walks the whole array through Length, so adding
        ' an entry here is enough to allow another character.
        valori = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", ".", ","}
        cont = 0
        flag = 0
        ' flag ends as 1 when the key matched no entry and 0 when it matched one. Exit While stops
        ' at the first match, so a later mismatch cannot set flag back to 1.
        While (cont <= valori.Length - 1)

            ' Compares the single typed character, as a string, with one entry at a time. For
            ' example, the key "5" fails the first five entries, setting flag to 1 each time, then
            ' matches "5" at index 5 and leaves the loop with flag 0.
            If e.KeyChar.ToString <> valori(cont) Then

                flag = 1

            Else

                flag = 0
                Exit While

            End If

            cont = cont + 1
        End While
        ' Backspace is not in the list, so it is allowed separately here.
        ' Without this check the user could not delete characters while typing.
        If (Asc(e.KeyChar) = Keys.Back) Then

            ' Keys.Back has the value 8, the same code as the backspace character, which is why
            ' Asc of the typed character can be compared with it directly.
            flag = 0

        End If
        ' Every key left with flag 1 is rejected here. That includes control characters other than
        ' backspace, such as Ctrl+C, which arrives as character code 3. Each keystroke is judged
        ' alone, so the filter does not limit how many "." or "," characters the text ends up
        ' holding.
        If (flag = 1) Then

            ' Setting Handled to True in KeyPress stops the control from processing the character,
            ' so a rejected key never appears in Premio1.
            e.Handled = True

        End If

    End Sub

End Class
