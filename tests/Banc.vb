Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test stands on: a collection base of its own, made from the shipped schema in a folder
''' that is both the current folder and |DataDirectory|, and a thread of its own for the forms, where
''' a watcher closes each message box and keeps its text.
''' </summary>
Friend Module Banc

    Friend ReadOnly Messages As New List(Of String)

    ''' <summary>Called once for the first modal window, other than a message box, that shows.</summary>
    Friend Dialogue As Action(Of Form)

    Friend Dossier As String

    Friend Sub NouvelleBase()
        Dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(Dossier, "Resources"))
        Environment.CurrentDirectory = Dossier
        AppDomain.CurrentDomain.SetData("DataDirectory", Dossier)
        Executer(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Collection.sql")))
    End Sub

    Friend Function Executer(ByVal sql As String, ByVal ParamArray valeurs() As Object) As Object
        Using connexion As New SqliteConnection("Data Source=" & Path.Combine(Dossier, "Resources", "Collection.mdb"))
            connexion.Open()
            Using commande As New SqliteCommand(sql, connexion)
                For Each valeur As Object In valeurs
                    commande.Parameters.Add(New SqliteParameter With {.Value = valeur})
                Next
                If sql.StartsWith("SELECT") Then Return commande.ExecuteScalar()
                Return commande.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Friend Sub AjouterAlbum(ByVal titre As String, ByVal editeur As String, ByVal prix As Double, ByVal cote As Double)
        Executer("INSERT INTO ALBUMS ([Série], Titre, Editeur, PrixAchat, Cote, NbPlanches) VALUES ('Lucien', ?, ?, ?, ?, 46)", titre, editeur, prix, cote)
    End Sub

    Friend Sub AjouterAuteur(ByVal nom As String, ByVal role As String)
        Executer("INSERT INTO AUTEURS (NOMouPseudo, Commentaires) VALUES (?, ?)", nom, role)
    End Sub

    ''' <summary>The default instances of the program's forms, those that its own code opens.</summary>
    Friend Function Fenetres() As Global.Gestionnaire_de_Collection_TelneTec.My.MyProject.MyForms
        Return Global.Gestionnaire_de_Collection_TelneTec.My.MyProject.Forms
    End Function

    ''' <summary>The program's main window, opened as the program opens it.</summary>
    Friend Function Demarrer() As accueil
        Dim fenetre As accueil = Fenetres().accueil
        fenetre.Show()
        Application.DoEvents()
        Return fenetre
    End Function

    Friend Sub Lancer(ByVal essai As Action)
        Dim erreur As Exception = Nothing
        Messages.Clear()
        Dialogue = Nothing
        Dim fil As New Thread(
            Sub()
                Dim veilleur As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler veilleur.Tick, AddressOf Veiller
                veilleur.Start()
                Try
                    essai()
                Catch ex As Exception
                    erreur = ex
                End Try
                veilleur.Stop()
                For Each fenetre As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    fenetre.Dispose()
                Next
            End Sub)
        fil.SetApartmentState(ApartmentState.STA)
        fil.Start()
        fil.Join()
        If erreur IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(erreur).Throw()
    End Sub

    Private Sub Veiller(ByVal sender As Object, ByVal e As EventArgs)
        For Each fenetre As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not fenetre.Visible OrElse Not fenetre.Modal Then Continue For
            If TypeName(fenetre) = "MessageBoxForm" Then
                Messages.Add(CStr(fenetre.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fenetre)))
                fenetre.Close()
            ElseIf Dialogue IsNot Nothing Then
                Dim action As Action(Of Form) = Dialogue
                Dialogue = Nothing
                action(fenetre)
            End If
        Next
    End Sub

End Module
