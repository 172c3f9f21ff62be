''' <summary>
''' The start of the main window, Recalculer, Enregistrer, Quitter and the deletion of an album,
''' through the main window as the program opens it.
''' </summary>
Public Class FenetrePrincipale

    ''' <summary>
    ''' Builds a fresh base of five albums priced at prix, each with a cote of twice that and 46
    ''' planches, plus two series and two authors. With prix 10 the stats come to 50€ bought, 100€
    ''' cote and 230 planches. Casterman has 2 of the 5 albums (40%), and Lombard is the one album
    ''' counted among the other publishers (20%).
    ''' </summary>
    Private Shared Sub CinqAlbumsEtDeuxSeries(ByVal prix As Double)
        NouvelleBase()
        AjouterAlbum("Lucien 1", "Casterman", prix, 2 * prix)
        AjouterAlbum("Lucien 2", "Casterman", prix, 2 * prix)
        AjouterAlbum("Gaston 1", "Dupuis", prix, 2 * prix)
        AjouterAlbum("Blake 1", "Dargaud", prix, 2 * prix)
        AjouterAlbum("Thorgal 1", "Lombard", prix, 2 * prix)
        ' No column list is given, so these rows depend on the column order of SERIES in the
        ' shipped schema.
        Executer("INSERT INTO SERIES VALUES ('Lucien', 'Humour', 1)")
        Executer("INSERT INTO SERIES VALUES ('Gaston', 'Humour', 0)")
        AjouterAuteur("Margerin", "Dessinateur")
        AjouterAuteur("Goscinny", "Scénariste")
    End Sub

    ''' <summary>
    ''' DoEvents handles the pending window messages, so the tab change takes effect before the test
    ''' reads anything on the page.
    ''' </summary>
    Private Shared Sub Onglet(ByVal fenetre As accueil, ByVal page As TabPage)
        fenetre.screen_selecter.SelectedTab = page
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A WinForms control reports Visible as false while its parent is not shown, so the statistics
    ''' tab is selected first. The three panels are set visible only in the branch for five or more
    ''' albums.
    ''' </summary>
    Private Shared Function PanneauxVisibles(ByVal fenetre As accueil) As Boolean
        Onglet(fenetre, fenetre.TabStats)
        Return fenetre.general_window.Visible AndAlso fenetre.value_window.Visible AndAlso fenetre.editeur_window.Visible
    End Function

    <Fact>
    Sub Le_demarrage_sur_cinq_albums_montre_les_comptes_et_les_statistiques()
        CinqAlbumsEtDeuxSeries(10)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' Starting on five albums shows no message box at all, while clicking
                   ' Calc_stats shows the waiting message, as the Recalculer test checks.
                   Assert.Empty(Messages)
                   Assert.Equal(5, fenetre.view_collec.Rows.Count)
                   Assert.Equal(2, fenetre.view_series.Rows.Count)
                   Assert.Equal("5 Albums dans la Collection", fenetre.nbr_albums_view.Text)
                   Assert.Equal("2 Séries présentes dans la Collection", fenetre.nbr_series_view.Text)
                   Assert.Equal("2 Auteurs repertoriés dans la Collection", fenetre.nbr_auteurs_view.Text)
                   Assert.Equal(CStr(Date.Today), fenetre.print_date.Text)
                   Assert.Equal("Version Démo", fenetre.version_demo_or_complete.Text)
                   Assert.Equal("2 Album(s) Casterman soit 40%", fenetre.castermanpc.Text)
                   Assert.Equal("1 Album(s) d'autres éditeurs soit 20%", fenetre.autrespc.Text)
                   Assert.Equal("Valeur totale de la collection à l'achat : 50€", fenetre.achattotal.Text)
                   Assert.Equal("Nombre de planches total : 230", fenetre.nbplanchestotal.Text)
                   ' The cote bar gets 100 / (100 + 50) * 240 = 160 pixels of the 240-pixel graph.
                   Assert.Equal(160, fenetre.value_graph_cote_total.Width)
                   Assert.True(PanneauxVisibles(fenetre))
               End Sub)
    End Sub

    <Fact>
    Sub Le_demarrage_sous_cinq_albums_avertit_et_cache_les_statistiques()
        NouvelleBase()
        AjouterAlbum("Lucien 1", "Casterman", 10, 20)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' With one album the start shows exactly one warning, and it carries the album
                   ' count.
                   Assert.Contains("Vous avez actuelement 1 albums", Assert.Single(Messages))
                   Assert.Equal("1 Albums dans la Collection", fenetre.nbr_albums_view.Text)
                   Assert.False(PanneauxVisibles(fenetre))
               End Sub)
    End Sub

    <Fact>
    Sub Recalculer_reprend_les_statistiques_de_la_base()
        CinqAlbumsEtDeuxSeries(10)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' This album goes straight into the base after the window has opened. The six
                   ' albums below show that Calc_stats counts from the base and not from the grid.
                   AjouterAlbum("Lucien 3", "Casterman", 10, 20)
                   Onglet(fenetre, fenetre.TabStats)
                   fenetre.Calc_stats.PerformClick()
                   Assert.Contains("Veuillez patienter", Assert.Single(Messages))
                   Assert.Equal("6 Albums", fenetre.albums.Text)
                   ' There are 3 Casterman albums out of 6, so the label shows 50%, and the bar
                   ' gets 3 / 6 * 240 = 120 pixels.
                   Assert.Equal("3 Album(s) Casterman soit 50%", fenetre.castermanpc.Text)
                   Assert.Equal(120, fenetre.castermanbarre.Width)
               End Sub)
    End Sub

    <Fact>
    Sub Recalculer_sur_des_prix_et_des_cotes_tous_nuls_donne_des_barres_vides()
        ' Price and cote are both 0, so Cote_Total + Achat_Total is 0. The guarded lines then
        ' leave both graph lengths at 0 instead of dividing by zero.
        CinqAlbumsEtDeuxSeries(0)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   Onglet(fenetre, fenetre.TabStats)
                   fenetre.Calc_stats.PerformClick()
                   Assert.Equal(0, fenetre.value_graph_cote_total.Width)
                   Assert.Equal(0, fenetre.value_graph_achat_total.Width)
                   Assert.Equal("0€", fenetre.graph_cote_tot.Text)
                   Assert.True(PanneauxVisibles(fenetre))
               End Sub)
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Sub Le_demarrage_et_Recalculer_montrent_les_statistiques_sans_prix_ni_cote_ni_planches_ou_sans_series(ByVal sans_series As Boolean)
        NouvelleBase()
        For numero As Integer = 1 To 5
            ' Without sans_series, albums get only Titre and Editeur. SUM and AVG then return
            ' NULL, which ZeroSiVide turns into 0. With sans_series, the albums are full but
            ' SERIES stays empty, and the nbr_series = 0 branches give 0 for each per-series
            ' value.
            If sans_series Then AjouterAlbum("Gaston " & numero, "Dupuis", 10, 20) Else Executer("INSERT INTO ALBUMS (Titre, Editeur) VALUES (?, 'Dupuis')", "Gaston " & numero)
        Next
        If Not sans_series Then Executer("INSERT INTO SERIES VALUES ('Gaston', 'Humour', 0)")
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   Assert.True(PanneauxVisibles(fenetre))
                   Assert.Equal("Valeur moyenne d'une série à l'achat : 0€", fenetre.achatparserie.Text)
                   ' The label is blanked first, so the assertion after the click proves that
                   ' Calc_stats rewrote it.
                   fenetre.nbplanchesparserie.Text = ""
                   fenetre.Calc_stats.PerformClick()
                   Assert.Equal("Nombre de planches moyen par série : 0", fenetre.nbplanchesparserie.Text)
                   Assert.Equal("Valeur moyenne d'une série à l'achat : 0€", fenetre.achatparserie.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Recalculer_sous_cinq_albums_avertit()
        NouvelleBase()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' This drops whatever message the start left behind, so only the warning from
                   ' the click is counted.
                   Messages.Clear()
                   Onglet(fenetre, fenetre.TabStats)
                   fenetre.Calc_stats.PerformClick()
                   Assert.Contains("au moins 5 albums", Assert.Single(Messages))
                   Assert.False(PanneauxVisibles(fenetre))
               End Sub)
    End Sub

    ''' <summary>
    ''' Each grid row becomes "name/first name". An empty cell adds nothing after the slash, which
    ''' is why an author without a first name reads "Goscinny/".
    ''' </summary>
    Private Shared Function AuteursDeLaGrille(ByVal fenetre As accueil) As String()
        Return fenetre.view_auteurs.Rows.Cast(Of DataGridViewRow)().Select(Function(ligne) String.Concat(ligne.Cells(0).Value, "/", ligne.Cells(1).Value)).ToArray()
    End Function

    <Theory, InlineData(True), InlineData(False)>
    Sub Enregistrer_ecrit_un_auteur_modifie_dans_la_grille_et_la_grille_les_garde_tous(ByVal barre_outils As Boolean)
        NouvelleBase()
        AjouterAuteur("Franquin", "Dessinateur")
        AjouterAuteur("Goscinny", "Scénariste")
        AjouterAuteur("Margerin", "Dessinateur")
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   Onglet(fenetre, fenetre.TabAuteurs)
                   fenetre.view_auteurs.Rows(0).Cells(1).Value = "André"
                   ' EndEdit commits the cell edit to the bound row, so the row is marked Modified
                   ' before the save writes pending changes.
                   fenetre.AUTEURSBindingSource.EndEdit()
                   ' The toolbar button and the menu item are each checked for saving.
                   If barre_outils Then fenetre.save.PerformClick() Else fenetre.EnregistrerLesModificationsToolStripMenuItem.PerformClick()
                   Application.DoEvents()
                   Assert.Equal("André", Executer("SELECT Prenom FROM AUTEURS WHERE NOMouPseudo = 'Franquin'"))
                   ' After the save the grid must still list all three authors in their order, not
                   ' only the edited one.
                   Assert.Equal({"Franquin/André", "Goscinny/", "Margerin/"}, AuteursDeLaGrille(fenetre))
               End Sub)
    End Sub

    <Fact>
    Sub Apres_Actualiser_l_onglet_Auteurs_montre_tous_les_auteurs()
        NouvelleBase()
        AjouterAuteur("Franquin", "Dessinateur")
        AjouterAuteur("Goscinny", "Scénariste")
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   fenetre.actualise.PerformClick()
                   Onglet(fenetre, fenetre.TabAuteurs)
                   Assert.Equal({"Franquin/", "Goscinny/"}, AuteursDeLaGrille(fenetre))
               End Sub)
    End Sub

    <Fact>
    Sub Supprimer_un_album_le_retire_de_la_grille_et_Enregistrer_l_ecrit()
        NouvelleBase()
        AjouterAlbum("Lucien 1", "Casterman", 10, 20)
        AjouterAlbum("Lucien 2", "Casterman", 10, 20)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' The watcher in Banc calls this once, when the delete_album dialog shows
                   ' modally. It picks the album by its Titre and confirms.
                   Dialogue = Sub(dialogue_ouvert As Form)
                                  Dim choix As ListBox = CType(dialogue_ouvert, delete_album).choix_album
                                  choix.SelectedIndex = choix.FindStringExact("Lucien 2")
                                  CType(dialogue_ouvert, delete_album).supprimer.PerformClick()
                              End Sub
                   fenetre.delete.PerformClick()
                   ' The row is gone from the grid at once. Cells(2) is the third column, Titre in
                   ' AlbumsDataSet's column order.
                   Assert.Equal("Lucien 1", Assert.Single(fenetre.view_collec.Rows.Cast(Of DataGridViewRow)()).Cells(2).Value)
                   ' The base still has both albums, because the deletion lives only in the data
                   ' set until saving. SQLite's COUNT comes back as a Long, hence 2L.
                   Assert.Equal(2L, Executer("SELECT COUNT(*) FROM ALBUMS"))
                   fenetre.save.PerformClick()
                   Assert.Equal(0L, Executer("SELECT COUNT(*) FROM ALBUMS WHERE Titre = 'Lucien 2'"))
                   Assert.Equal(1L, Executer("SELECT COUNT(*) FROM ALBUMS"))
               End Sub)
    End Sub

    <Fact>
    Sub Rouvrir_la_suppression_ne_choisit_aucun_album_et_la_fermer_sans_choix_ne_change_rien()
        NouvelleBase()
        AjouterAlbum("Lucien 1", "Casterman", 10, 20)
        AjouterAlbum("Lucien 2", "Casterman", 10, 20)
        AjouterAlbum("Lucien 3", "Casterman", 10, 20)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   Dialogue = Sub(dialogue_ouvert As Form)
                                  CType(dialogue_ouvert, delete_album).choix_album.SelectedIndex = 1
                                  CType(dialogue_ouvert, delete_album).supprimer.PerformClick()
                              End Sub
                   fenetre.delete.PerformClick()
                   ' On the second opening, VisibleChanged has reset SelectedIndex to -1. Clicking
                   ' supprimer with no choice therefore deletes nothing.
                   Dialogue = Sub(dialogue_ouvert As Form) CType(dialogue_ouvert, delete_album).supprimer.PerformClick()
                   fenetre.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.PerformClick()
                   Assert.Equal(2, fenetre.view_collec.Rows.Count)
                   ' The deleted row stays in ALBUMS with RowState Deleted until a save writes it,
                   ' so the grid shows 2 albums while exactly one row is marked deleted.
                   Assert.Equal(1, fenetre.AlbumsDataSet.ALBUMS.Rows.Cast(Of DataRow)().Count(Function(album) album.RowState = DataRowState.Deleted))
               End Sub)
    End Sub

    <Theory, InlineData("sortie"), InlineData("QuitterToolStripMenuItem")>
    Sub Quitter_ecrit_les_modifications_puis_termine_le_programme(ByVal controle As String)
        NouvelleBase()
        AjouterAuteur("Franquin", "Dessinateur")
        ' This runs the test assembly itself under mono, where Enfant.Main gets the base folder
        ' and the name of the control to click. The quotes keep paths with spaces as single
        ' arguments.
        Dim enfant As Process = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" {2}", GetType(FenetrePrincipale).Assembly.Location, Dossier, controle)) With {.UseShellExecute = False})
        Assert.True(enfant.WaitForExit(60000))
        ' Enfant returns 3 if the program carries on after the click. Exit code 0 shows the
        ' process ended inside the click.
        Assert.Equal(0, enfant.ExitCode)
        ' The first name edited in the child process is in the base, so quitting wrote the pending
        ' change before ending.
        Assert.Equal("André", Executer("SELECT Prenom FROM AUTEURS"))
    End Sub

End Class
