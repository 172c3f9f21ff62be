''' <summary>
''' The album entry form (Nouv, Créer) and Actualiser, through the main window.
''' </summary>
Public Class SaisieAlbum

    ''' <summary>
    ''' Fills every field with the same values except title and price, so two entered albums differ
    ''' only in those; scenarist and drawer are both Margerin.
    ''' </summary>
    Private Shared Sub Saisir(ByVal fenetre As accueil, ByVal titre As String, ByVal prix As String)
        fenetre.choose_serie.Text = "Lucien"
        fenetre.choose_numero.Text = "3"
        fenetre.choose_titre.Text = titre
        fenetre.choose_scenarist.Text = "Margerin"
        fenetre.choose_dessinateur.Text = "Margerin"
        fenetre.choose_dl.Text = "1985"
        fenetre.choose_edition.Text = "EO"
        fenetre.choose_price.Text = prix
        fenetre.choose_lieu.Text = "Angoulême"
        fenetre.choose_editor.Text = "Les Humanoïdes Associés"
        fenetre.choose_collection.Text = "Humour"
        fenetre.choose_nbplanches.Text = "48"
        fenetre.choose_cote.Text = "30"
        fenetre.choose_style.Text = "Rock"
    End Sub

    <Fact>
    Sub Nouv_remet_les_valeurs_par_defaut()
        NouvelleBase()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   Saisir(fenetre, "Rock'n'roll", "12")
                   ' Nouv must empty the text fields, put the prompt texts back in the lists, and
                   ' reset price to 0, plates to 44 and the date to today.
                   fenetre.nouvel_album.PerformClick()
                   Assert.Equal("", fenetre.choose_titre.Text)
                   Assert.Equal("", fenetre.choose_serie.Text)
                   Assert.Equal("Entrez uniquement le NOM", fenetre.choose_scenarist.Text)
                   Assert.Equal("Choisissez une édition", fenetre.choose_edition.Text)
                   Assert.Equal("0", fenetre.choose_price.Text)
                   Assert.Equal("44", fenetre.choose_nbplanches.Text)
                   ' CStr(Date.Today) uses the current culture, the format the date field is
                   ' expected to show.
                   Assert.Equal(CStr(Date.Today), fenetre.choose_date.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Creer_deux_albums_les_montre_puis_Enregistrer_les_ecrit()
        NouvelleBase()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   Saisir(fenetre, "Rock'n'roll", "12")
                   fenetre.create_album.PerformClick()
                   Saisir(fenetre, "Lulu s'maque", "9")
                   fenetre.create_album.PerformClick()
                   ' Cell 2 holds the title, and the rows must keep creation order.
                   Assert.Equal({"Rock'n'roll", "Lulu s'maque"}, fenetre.view_collec.Rows.Cast(Of DataGridViewRow)().Select(Function(ligne) CStr(ligne.Cells(2).Value)))
                   ' Créer only fills the grid; nothing reaches ALBUMS until save is clicked.
                   Assert.Equal(0L, Executer("SELECT COUNT(*) FROM ALBUMS"))
                   fenetre.save.PerformClick()
               End Sub)
        Assert.Equal(2L, Executer("SELECT COUNT(*) FROM ALBUMS"))
        ' PrixAchat comes back as a Double, so the typed "12" reads 12.0; quotes in titles are
        ' doubled in the SQL literal.
        Assert.Equal(12.0, Executer("SELECT PrixAchat FROM ALBUMS WHERE Titre = 'Rock''n''roll'"))
        Assert.Equal(9.0, Executer("SELECT PrixAchat FROM ALBUMS WHERE Titre = 'Lulu s''maque'"))
        ' Cote typed as "30" comes back as "30.0", and DateAchat, never typed, holds today's date
        ' set by the form.
        Assert.Equal("Lucien|3|Margerin|Margerin|1985|EO|" & CStr(Date.Today) & "|Angoulême|Les Humanoïdes Associés|Humour|48|30.0|Rock",
                     Executer("SELECT [Série] || '|' || Numero || '|' || [Scénariste] || '|' || Dessinateur || '|' || DL || '|' || Edition || '|' || DateAchat || '|' || [Lieu d'achat] || '|' || Editeur || '|' || Collection || '|' || NbPlanches || '|' || Cote || '|' || Style FROM ALBUMS WHERE Titre = 'Lulu s''maque'"))
    End Sub

    <Fact>
    Sub Creer_garde_le_scenariste_et_le_dessinateur_choisis_chacun_dans_sa_liste()
        NouvelleBase()
        AjouterAuteur("Goscinny", "Scénariste")
        AjouterAuteur("Uderzo", "Dessinateur")
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' The expected pair shows that index 0 of the scenarist list must be Goscinny
                   ' and index 1 of the drawer list Uderzo, each taken from its own list.
                   fenetre.choose_scenarist.SelectedIndex = 0
                   fenetre.choose_dessinateur.SelectedIndex = 1
                   fenetre.create_album.PerformClick()
                   ' Read from the dataset rather than the base, since Créer has not saved the
                   ' row.
                   Dim album As DataRow = fenetre.AlbumsDataSet.ALBUMS.Rows(0)
                   Assert.Equal("Goscinny/Uderzo", String.Concat(album("Scénariste"), "/", album("Dessinateur")))
               End Sub)
    End Sub

    <Fact>
    Sub Actualiser_montre_ce_que_la_base_contient_desormais()
        NouvelleBase()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   ' Rows are added to the base after the window has loaded, so the counts show 1
                   ' only if actualise reloads them.
                   AjouterAlbum("Lucien 1", "Casterman", 10, 20)
                   AjouterAuteur("Margerin", "Dessinateur")
                   fenetre.actualise.PerformClick()
                   Assert.Equal("1 Albums dans la Collection", fenetre.nbr_albums_view.Text)
                   Assert.Equal("1 Auteurs repertoriés dans la Collection", fenetre.nbr_auteurs_view.Text)
                   Assert.Equal(1, fenetre.view_collec.Rows.Count)
               End Sub)
    End Sub

End Class
