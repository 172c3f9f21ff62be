''' <summary>
''' The SQL window opened from the main window, its statements on the base, and the help and schema
''' windows that it opens.
''' </summary>
Public Class FenetreSql

    ''' <summary>
    ''' Sets the statement text and clicks the execute button as a user would, then returns the
    ''' summary label, so each assertion checks the French summary that the window writes itself
    ''' (rows found or rows modified).
    ''' </summary>
    Private Shared Function Executer_dans(ByVal fenetre As requetes_sql, ByVal requete As String) As String
        fenetre.requete.Text = requete
        fenetre.executer.PerformClick()
        Return fenetre.bilan.Text
    End Function

    <Fact>
    Sub Un_SELECT_montre_ses_lignes()
        NouvelleBase()
        AjouterAuteur("Margerin", "Dessinateur")
        AjouterAuteur("Goscinny", "Scénariste")
        Lancer(Sub()
                   Demarrer().FenêtreSQLToolStripMenuItem.PerformClick()
                   Dim fenetre As requetes_sql = Fenetres().requetes_sql
                   Assert.True(fenetre.Visible)
                   ' Of the two authors only Goscinny has the comment 'Scénariste', so the WHERE
                   ' keeps one row: the summary must say 1 and the single grid row must carry that
                   ' name in its NOMouPseudo cell.
                   Assert.Equal("1 ligne(s) trouvée(s)", Executer_dans(fenetre, "SELECT * FROM AUTEURS WHERE Commentaires = 'Scénariste'"))
                   Assert.Equal("Goscinny", Assert.Single(fenetre.resultats.Rows.Cast(Of DataGridViewRow)()).Cells("NOMouPseudo").Value)
               End Sub)
    End Sub

    <Fact>
    Sub Les_exemples_de_l_aide_changent_la_base_comme_ils_le_disent()
        NouvelleBase()
        AjouterAlbum("Lucien 1", "Casterman", 10, 20)
        AjouterAlbum("Lucien 2", "Casterman", 10, 20)
        ' Two series and two Casterman albums give the help examples rows to act on; the checks
        ' after Lancer expect both albums to end as EO and only the Lucien series to remain.
        Executer("INSERT INTO SERIES VALUES ('Lucien', 'Humour', 1)")
        Executer("INSERT INTO SERIES VALUES ('Gaston', 'Humour', 0)")
        Lancer(Sub()
                   Demarrer().launch_sql.PerformClick()
                   ' Cleared after the window opens, so no message shown while starting counts
                   ' against the final Assert.Empty.
                   Messages.Clear()
                   Dim fenetre As requetes_sql = Fenetres().requetes_sql
                   Dim aide As sql_help = Fenetres().sql_help
                   ' The statements are read from the help window's text boxes, so editing those
                   ' examples changes what this test runs and the row counts it expects.
                   Assert.Equal("1 ligne(s) modifiée(s)", Executer_dans(fenetre, aide.insert_exemple.Text))
                   Assert.Equal("2 ligne(s) modifiée(s)", Executer_dans(fenetre, aide.TextBox1.Text))
                   Assert.Equal("1 ligne(s) modifiée(s)", Executer_dans(fenetre, aide.TextBox2.Text))
                   Assert.Empty(Messages)
               End Sub)
        ' Runs on the base after Lancer returns, so it sees what the examples wrote; joining two
        ' columns with '|' lets one Equal check both.
        Assert.Equal("André|Dessinateur", Executer("SELECT Prenom || '|' || Commentaires FROM AUTEURS WHERE NOMouPseudo = 'Franquin'"))
        ' COUNT(*) comes back as a Long, hence 2L; an Integer 2 would not be Equal.
        Assert.Equal(2L, Executer("SELECT COUNT(*) FROM ALBUMS WHERE Edition = 'EO'"))
        Assert.Equal("Lucien", Executer("SELECT group_concat(Titre) FROM SERIES"))
    End Sub

    <Fact>
    Sub Une_requete_fautive_donne_un_message_et_la_fenetre_reste_utilisable()
        NouvelleBase()
        AjouterAuteur("Margerin", "Dessinateur")
        Lancer(Sub()
                   Demarrer().FenêtreSQLToolStripMenuItem.PerformClick()
                   Dim fenetre As requetes_sql = Fenetres().requetes_sql
                   Messages.Clear()
                   ' AUTEUR names no table and the next statement stops after WHERE; each failure
                   ' must raise one message with the shown start, two in all.
                   Executer_dans(fenetre, "DELETE FROM AUTEUR")
                   Executer_dans(fenetre, "SELECT * FROM AUTEURS WHERE")
                   Assert.Equal(2, Messages.Count)
                   Assert.All(Messages, Sub(message) Assert.StartsWith("La requête n'a pas pu être exécutée", message))
                   Assert.True(fenetre.Visible)
                   ' The same window must still run statements, and Margerin must have survived
                   ' the failed DELETE, which the base count below confirms.
                   Assert.Equal("1 ligne(s) trouvée(s)", Executer_dans(fenetre, "SELECT * FROM AUTEURS"))
               End Sub)
        Assert.Equal(1L, Executer("SELECT COUNT(*) FROM AUTEURS"))
    End Sub

    <Fact>
    Sub L_aide_et_le_schema_s_ouvrent_depuis_la_fenetre_et_l_aide_se_rouvre()
        NouvelleBase()
        Lancer(Sub()
                   Demarrer().FenêtreSQLToolStripMenuItem.PerformClick()
                   Dim fenetre As requetes_sql = Fenetres().requetes_sql
                   fenetre.aide.PerformClick()
                   Assert.True(Fenetres().sql_help.Visible)
                   Fenetres().sql_help.close_help.PerformClick()
                   Assert.False(Fenetres().sql_help.Visible)
                   ' A second click must make the help visible again after close_help has hidden
                   ' it.
                   fenetre.aide.PerformClick()
                   Assert.True(Fenetres().sql_help.Visible)
                   fenetre.voir_schema.PerformClick()
                   Assert.True(Fenetres().schema.Visible)
                   Assert.Equal(3, Fenetres().schema.choose_table.TabPages.Count)
               End Sub)
    End Sub

End Class
