''' <summary>
''' Tests the self-presentation form opened from the Admin menu: the greeting picked by the current
''' hour, how the Musica box changes both the text and the player's visibility, and the reading
''' buttons. Reading is checked through Parlato, which captures the lines the synthesizer writes to
''' standard output and waits until Button1 shows "Leggi" again.
''' </summary>
Public Class AutoPresentazioneTest
    Inherits Prova

    Private Function Apri() As Obvivo.AutoPresentazione
        Entra("Admin").AutoPresentazioneToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return Maschere.AutoPresentazione
    End Function

    <Fact>
    Public Sub Il_saluto_segue_l_ora_e_Musica_cambia_testo_e_lettore()
        Dim ora As Integer = Now.Hour
        ' Mirrors the form's hour bands: hours 0–5 night, 6–13 morning, 14–17 afternoon, 18–23
        ' evening; at 15:00, for example, the first three tests fail and "Buon Pomeriggio" is
        ' chosen.
        Dim saluto As String = If(ora <= 5, "Buona Nottata", If(ora <= 13, "Buongiorno", If(ora <= 17, "Buon Pomeriggio", "Buonasera")))
        Dim finestra = Apri()

        Assert.StartsWith(saluto & " a tutti!", finestra.TextBox1.Text)
        Assert.EndsWith("Io sono: Obvivo!", finestra.TextBox1.Text)

        finestra.Musica.Checked = False
        Assert.Equal(saluto & " a tutti!" & vbCrLf & "Io sono Obvivo, e, se lo vorrai, sarò il tuo strumento più utile in questa avventura", finestra.TextBox1.Text)
        Assert.False(finestra.AxWindowsMediaPlayer1.Visible)

        finestra.Musica.Checked = True
        Assert.True(finestra.AxWindowsMediaPlayer1.Visible)
        Assert.DoesNotContain("Io sono: Obvivo!", finestra.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub La_lettura_va_a_pezzi_fino_a_Leggi_con_pausa_continua_e_stop()
        Dim finestra = Apri()
        Dim testo As String = finestra.TextBox1.Text

        ' The text is queued in pieces, so the output holds one line per piece.
        Dim letto = Parlato(Sub() finestra.Button1.PerformClick(), Function() finestra.Button1.Text = "Leggi")

        Dim pezzi = letto.Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal("Leggi", finestra.Button1.Text)
        Assert.False(finestra.Button2.Visible)
        Assert.True(finestra.Musica.Enabled)
        Assert.True(pezzi.Length >= 3)
        ' Joining the pieces must rebuild the whole text, with line breaks turned into spaces as
        ' the synthesizer writes them.
        Assert.Equal(testo.Replace(vbCr, " ").Replace(vbLf, " "), String.Concat(pezzi))
        Assert.Equal(100, finestra.AxWindowsMediaPlayer1.settings.volume)

        finestra.Button1.PerformClick()
        Assert.Equal("Pausa", finestra.Button1.Text)
        finestra.Button1.PerformClick()
        Assert.Equal("Continua", finestra.Button1.Text)
        finestra.Button1.PerformClick()
        Assert.Equal("Pausa", finestra.Button1.Text)
        finestra.Button2.PerformClick()
        Assert.Equal("Leggi", finestra.Button1.Text)
        Assert.False(finestra.Button2.Visible)

        letto = Parlato(Sub() finestra.Button1.PerformClick(), Function() finestra.Button1.Text = "Leggi")
        ' After Stop, a new full reading comes out as a single line holding the whole text, unlike
        ' the first, which came out in at least three lines.
        Assert.Equal(testo.Replace(vbCr, " ").Replace(vbLf, " "), Assert.Single(Righe(letto)))
    End Sub
End Class
