''' <summary>
''' Tests the main menu reached by logging in through Accesso. For each profile it checks the title,
''' the position against the screen's right edge and which items are available; it then checks the
''' collapse button, the centering box, the modal messages and closing. Modali closes each message
''' box as it appears and records its caption and text, so the tests can assert on them without
''' blocking.
''' </summary>
Public Class MenuTest
    Inherits Prova

    <Theory>
    <InlineData("Admin", "Menu - Obvivo (Demo) - Marco Titolare")>
    <InlineData("Dipendente1", "Menu - Obvivo (Demo) - Marco Dipendente1")>
    <InlineData("Dipendente2", "Menu - Obvivo (Demo) - Marco Dipendente2")>
    <InlineData("Subagente", "Menu - Obvivo (Demo) - Marco Subagente")>
    <InlineData("Ospite", "Menu - Obvivo (Demo)")>
    Public Sub Login_apre_il_menu_col_titolo_e_le_voci_del_profilo(profilo As String, titolo As String)
        Dim menu = Entra(profilo)

        Assert.True(menu.Visible)
        Assert.False(Maschere.Accesso.Visible)
        Assert.Equal(titolo, menu.Text)
        ' The menu sits flush with the right edge of the primary screen's working area: Left
        ' equals the working width minus the menu's own width.
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width - menu.Width, menu.Left)
        ' Available is compared rather than Visible, because Visible reads false for items whose
        ' drop-down is closed. Altro is hidden for both Dipendente profiles, Titoli only for
        ' Dipendente2, and Anagrafica for Subagente and Dipendente1.
        Assert.Equal(profilo <> "Dipendente1" And profilo <> "Dipendente2", menu.AltroToolStripMenuItem.Available)
        Assert.Equal(profilo <> "Dipendente2", menu.TitoliToolStripMenuItem.Available)
        Assert.Equal(profilo <> "Subagente" And profilo <> "Dipendente1", menu.AnagraficaToolStripMenuItem.Available)
        Assert.Equal(If(profilo = "Subagente", "Subagenzia", "Agenzia"), menu.AgenziaToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub La_barra_si_chiude_si_riapre_e_si_centra()
        Dim menu = Entra("Admin")
        Dim larghezza As Integer = menu.Width
        Dim schermo As Integer = Screen.PrimaryScreen.WorkingArea.Width

        ' Collapsing shrinks the form and shortens its title, yet Left is recomputed from the new
        ' width so the menu stays on the right edge.
        menu.Button1.PerformClick()
        Assert.Equal("<<", menu.Button1.Text)
        Assert.Equal("Obvivo", menu.Text)
        Assert.False(menu.Gestione.Visible)
        Assert.True(menu.Width < larghezza)
        Assert.Equal(schermo - menu.Width, menu.Left)

        menu.Button1.PerformClick()
        Assert.Equal(">>", menu.Button1.Text)
        Assert.Equal(larghezza, menu.Width)
        Assert.Equal("Menu - Obvivo (Demo) - Marco Titolare", menu.Text)

        menu.CheckBox1.Checked = True
        ' CInt rounds the Double to the nearest integer, halves to even; a 1920-wide area and an
        ' 800-wide menu give 960 − 400 = 560.
        Assert.Equal(CInt(schermo / 2 - larghezza / 2), menu.Left)
        Assert.Equal(5, menu.Top)
    End Sub

    <Fact>
    Public Sub Informazioni_e_voci_non_attive_mostrano_il_loro_messaggio()
        Dim menu = Entra("Admin")

        Dim versione = Modali(Sub() menu.InformazioniToolStripMenuItem.PerformClick())
        Dim non_attiva = Modali(Sub() menu.IncassiToolStripMenuItem.PerformClick())

        Assert.Contains("Versione Dimostrativa di Obvivo: 3.0", Assert.Single(versione))
        Assert.StartsWith("Obvivo (Demo): ", Assert.Single(non_attiva))
        Assert.Contains("Funzionalità ancora non attiva", non_attiva(0))
    End Sub

    <Fact>
    Public Sub Chiudere_il_menu_chiude_anche_Accesso()
        Dim menu = Entra("Admin")
        ' The instance is kept in a local, because reading the default form again after disposal
        ' hands back a new one.
        Dim accesso = Maschere.Accesso

        menu.Close()

        Assert.True(accesso.IsDisposed)
    End Sub
End Class
