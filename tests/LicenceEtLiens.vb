Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' The about window, the licence manager, the help and the links of the main window. No test
''' computes, types or stores a valid key: only its absence and wrong keys are tried.
''' </summary>
Public Class LicenceEtLiens

    ''' <summary>
    ''' Writes a name and serial under HKCU\IS_GBU that must be rejected; every test using it
    ''' expects the licence code to delete the subkey.
    ''' </summary>
    Private Shared Sub StockerUneCleFausse()
        Dim cle As RegistryKey = Registry.CurrentUser.CreateSubKey("IS_GBU")
        cle.SetValue("Name", "Testeur")
        cle.SetValue("Serial", "12345")
        cle.Close()
    End Sub

    ''' <summary>
    ''' Only tests whether the IS_GBU subkey exists; OpenSubKey returns Nothing when it is absent,
    ''' so a rejected key must remove the whole subkey, not just its values.
    ''' </summary>
    Private Shared Function CleStockee() As Boolean
        Return Registry.CurrentUser.OpenSubKey("IS_GBU") IsNot Nothing
    End Function

    <Fact>
    Sub A_propos_et_le_gestionnaire_de_licence_montrent_la_version_demo_sans_cle()
        NouvelleBase()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   fenetre.apropos.PerformClick()
                   Assert.True(Fenetres().about.Visible)
                   Assert.Equal("Version Démo", Fenetres().about.license.Text)
                   Messages.Clear()
                   fenetre.GestionnaireDeLicenseToolStripMenuItem.PerformClick()
                   Assert.True(Fenetres().license_gestion.Visible)
                   ' With no key, opening the manager raises exactly one message about the demo
                   ' version, and the activation button stays visible.
                   Assert.StartsWith("Vous utilisez la Version Démo", Assert.Single(Messages))
                   Assert.True(Fenetres().license_gestion.activation_button.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' The value chooses where the stored key is caught: for accueil it is written before the main
    ''' window starts, so the startup check must find it; for the other two it is written after
    ''' startup and the check runs when about or the licence manager opens.
    ''' </summary>
    <Theory, InlineData("accueil"), InlineData("about"), InlineData("license_gestion")>
    Sub Une_cle_fausse_stockee_est_supprimee_avec_un_message_critique(ByVal fenetre_verifiant As String)
        NouvelleBase()
        If fenetre_verifiant = "accueil" Then StockerUneCleFausse()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   If fenetre_verifiant <> "accueil" Then
                       StockerUneCleFausse()
                       If fenetre_verifiant = "about" Then fenetre.AProposDuGestionnaireDeCollectionToolStripMenuItem.PerformClick() Else fenetre.license.PerformClick()
                   End If
                   ' Contains only requires one matching message among any others shown.
                   Assert.Contains(Messages, Function(message) message.StartsWith("Un problème critique a été detecté dans la license"))
                   Assert.False(CleStockee())
                   ' Only the licence manager also explains the rejection, in infos_de_license.
                   If fenetre_verifiant = "license_gestion" Then Assert.StartsWith("Une clé de License fausse", Fenetres().license_gestion.infos_de_license.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The Nothing row leaves both fields as the form filled them, so activating with untouched
    ''' fields must be refused as well.
    ''' </summary>
    <Theory, InlineData("Testeur", "12345"), InlineData(Nothing, Nothing)>
    Sub L_activation_d_une_cle_fausse_ou_des_champs_laisses_tels_quels_est_refusee(ByVal nom As String, ByVal cle As String)
        NouvelleBase()
        Lancer(Sub()
                   Demarrer().license.PerformClick()
                   Dim gestion As license_gestion = Fenetres().license_gestion
                   If nom IsNot Nothing Then
                       gestion.activation_name.Text = nom
                       gestion.activation_key.Text = cle
                   End If
                   Messages.Clear()
                   gestion.activation_button.PerformClick()
                   Assert.StartsWith("La clé n'est pas correcte", Assert.Single(Messages))
                   ' A refused activation gives exactly one message and must close the manager.
                   Assert.False(gestion.Visible)
               End Sub)
        Assert.False(CleStockee())
    End Sub

    <Fact>
    Sub Chaque_lien_ouvre_son_adresse_avec_l_explorateur()
        NouvelleBase()
        ' The test reads one line per opened address from the file named by EXPLORER_LOG.
        Dim journal As String = Path.Combine(Dossier, "explorer.log")
        Environment.SetEnvironmentVariable("EXPLORER_LOG", journal)
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   fenetre.Web.PerformClick()
                   fenetre.TelneTecSurLeWebToolStripMenuItem.PerformClick()
                   ' LinkLabel has no PerformClick, so its protected OnLinkClicked is invoked by
                   ' reflection on the first link, raising LinkClicked as a click would.
                   GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fenetre.copyright2, {New LinkLabelLinkClickedEventArgs(fenetre.copyright2.Links(0))})
                   fenetre.forum.PerformClick()
                   fenetre.ObtenezDuSupportSurLeForumToolStripMenuItem.PerformClick()
                   fenetre.mail.PerformClick()
               End Sub)
        ' The six addresses may reach the log after Lancer returns, so it polls every 100 ms for
        ' up to 20 s; if time runs out, the shorter list fails the Equal below.
        Dim attente As Date = Date.Now.AddSeconds(20)
        While (Not File.Exists(journal) OrElse File.ReadAllLines(journal).Length < 6) AndAlso Date.Now < attente
            Threading.Thread.Sleep(100)
        End While
        ' Cleared before asserting, so a failure does not carry the variable into later tests.
        Environment.SetEnvironmentVariable("EXPLORER_LOG", Nothing)
        Dim adresses() As String = File.ReadAllLines(journal)
        Array.Sort(adresses)
        Assert.Equal({"http://www.bd-collection.example", "http://www.bd-collection.example", "http://www.bd-collection.example",
                      "http://www.bd-collection.example/forum", "http://www.bd-collection.example/forum",
                      "mailto:contact@bd-collection.example?subject=A propos de GestiBulles"}, adresses)
    End Sub

    <Fact>
    Sub L_aide_s_ouvre_depuis_le_bouton_et_se_rouvre_depuis_le_menu()
        NouvelleBase()
        Lancer(Sub()
                   Dim fenetre As accueil = Demarrer()
                   fenetre.help.PerformClick()
                   Assert.True(Fenetres().sql_help.Visible)
                   Fenetres().sql_help.close_help.PerformClick()
                   ' The menu item must reopen the same help window after close_help has hidden
                   ' it.
                   fenetre.AideToolStripMenuItem1.PerformClick()
                   Assert.True(Fenetres().sql_help.Visible)
               End Sub)
    End Sub

End Class
