''' <summary>
''' The child process of the Quitter tests, since End stops the whole process: it opens the main window
''' on the base in the folder it is given, edits the first author and clicks the control it is named.
''' It returns 3 only if the program goes on after the click.
''' </summary>
Module Enfant

    Function Main(ByVal arguments() As String) As Integer
        Dossier = arguments(0)
        Environment.CurrentDirectory = Dossier
        AppDomain.CurrentDomain.SetData("DataDirectory", Dossier)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   fenetre.AuteursDataSet4.AUTEURS.Rows(0)("Prenom") = "André"
                   If arguments(1) = "sortie" Then fenetre.sortie.PerformClick() Else fenetre.QuitterToolStripMenuItem.PerformClick()
               End Sub)
        Return 3
    End Function

End Module
