Option Explicit On


Imports System.Data.OleDb
Partial Public Class accueil
    Inherits System.Windows.Forms.Form

    Private Sub Calc_stats_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Calc_stats.Click

        Dim loc_connect_a As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = .\Resources\Collection.mdb"
        Dim cnx_a As New OleDbConnection(loc_connect_a)
        Dim objCmd_a As New OleDbCommand
        cnx_a.Open()
        objCmd_a.Connection = cnx_a 'Etablissement de la connexion
        objCmd_a.CommandText = "SELECT COUNT(*) FROM ALBUMS"
        objCmd_a.ExecuteNonQuery()

        Dim rows_a As Integer = objCmd_a.ExecuteScalar() 'On sait désormais le nombre total d'albums dans la table ALBUMS


        If rows_a < 5 Then
            MsgBox("Vous avez actuelement " & rows_a & " albums dans votre collection. Pour acceder aux statistiques complètes, vous devez avoir au moins 5 albums correctement renseignés.", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Veuillez patienter pendant le calcul des statistiques... Le temps de cette opération varie selon la taille de votre collection...", MsgBoxStyle.Information)

            Dim objCmd As New OleDbCommand, rows As Integer

            Dim rows1 As Integer, rows2 As Integer, rows3 As Integer, rows4 As Integer, rows5 As Integer, rows6 As Integer, rows7 As Integer

            objCmd.Connection = cnx_a 'Etablissement de la connexion
            objCmd.CommandText = "SELECT COUNT(*) FROM SERIES"

            objCmd.ExecuteNonQuery()
            rows = objCmd.ExecuteScalar() 'On sait désormais le nombre total de séries différentes dans la collection


            Dim objCmd1 As New OleDbCommand
            objCmd1.Connection = cnx_a 'Etablissement de la connexion
            objCmd1.CommandText = "SELECT COUNT(*) FROM AUTEURS"

            objCmd1.ExecuteNonQuery()
            rows1 = objCmd1.ExecuteScalar() 'On sait désormais le nombre total d'auteurs


            Dim objCmd2 As New OleDbCommand
            objCmd2.Connection = cnx_a 'Etablissement de la connexion
            objCmd2.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Scénariste'"

            objCmd2.ExecuteNonQuery()
            rows2 = objCmd2.ExecuteScalar() 'On sait désormais le nombre de scénaristes


            Dim objCmd3 As New OleDbCommand
            objCmd3.Connection = cnx_a 'Etablissement de la connexion
            objCmd3.CommandText = "SELECT COUNT(*) FROM AUTEURS WHERE Commentaires = 'Dessinateur'"

            objCmd3.ExecuteNonQuery()
            rows3 = objCmd3.ExecuteScalar() 'On sait désormais le nombre de dessinateurs


            Dim objCmd4 As New OleDbCommand
            objCmd4.Connection = cnx_a 'Etablissement de la connexion
            objCmd4.CommandText = "SELECT AVG(NbPlanches) FROM ALBUMS"

            objCmd4.ExecuteNonQuery()
            rows4 = ZeroSiVide(objCmd4.ExecuteScalar()) 'On sait désormais la moyenne de planches par album


            Dim objCmd5 As New OleDbCommand
            objCmd5.Connection = cnx_a 'Etablissement de la connexion
            objCmd5.CommandText = "SELECT SUM(NbPlanches) FROM ALBUMS"

            objCmd5.ExecuteNonQuery()
            rows5 = ZeroSiVide(objCmd5.ExecuteScalar()) 'On sait désormais la somme des planches (total)


            Dim objCmd6 As New OleDbCommand
            objCmd6.Connection = cnx_a 'Etablissement de la connexion
            objCmd6.CommandText = "SELECT SUM(Cote) FROM ALBUMS"

            objCmd6.ExecuteNonQuery()
            rows6 = ZeroSiVide(objCmd6.ExecuteScalar()) 'On sait désormais le total de la cote des albums


            Dim objCmd7 As New OleDbCommand
            objCmd7.Connection = cnx_a 'Etablissement de la connexion
            objCmd7.CommandText = "SELECT SUM(PrixAchat) FROM ALBUMS"

            objCmd7.ExecuteNonQuery()
            rows7 = ZeroSiVide(objCmd7.ExecuteScalar()) 'On sait désormais le total en euros de la valeur d'achat de la collection


            Dim objCmd8 As New OleDbCommand, rows8a As String

            objCmd8.Connection = cnx_a 'Etablissement de la connexion
            objCmd8.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Casterman'"

            objCmd8.ExecuteNonQuery()
            rows8a = objCmd8.ExecuteScalar() 'On sait désormais le nombre d'album de Casterman


            Dim objCmd8b As New OleDbCommand, rows8b As String
            objCmd8b.Connection = cnx_a 'Etablissement de la connexion
            objCmd8b.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dupuis'"

            objCmd8b.ExecuteNonQuery()
            rows8b = objCmd8b.ExecuteScalar() 'On sait désormais le nombre d'album de Dupuis


            Dim objCmd8c As New OleDbCommand, rows8c As String
            objCmd8c.Connection = cnx_a 'Etablissement de la connexion
            objCmd8c.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Dargaud'"

            objCmd8c.ExecuteNonQuery()
            rows8c = objCmd8c.ExecuteScalar() 'On sait désormais le nombre d'album de Dargaud


            Dim objCmd8d As New OleDbCommand, rows8d As String
            objCmd8d.Connection = cnx_a 'Etablissement de la connexion
            objCmd8d.CommandText = "SELECT COUNT(*) FROM ALBUMS WHERE Editeur = 'Delcourt'"

            objCmd8d.ExecuteNonQuery()
            rows8d = objCmd8d.ExecuteScalar() 'On sait désormais le nombre d'album de Delcourt


            Dim nb8a As Integer, nb8b As Integer, nb8c As Integer, nb8d As Integer
            If rows8a Is Nothing Then
                nb8a = 0
            Else
                nb8a = CInt(rows8a) 'Convertion de la valeur de rows8a dans un nombre nb8a.
            End If

            If rows8b Is Nothing Then
                nb8b = 0
            Else
                nb8b = CInt(rows8b) 'Convertion de la valeur de rows8b dans un nombre nb8b.
            End If

            If rows8c Is Nothing Then
                nb8c = 0
            Else
                nb8c = CInt(rows8c) 'Convertion de la valeur de rows8c dans un nombre nb8c.
            End If

            If rows8d Is Nothing Then
                nb8d = 0
            Else
                nb8d = CInt(rows8d) 'Convertion de la valeur de rows8d dans un nombre nb8d.
            End If


            Dim total_autres As Integer = nb8a + nb8b + nb8c + nb8d 'On fait la somme des étapes puis on peut adopter une stratégie différente pour la considérations des pourcentages de Casterman, Dupuis, Dargaud et Delcourt

            Dim total_autres2 As Integer = rows_a - total_autres


            Dim nbcastermandouble As Double = nb8a / rows_a * 100
            Dim nbcasterman As Integer = CType(nbcastermandouble, Integer) 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim nbdupuisdouble As Double = nb8b / rows_a * 100
            Dim nbdupuis As Integer = CType(nbdupuisdouble, Integer) 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim nbdargauddouble As Double = nb8c / rows_a * 100
            Dim nbdargaud As Integer = CType(nbdargauddouble, Integer) 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim nbdelcourtdouble As Double = nb8d / rows_a * 100
            Dim nbdelcourt As Integer = CType(nbdelcourtdouble, Integer) 'On effectue la convertion du Double en Integer pour l'insérer dans le texte

            Dim nbautresdouble As Double = total_autres2 / rows_a * 100
            Dim nbautres As Integer = CType(nbautresdouble, Integer) 'On effectue la convertion du Double en Integer pour l'insérer dans le texte


            castermanpc.Text = nb8a & " Album(s) Casterman soit " & nbcasterman & "%" 'Modification des étiquettes pour la partie Editeurs
            dupuispc.Text = nb8b & " Album(s) Dupuis soit " & nbdupuis & "%"
            dargaudpc.Text = nb8c & " Album(s) Dargaud soit " & nbdargaud & "%"
            delcourtpc.Text = nb8d & " Album(s) Delcourt soit " & nbdelcourt & "%"
            autrespc.Text = total_autres2 & " Album(s) d'autres éditeurs soit " & nbautres & "%"

            Dim les_240b As New Integer, les_240d As New Integer, les_240c As New Integer, les_240a As New Integer, les_240autres As New Integer 'Le conteneur des barres fait 240 pixels, ce qui représente 100% des albums. Chaque éditeur reçoit une longueur proportionnelle à son nombre d'albums ; pour l'exemple, les_240b concerne les albums Casterman.
            les_240b = ((nb8a / rows_a) * 240) 'Casterman

            les_240d = ((nb8b / rows_a) * 240) 'Dupuis

            les_240c = ((nb8c / rows_a) * 240) 'Dargaud

            les_240a = ((nb8d / rows_a) * 240) 'Delcourt

            les_240autres = ((total_autres2 / rows_a) * 240) 'Autres


            castermanbarre.Size = New Size(les_240b, 16) 'Ici, la methode de geometrie va indiquer la longueur de l'étiquette qui est directement liée à la taille du conteneur (i.e : 240 px)
            dupuisbarre.Size = New Size(les_240d, 16)
            dargaudbarre.Size = New Size(les_240c, 16)
            delcourtbarre.Size = New Size(les_240a, 16)
            autresbarre.Size = New Size(les_240autres, 16)


            Dim avg_alb_series As Single = rows2 / rows1 * 100
            Dim avg_alb_authors As Single = rows3 / rows1 * 100
            Dim avgalb As Single = rows_a / rows
            albumsparserie.Text = avgalb & " Albums par série"
            Dim avgser As Single = rows_a / rows1
            albumsparauteur.Text = avgser & " Albums par auteur"
            Dim avgserpauth As Single = rows / rows1


            Dim average_planche_per_album As Integer = If(rows = 0, 0, rows5 / rows)

            Dim pricebuyperalbum As Integer = rows7 / rows_a
            Dim pricebuypers As Integer = If(rows = 0, 0, rows7 / rows)

            Dim pricecoteperalbum As Integer = rows6 / rows_a
            Dim pricecoteperse As Integer = If(rows = 0, 0, rows6 / rows)


            achatparalbum.Text = "Valeur moyenne d'un album à l'achat : " & pricebuyperalbum & "€"
            achatparserie.Text = "Valeur moyenne d'une série à l'achat : " & pricebuypers & "€"
            coteparalbum.Text = "Valeur moyenne d'un album à la cote : " & pricecoteperalbum & "€"
            coteparserie.Text = "Valeur moyenne d'une série à la cote : " & pricecoteperse & "€"

            'Coté graphique
            Dim les_240 As New Integer, les_240b2 As New Integer 'Le graphique fait 240 pixels, ce qui représente 100% de la somme de la cote et de l'achat. La longueur de chaque étiquette est proportionnelle à sa part de cette somme.
            If rows6 + rows7 <> 0 Then les_240 = ((rows6 / (rows6 + rows7)) * 240) 'Les deux lignes suivantes vont permettre de connaitre le pourcentage que va prendre l'étiquette 'Cote'

            value_graph_cote_total.Size = New Size(les_240, 50)

            graph_cote_tot.Text = rows6 & "€"

            If rows6 + rows7 <> 0 Then les_240b2 = ((rows7 / (rows6 + rows7)) * 240) 'Les deux lignes suivantes vont permettre de connaitre le pourcentage que va prendre l'étiquette 'Achat'

            value_graph_achat_total.Size = New Size(les_240b2, 50)

            graph_achat_tot.Text = rows7 & "€"

            nbplanchesparserie.Text = "Nombre de planches moyen par série : " & average_planche_per_album & ""
            seriesparauteur.Text = avgserpauth & " Séries par auteur"
            nbplanchestotal.Text = "Nombre de planches total : " & rows5 & ""
            nbplanchesmoyen.Text = "Nombre de planches moyen par album : " & rows4 & ""
            albums.Text = rows_a & " Albums"
            series.Text = rows & " Séries"
            auteurs.Text = rows1 & " Auteurs"
            scenaristes.Text = rows2 & " Scénaristes (" & avg_alb_series & "%)"
            dessinateurs.Text = rows3 & " Dessinateurs (" & avg_alb_authors & "%)"

            achattotal.Text = "Valeur totale de la collection à l'achat : " & rows7 & "€"
            cotetotal.Text = "Valeur totale de la collection à la cote : " & rows6 & "€"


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


            Dim taillerep As Long = 0
            taillerep = FileLen(".\Resources\Collection.mdb")
            collec_size.Text = "Taille de la base : " & taillerep & " octets"

            '/Gestion de la taille du projet

            'Fin
            general_window.Visible = True
            general_title.Visible = True
            value_window.Visible = True
            value_title.Visible = True
            editeur_window.Visible = True
            editeur_title.Visible = True
        End If

        cnx_a.Close()

    End Sub

    ''' <summary>
    ''' SUM and AVG give NULL where no album has the value: the statistics count it as 0.
    ''' </summary>
    Private Shared Function ZeroSiVide(ByVal valeur As Object) As Object
        If IsDBNull(valeur) Then Return 0
        Return valeur
    End Function

End Class
