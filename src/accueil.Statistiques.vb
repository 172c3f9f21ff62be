Option Explicit On


Imports System.Data.OleDb
Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    Private Sub Calc_stats_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Calc_stats.Click

        Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        Dim myConnexionSql As New OleDbConnection(connectionString)
        Dim comptage_albums As New OleDbCommand
        myConnexionSql.Open()
        comptage_albums.Connection = myConnexionSql 'Etablissement de la connexion
        comptage_albums.CommandText = "SELECT COUNT(*) FROM ALBUMS"
        comptage_albums.ExecuteNonQuery()

        Dim nbr_albums As Integer = comptage_albums.ExecuteScalar() 'On sait désormais le nombre total d'albums dans la table ALBUMS


        If nbr_albums < 5 Then
            MsgBox("Vous avez actuelement " & nbr_albums & " albums dans votre collection. Pour acceder aux statistiques complètes, vous devez avoir au moins 5 albums correctement renseignés.", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Veuillez patienter pendant le calcul des statistiques... Le temps de cette opération varie selon la taille de votre collection...", MsgBoxStyle.Information)

            Dim comptage_series As New OleDbCommand, nbr_series As Integer

            Dim nbr_auteurs As Integer, nb_scenaristes As Integer, nb_dessinateurs As Integer, nb_planches_moyen As Integer, nb_planches_total As Integer, Cote_Total As Integer, Achat_Total As Integer

            comptage_series.Connection = myConnexionSql 'Etablissement de la connexion
            comptage_series.CommandText = "SELECT COUNT(*) FROM SERIES"

            comptage_series.ExecuteNonQuery()
            nbr_series = comptage_series.ExecuteScalar() 'On sait désormais le nombre total de séries différentes dans la collection


            Dim comptage_auteurs As New OleDbCommand
            comptage_auteurs.Connection = myConnexionSql 'Etablissement de la connexion
            comptage_auteurs.CommandText = "SELECT COUNT(*) FROM AUTEURS"

            comptage_auteurs.ExecuteNonQuery()
            nbr_auteurs = comptage_auteurs.ExecuteScalar() 'On sait désormais le nombre total d'auteurs


            Dim Auteurs_Scenaristes As New OleDbCommand
            Auteurs_Scenaristes.Connection = myConnexionSql 'Etablissement de la connexion
            Auteurs_Scenaristes.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Scénariste'"

            Auteurs_Scenaristes.ExecuteNonQuery()
            nb_scenaristes = Auteurs_Scenaristes.ExecuteScalar() 'On sait désormais le nombre de scénaristes


            Dim Auteurs_Dessinateurs As New OleDbCommand
            Auteurs_Dessinateurs.Connection = myConnexionSql 'Etablissement de la connexion
            Auteurs_Dessinateurs.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Dessinateur'"

            Auteurs_Dessinateurs.ExecuteNonQuery()
            nb_dessinateurs = Auteurs_Dessinateurs.ExecuteScalar() 'On sait désormais le nombre de dessinateurs


            Dim Stat_nbPlanches_moyen As New OleDbCommand
            Stat_nbPlanches_moyen.Connection = myConnexionSql 'Etablissement de la connexion
            Stat_nbPlanches_moyen.CommandText = "SELECT AVG(NbPlanches) FROM ALBUMS"

            Stat_nbPlanches_moyen.ExecuteNonQuery()
            nb_planches_moyen = ZeroSiVide(Stat_nbPlanches_moyen.ExecuteScalar()) 'On sait désormais la moyenne de planches par album


            Dim Stat_nbPlanches_total As New OleDbCommand
            Stat_nbPlanches_total.Connection = myConnexionSql 'Etablissement de la connexion
            Stat_nbPlanches_total.CommandText = "SELECT SUM(NbPlanches) FROM ALBUMS"

            Stat_nbPlanches_total.ExecuteNonQuery()
            nb_planches_total = ZeroSiVide(Stat_nbPlanches_total.ExecuteScalar()) 'On sait désormais la somme des planches (total)


            Dim Value_Cote_totale As New OleDbCommand
            Value_Cote_totale.Connection = myConnexionSql 'Etablissement de la connexion
            Value_Cote_totale.CommandText = "SELECT SUM(Cote) FROM ALBUMS"

            Value_Cote_totale.ExecuteNonQuery()
            Cote_Total = ZeroSiVide(Value_Cote_totale.ExecuteScalar()) 'On sait désormais le total de la cote des albums


            Dim Value_PrixAchat_totale As New OleDbCommand
            Value_PrixAchat_totale.Connection = myConnexionSql 'Etablissement de la connexion
            Value_PrixAchat_totale.CommandText = "SELECT SUM(PrixAchat) FROM ALBUMS"

            Value_PrixAchat_totale.ExecuteNonQuery()
            Achat_Total = ZeroSiVide(Value_PrixAchat_totale.ExecuteScalar()) 'On sait désormais le total en euros de la valeur d'achat de la collection


            Dim CastermanCpt As New OleDbCommand, Casterman As String

            CastermanCpt.Connection = myConnexionSql 'Etablissement de la connexion
            CastermanCpt.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Casterman'"

            CastermanCpt.ExecuteNonQuery()
            Casterman = CastermanCpt.ExecuteScalar() 'On sait désormais le nombre d'album de Casterman


            Dim DupuisCpt As New OleDbCommand, Dupuis As String
            DupuisCpt.Connection = myConnexionSql 'Etablissement de la connexion
            DupuisCpt.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dupuis'"

            DupuisCpt.ExecuteNonQuery()
            Dupuis = DupuisCpt.ExecuteScalar() 'On sait désormais le nombre d'album de Dupuis


            Dim DargaudCpt As New OleDbCommand, Dargaud As String
            DargaudCpt.Connection = myConnexionSql 'Etablissement de la connexion
            DargaudCpt.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dargaud'"

            DargaudCpt.ExecuteNonQuery()
            Dargaud = DargaudCpt.ExecuteScalar() 'On sait désormais le nombre d'album de Dargaud


            Dim DelcourtCpt As New OleDbCommand, Delcourt As String
            DelcourtCpt.Connection = myConnexionSql 'Etablissement de la connexion
            DelcourtCpt.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Delcourt'"

            DelcourtCpt.ExecuteNonQuery()
            Delcourt = DelcourtCpt.ExecuteScalar() 'On sait désormais le nombre d'album de Delcourt


            Dim nb_casterman As Integer, nb_dupuis As Integer, nb_dargaud As Integer, nb_delcourt As Integer
            If Casterman Is Nothing Then
                nb_casterman = 0
            Else
                nb_casterman = CInt(Casterman) 'Convertion de la valeur de Casterman dans un nombre nb_casterman.
            End If

            If Dupuis Is Nothing Then
                nb_dupuis = 0
            Else
                nb_dupuis = CInt(Dupuis) 'Convertion de la valeur de Dupuis dans un nombre nb_dupuis.
            End If

            If Dargaud Is Nothing Then
                nb_dargaud = 0
            Else
                nb_dargaud = CInt(Dargaud) 'Convertion de la valeur de Dargaud dans un nombre nb_dargaud.
            End If

            If Delcourt Is Nothing Then
                nb_delcourt = 0
            Else
                nb_delcourt = CInt(Delcourt) 'Convertion de la valeur de Delcourt dans un nombre nb_delcourt.
            End If


            Dim nb_connus As Integer = nb_casterman + nb_dupuis + nb_dargaud + nb_delcourt 'On fait la somme des étapes puis on peut adopter une stratégie différente pour la considérations des pourcentages de Casterman, Dupuis, Dargaud et Delcourt

            Dim nb_autres As Integer = nbr_albums - nb_connus


            Dim per_casterman As Integer = nb_casterman / nbr_albums * 100 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim per_dupuis As Integer = nb_dupuis / nbr_albums * 100 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim per_dargaud As Integer = nb_dargaud / nbr_albums * 100 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim per_delcourt As Integer = nb_delcourt / nbr_albums * 100 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim per_autres As Integer = nb_autres / nbr_albums * 100 'On effectue la convertion du Double en Integer pour l'insérer dans le texte


            castermanpc.Text = nb_casterman & " Album(s) Casterman soit " & per_casterman & "%" 'Modification des étiquettes pour la partie Editeurs
            dupuispc.Text = nb_dupuis & " Album(s) Dupuis soit " & per_dupuis & "%"
            dargaudpc.Text = nb_dargaud & " Album(s) Dargaud soit " & per_dargaud & "%"
            delcourtpc.Text = nb_delcourt & " Album(s) Delcourt soit " & per_delcourt & "%"
            autrespc.Text = nb_autres & " Album(s) d'autres éditeurs soit " & per_autres & "%"

            Dim length_casterman As Integer, length_dupuis As Integer, length_dargaud As Integer, length_delcourt As Integer, length_autres As Integer 'Le conteneur des barres fait 240 pixels, ce qui représente 100% des albums. Chaque éditeur reçoit une longueur proportionnelle à son nombre d'albums.
            length_casterman = ((nb_casterman / nbr_albums) * 240)

            length_dupuis = ((nb_dupuis / nbr_albums) * 240)

            length_dargaud = ((nb_dargaud / nbr_albums) * 240)

            length_delcourt = ((nb_delcourt / nbr_albums) * 240)

            length_autres = ((nb_autres / nbr_albums) * 240)


            castermanbarre.Size = New Size(length_casterman, 16) 'Ici, la methode de geometrie va indiquer la longueur de l'étiquette qui est directement liée à la taille du conteneur (i.e : 240 px)
            dupuisbarre.Size = New Size(length_dupuis, 16)
            dargaudbarre.Size = New Size(length_dargaud, 16)
            delcourtbarre.Size = New Size(length_delcourt, 16)
            autresbarre.Size = New Size(length_autres, 16)


            Dim PercentScenaristes_Real As Single = nb_scenaristes / nbr_auteurs * 100
            Dim PercentDessinateurs_Real As Single = nb_dessinateurs / nbr_auteurs * 100
            Dim AlbumParSerie As Single = nbr_albums / nbr_series
            albumsparserie.Text = AlbumParSerie & " Albums par série"
            Dim AlbumParAuteur As Single = nbr_albums / nbr_auteurs
            albumsparauteur.Text = AlbumParAuteur & " Albums par auteur"
            Dim SerieParAuteur As Single = nbr_series / nbr_auteurs


            Dim nb_planches_moyen_serie As Integer = If(nbr_series = 0, 0, nb_planches_total / nbr_series)

            Dim PrixParAlbumAchat As Integer = Achat_Total / nbr_albums
            Dim PrixParSerieAchat As Integer = If(nbr_series = 0, 0, Achat_Total / nbr_series)

            Dim PrixParAlbumValue As Integer = Cote_Total / nbr_albums
            Dim PrixParSerieValue As Integer = If(nbr_series = 0, 0, Cote_Total / nbr_series)


            achatparalbum.Text = "Valeur moyenne d'un album à l'achat : " & PrixParAlbumAchat & "€"
            achatparserie.Text = "Valeur moyenne d'une série à l'achat : " & PrixParSerieAchat & "€"
            coteparalbum.Text = "Valeur moyenne d'un album à la cote : " & PrixParAlbumValue & "€"
            coteparserie.Text = "Valeur moyenne d'une série à la cote : " & PrixParSerieValue & "€"

            'Coté graphique
            Dim graph_length_cote As Integer, graph_length_achat As Integer 'Le graphique fait 240 pixels, ce qui représente 100% de la somme de la cote et de l'achat. La longueur de chaque étiquette est proportionnelle à sa part de cette somme.
            If Cote_Total + Achat_Total <> 0 Then graph_length_cote = ((Cote_Total / (Cote_Total + Achat_Total)) * 240) 'Les deux lignes suivantes vont permettre de connaitre le pourcentage que va prendre l'étiquette 'Cote'

            value_graph_cote_total.Size = New Size(graph_length_cote, 50)

            graph_cote_tot.Text = Cote_Total & "€"

            If Cote_Total + Achat_Total <> 0 Then graph_length_achat = ((Achat_Total / (Cote_Total + Achat_Total)) * 240) 'Les deux lignes suivantes vont permettre de connaitre le pourcentage que va prendre l'étiquette 'Achat'

            value_graph_achat_total.Size = New Size(graph_length_achat, 50)

            graph_achat_tot.Text = Achat_Total & "€"

            nbplanchesparserie.Text = "Nombre de planches moyen par série : " & nb_planches_moyen_serie & ""
            seriesparauteur.Text = SerieParAuteur & " Séries par auteur"
            nbplanchestotal.Text = "Nombre de planches total : " & nb_planches_total & ""
            nbplanchesmoyen.Text = "Nombre de planches moyen par album : " & nb_planches_moyen & ""
            albums.Text = nbr_albums & " Albums"
            series.Text = nbr_series & " Séries"
            auteurs.Text = nbr_auteurs & " Auteurs"
            scenaristes.Text = nb_scenaristes & " Scénaristes (" & PercentScenaristes_Real & "%)"
            dessinateurs.Text = nb_dessinateurs & " Dessinateurs (" & PercentDessinateurs_Real & "%)"

            achattotal.Text = "Valeur totale de la collection à l'achat : " & Achat_Total & "€"
            cotetotal.Text = "Valeur totale de la collection à la cote : " & Cote_Total & "€"


            Dim date_du_jour As Date = Date.Today
            choose_date.Text = date_du_jour
            choose_dl.Text = date_du_jour
            print_date.Text = date_du_jour
            dat.Text = "Nous sommes le " & date_du_jour & "."

            Dim keyname As String = "IS_GBU" 'Clé du registre contenant la license de l'utilisateur.
            Dim reg As Microsoft.Win32.RegistryKey
            reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(keyname) 'Ici, on ouvre la clé cherchée en tant que Sous Clé, avec la méthode OpenSubKey (Ouvrir Sous Clé)

            If reg Is Nothing Then '(Si la clé n'existe pas, l'utilisateur n'est pas enregistré et le logiciel est en version démo.)
                version_demo_or_complete.Text = "Version Démo"
                version.Text = "Version Démo"
            Else
                Dim name1 As String 'Sinon (Si la clé existe)
                Dim serial1 As String
                name1 = reg.GetValue("Name") 'Pour raison de sécurité, on utilise deux protections en comparant deux variables stockées dans le registre.
                serial1 = reg.GetValue("Serial")

                Dim actindex As Integer = Len(name1) 'Cette partie vise à dissimuler la clé de license en utilisant une variable actindex (activation index) en fonction de la longueur en lettre du nom de license de l'utilisateur.
                Dim supercorrectkey As Long = (actindex + 5) * 2537881579968412
                If supercorrectkey = serial1 Then
                    version_demo_or_complete.Text = "Version Complète accordée à : " & name1 & ""
                    version.Text = "License accordée à " & name1 & "."
                Else
                    reg = Microsoft.Win32.Registry.CurrentUser
                    reg.DeleteSubKey("IS_GBU", True)
                    MsgBox("Un problème critique a été detecté dans la license du logiciel. Il est possible que votre clé soit sur liste noire. La clé a été annulée", MsgBoxStyle.Critical)
                End If
            End If


            'Gestion de la taille du projet


            Dim LengthTotal_bd As Long = FileLen(".\Resources\Collection.mdb")
            collec_size.Text = "Taille de la base : " & LengthTotal_bd & " octets"

            '/Gestion de la taille du projet

            'Fin
            general_window.Visible = True
            general_title.Visible = True
            value_window.Visible = True
            value_title.Visible = True
            editeur_window.Visible = True
            editeur_title.Visible = True
        End If

        myConnexionSql.Close()

    End Sub

    ''' <summary>
    ''' SUM and AVG give NULL where no album has the value: the statistics count it as 0.
    ''' </summary>
    Private Shared Function ZeroSiVide(ByVal valeur As Object) As Object
        If IsDBNull(valeur) Then Return 0
        Return valeur
    End Function

End Class
