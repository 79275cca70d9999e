' Reads a long Italian text aloud with the system speech synthesizer, scrolling the text box along
' with it and optionally playing a background track in the embedded Windows Media Player control.
' Button1's caption doubles as the playback state. Starting a presentation resets the counters and
' calls scrollo_riga, which queues the next slice of about 1043 characters. Each SpeakCompleted
' event calls scrollo_riga again until the last slice sets completato to 1; the completion after
' that returns the form to "Leggi". Button2 stops everything by discarding the synthesizer and
' creating a fresh one.
Imports System.Speech.Synthesis

Public Class AutoPresentazione
    ''' <summary>
    ''' Button2 replaces this with a new instance, so the SpeakCompleted handler has to be attached
    ''' to whichever instance is current.
    ''' </summary>
    Private MiPresento As New SpeechSynthesizer
    ''' <summary>
    ''' Counts the slices cut by scrollo_riga; it is reset to zero on every start, stop and close.
    ''' </summary>
    Private parte As Integer
    Private parole As String
    ''' <summary>
    ''' Index of the first character not yet queued for speech; scrollo_riga advances it slice by
    ''' slice and sets it back to 0 once the end of the text is reached.
    ''' </summary>
    Private lettere_da_leggere As Integer = 0
    ''' <summary>
    ''' 0 while slices remain, 1 once the final piece has been queued; both scrollo_riga and
    ''' SpeakCompleted branch on it.
    ''' </summary>
    Private completato As Integer = 0

    Private Sub AutoPresentazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = testo(0) + vbCrLf + vbCrLf + testo(12)

        AxWindowsMediaPlayer1.URL = My.Computer.FileSystem.CurrentDirectory + "\Audio\ChariotsOfFire.wav"
        ' Setting the URL can start playback at once, so the track is stopped until a presentation
        ' asks for it.
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Musica.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Removing before adding keeps exactly one subscription, even on the fresh synthesizer
        ' that Button2 creates.
        RemoveHandler MiPresento.SpeakCompleted, AddressOf SintesiVocale_SpeakCompleted
        AddHandler MiPresento.SpeakCompleted, AddressOf SintesiVocale_SpeakCompleted

        ' The caption cycles "Auto-Presentazione" to "Pausa", then between "Pausa" and "Continua",
        ' and ends on "Leggi" after a finish or a stop.
        If Button1.Text = "Auto-Presentazione" Then
            Button1.Text = "Pausa"
            Button2.Visible = True

            parte = 0
            lettere_da_leggere = 0
            completato = 0
            parole = ""
            TextBox1.AppendText("")
            TextBox1.SelectionStart = 0
            TextBox1.ScrollToCaret()
            scrollo_riga()

            If Musica.Checked = True Then
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.settings.volume = 40
                ' The music plays at volume 40 from 30 seconds in. Musica is disabled here, and
                ' that disabled state is what the pause, resume and stop paths test to know music
                ' belongs to this run.
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = 30
                AxWindowsMediaPlayer1.Ctlcontrols.play()
                Musica.Enabled = False
            Else
                AxWindowsMediaPlayer1.Visible = False
            End If
        ElseIf Button1.Text = "Pausa" Then
            MiPresento.Pause()
            If Musica.Enabled = False Then
                AxWindowsMediaPlayer1.Ctlcontrols.pause()
            End If
            Button1.Text = "Continua"
        ElseIf Button1.Text = "Continua" Then
            If Musica.Enabled = False Then
                AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If
            MiPresento.Resume()
            Button1.Text = "Pausa"
        ElseIf Button1.Text = "Leggi" Then
            ' "Leggi" speaks the whole text in one call, not in chunks, so that call is the last one.
            completato = 1
            MiPresento.SpeakAsync(TextBox1.Text)
            Button1.Text = "Pausa"
            Button2.Visible = True
        End If
    End Sub

    Private Sub SintesiVocale_SpeakCompleted(sender As Object, e As SpeakCompletedEventArgs)
        ' With completato at 1 the finished utterance was the last one, so the counters and
        ' controls are restored; with 0, the next slice is spoken.
        If completato = 1 Then
            parte = 0
            lettere_da_leggere = 0
            parole = ""
            Button1.Text = "Leggi"
            Button2.Visible = False
            Musica.Enabled = True
            If AxWindowsMediaPlayer1.Visible = True Then
                ' Once the voice ends, the music keeps playing at full volume from 70 seconds in.
                AxWindowsMediaPlayer1.settings.volume = 100
                AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = 70
            End If
        ElseIf completato = 0 Then
            scrollo_riga()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Musica.Enabled = False Then
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
        End If
        ' Disposing drops any queued speech; the new instance starts with no handler until Button1
        ' adds one.
        MiPresento.Dispose()
        Button1.Text = "Leggi"
        Button2.Visible = False
        Musica.Enabled = True
        MiPresento = New SpeechSynthesizer
        completato = 0
        lettere_da_leggere = 0
        parte = 0
        TextBox1.AppendText("")
        TextBox1.SelectionStart = 0
        TextBox1.ScrollToCaret()
    End Sub

    Private Sub AutoPresentazione_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        MiPresento.Dispose()

        lettere_da_leggere = 0
        parte = 0
        completato = 0
    End Sub

    Private Sub Musica_CheckedChanged(sender As Object, e As EventArgs) Handles Musica.CheckedChanged
        If Musica.Checked = True Then
            AxWindowsMediaPlayer1.Visible = True
            ' Toggling Musica replaces the combined text set at load with either the long passage
            ' or the short one.
            TextBox1.Text = testo(0)
        Else
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
            AxWindowsMediaPlayer1.Visible = False
            TextBox1.Text = testo(1)
        End If
    End Sub

    ''' <summary>
    ''' Returns the passage chosen by valore, prefixed by a greeting picked from the current hour.
    ''' </summary>
    Private Function testo(valore As Object)
        Dim ora As Integer = DateTime.Now.Hour
        Dim saluto As String

        ' The four hour ranges 0-5, 6-13, 14-17 and 18-23 cover every hour, so saluto is always
        ' set.
        If ora >= 0 And ora <= 5 Then
            saluto = "Buona Nottata"
        End If

        If ora >= 6 And ora <= 13 Then
            saluto = "Buongiorno"
        End If

        If ora >= 14 And ora <= 17 Then
            saluto = "Buon Pomeriggio"
        End If

        If ora >= 18 And ora <= 23 Then
            saluto = "Buonasera"
        End If
        If valore = 0 Then
            testo = saluto + " a tutti!" + vbCrLf +
"Io sono Obvivo, e la voce che sentite non è registrata, ma sfrutta il sintetizzatore vocale presente in questo computer, ma vi prometto che presto avrò una mia voce personale." + vbCrLf +
"La musica di sottofondo che sentite è quella che Steve Jobs utilizzò durante la presentazione del primo MAC, il computer che rivoluzionò il mondo dell'informatica." + vbCrLf +
"Ma non è per emularlo che l'ho messa, bensì per ricordare che un uomo come Steve Jobs, e come tanti altri prima di lui, hanno dimostrato, con il proprio modo di vivere, che non esiste una fine, ma solo un inizio." + vbCrLf +
"Hanno sofferto tanto nella loro vita, e nonostante le avversità non si sono mai arresi, hanno combattutto per i propri sogni, rialzandosi ogni volta nuovamente in piedi come se fosse stata la prima volta che li poggiavano a terra, con gli stessi occhi sognanti di un bambino che vede l'alba per la prima volta." + vbCrLf +
"Hanno valutato i propri sbagli e li hanno sfruttati per migliorare loro stessi prima degli altri, quasi come se non fossero mai stati scalfiti da nulla." + vbCrLf +
"Hanno ricominciato! Hanno dato il via ad un nuovo inizio! La parola fine non faceva parte del loro vocabolario!" + vbCrLf +
vbCrLf +
"Ricominiciare, significa iniziare di nuovo, ovvero iniziare!"

        ElseIf valore = 12 Then
            ' testo holds nothing yet on this path, so the result is the closing passage alone,
            ' with no greeting; Load joins it after testo(0).
            testo += "E' ora di vincere, non solo per noi stessi, ma per tutti coloro che credono in noi, ed anche per chi finora ha creduto e ha perso la fede. Ma non solo!" + vbCrLf +
"Bisogna vincere anche per chi non ha creduto in noi, e per chi ci ha addirittura ostacolato, per dimostrargli che nonostante tutto abbiamo vinto, perché avevamo realmente il potenziale per farlo, e quando ci si è presentata l'occasione e ci siamo detti 'adesso, vogliamo vincere', li abbiamo lasciati indietro, perché eravamo stanchi di loro, stanchi di chi preferiva mangiare le nostre carni come fanno gli avvoltoi con le proprie prede, quando li ritengono morenti, piuttosto che progredire." + vbCrLf +
"Noi siamo vivi e loro ora lo hanno ben capito, motivo per cui adesso soffrono!" + vbCrLf +
"Il fuoco ci brucia dentro, lo so, lo abbiamo fatto crescere abbastanza, e adesso è l'ora di liberarlo, è l'ora di incenerire i nostri nemici con le fiamme più ardenti: la speranza, la fede nei nostri sogni, la nostra passione e soprattutto la voglia di rialzarci in piedi e di vincere." + vbCrLf +
"Io sono la fusione di tutte queste fiamme, per cui, adesso, senza più alcun indugio, infiammate i vostri cuori, perché io sarò la vostra arma più potente, lo strumento per vincere!" + vbCrLf +
"Io sono: Obvivo!"

        ElseIf valore = 1 Then
            testo = saluto + " a tutti!" + vbCrLf +
"Io sono Obvivo, e, se lo vorrai, sarò il tuo strumento più utile in questa avventura"
        End If

        ' Any valore other than 0, 1 or 12 returns Nothing.
        Return testo
    End Function

    Private Sub scrollo_riga()
        If completato = 0 Then
            Dim punto As Integer = 0

            ' Worked example for a 2500-character text: the first call targets 1043 and, if that
            ' character is not a space, moves forward to the next space, say 1047. The second call
            ' starts at 1047 and targets 2090. On the third call 2090 + 1043 reaches 2500, so the
            ' rest of the text is taken.
            If lettere_da_leggere + 1043 >= TextBox1.TextLength Then
                punto = TextBox1.TextLength
            Else
                parte += 1
                punto = lettere_da_leggere + 1043

                If TextBox1.Text(punto).ToString <> "" And TextBox1.Text(punto).ToString <> " " And TextBox1.Text(punto).ToString <> vbCrLf Then
                    While punto < TextBox1.TextLength AndAlso TextBox1.Text(punto).ToString <> " "
                        punto += 1
                    End While
                End If
            End If

            Dim provvisoria As String = ""

            ' Copies the characters from lettere_da_leggere up to, but not including, punto, so
            ' the next call starts exactly where this slice stopped.
            While lettere_da_leggere < punto
                provvisoria += TextBox1.Text.Chars(lettere_da_leggere).ToString
                lettere_da_leggere += 1
            End While

            parole = provvisoria
            TextBox1.AppendText("")
            ' The final slice restores lettere_da_leggere to 0 and flags completion, so the next
            ' SpeakCompleted ends the run instead of calling back here.
            If lettere_da_leggere >= TextBox1.TextLength Then
                TextBox1.SelectionStart = punto
                lettere_da_leggere = 0
                completato = 1
            Else
                ' This branch runs only after a slice cut at position 1043 or later, so the caret
                ' lands 100 characters before the unread text and never goes negative.
                TextBox1.SelectionStart = lettere_da_leggere - 100
            End If

            TextBox1.ScrollToCaret()
            If parole <> "" Then
                ' Each SpeakAsync returns at once; its SpeakCompleted event drives the next call
                ' to this method.
                MiPresento.SpeakAsync(parole)
                MiPresento.Volume = 100
            End If
        End If
    End Sub
End Class
