Partial Class accueil
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accueil))
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        Me.select_ecrans = New System.Windows.Forms.ToolStrip
        Me.delete = New System.Windows.Forms.ToolStripButton
        Me.save = New System.Windows.Forms.ToolStripButton
        Me.launch_sql = New System.Windows.Forms.ToolStripButton
        Me.actualise = New System.Windows.Forms.ToolStripButton
        Me.Web = New System.Windows.Forms.ToolStripButton
        Me.forum = New System.Windows.Forms.ToolStripButton
        Me.mail = New System.Windows.Forms.ToolStripButton
        Me.license = New System.Windows.Forms.ToolStripButton
        Me.apropos = New System.Windows.Forms.ToolStripButton
        Me.help = New System.Windows.Forms.ToolStripButton
        Me.sortie = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnregistrerLesModificationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TelneTecSurLeWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FenêtreSQLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.GestionnaireDeLicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.screen_selecter = New System.Windows.Forms.TabControl
        Me.TabAlbums = New System.Windows.Forms.TabPage
        Me.choose_scenarist = New System.Windows.Forms.ComboBox
        Me.AUTEURSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuteursDataSet4 = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet4
        Me.choose_dessinateur = New System.Windows.Forms.ComboBox
        Me.choose_serie = New System.Windows.Forms.ComboBox
        Me.SERIESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesDataSet2 = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet2
        Me.view_collec = New System.Windows.Forms.DataGridView
        Me.logo = New System.Windows.Forms.PictureBox
        Me.recommandations_creation_album = New System.Windows.Forms.Label
        Me.choose_style = New System.Windows.Forms.TextBox
        Me.choose_cote = New System.Windows.Forms.TextBox
        Me.choose_nbplanches = New System.Windows.Forms.TextBox
        Me.choose_collection = New System.Windows.Forms.TextBox
        Me.choose_editor = New System.Windows.Forms.TextBox
        Me.choose_lieu = New System.Windows.Forms.TextBox
        Me.choose_date = New System.Windows.Forms.TextBox
        Me.choose_price = New System.Windows.Forms.TextBox
        Me.choose_edition = New System.Windows.Forms.ComboBox
        Me.choose_dl = New System.Windows.Forms.TextBox
        Me.choose_titre = New System.Windows.Forms.TextBox
        Me.choose_numero = New System.Windows.Forms.TextBox
        Me.create_album = New System.Windows.Forms.Button
        Me.nouvel_album = New System.Windows.Forms.Button
        Me.new_alb_choose_style = New System.Windows.Forms.Label
        Me.new_alb_choose_price = New System.Windows.Forms.Label
        Me.new_alb_choose_cote = New System.Windows.Forms.Label
        Me.new_alb_choose_nb_planches = New System.Windows.Forms.Label
        Me.new_alb_choose_editor = New System.Windows.Forms.Label
        Me.new_alb_choose_achat = New System.Windows.Forms.Label
        Me.new_alb_choose_edition = New System.Windows.Forms.Label
        Me.new_alb_choose_dl = New System.Windows.Forms.Label
        Me.new_alb_choose_dessinateur = New System.Windows.Forms.Label
        Me.new_alb_choose_scenarist = New System.Windows.Forms.Label
        Me.new_alb_choose_title = New System.Windows.Forms.Label
        Me.new_alb_choose_serie = New System.Windows.Forms.Label
        Me.nbr_albums_view = New System.Windows.Forms.Label
        Me.albums_label = New System.Windows.Forms.Label
        Me.albums_toolstrip = New System.Windows.Forms.ToolStrip
        Me.TabSeries = New System.Windows.Forms.TabPage
        Me.series_label = New System.Windows.Forms.Label
        Me.nbr_series_view = New System.Windows.Forms.Label
        Me.SeriesToolstrip = New System.Windows.Forms.ToolStrip
        Me.Label2 = New System.Windows.Forms.Label
        Me.view_series = New System.Windows.Forms.DataGridView
        Me.TitreDeLaSérieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabAuteurs = New System.Windows.Forms.TabPage
        Me.nbr_auteurs_view = New System.Windows.Forms.Label
        Me.auteurs_label = New System.Windows.Forms.Label
        Me.AuteursToolstrip = New System.Windows.Forms.ToolStrip
        Me.view_auteurs = New System.Windows.Forms.DataGridView
        Me.NOMouPseudoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrenomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NaissanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DécèsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentairesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabStats = New System.Windows.Forms.TabPage
        Me.general_window = New System.Windows.Forms.Panel
        Me.stats_rapports = New System.Windows.Forms.GroupBox
        Me.nbplanchesmoyen = New System.Windows.Forms.Label
        Me.seriesparauteur = New System.Windows.Forms.Label
        Me.albumsparauteur = New System.Windows.Forms.Label
        Me.albumsparserie = New System.Windows.Forms.Label
        Me.stats_collec = New System.Windows.Forms.GroupBox
        Me.dessinateurs = New System.Windows.Forms.Label
        Me.scenaristes = New System.Windows.Forms.Label
        Me.dont = New System.Windows.Forms.Label
        Me.auteurs = New System.Windows.Forms.Label
        Me.series = New System.Windows.Forms.Label
        Me.albums = New System.Windows.Forms.Label
        Me.general_title = New System.Windows.Forms.Panel
        Me.general_titre = New System.Windows.Forms.Label
        Me.stats_gestibulles = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.collec_size = New System.Windows.Forms.Label
        Me.ver = New System.Windows.Forms.Label
        Me.version = New System.Windows.Forms.Label
        Me.dat = New System.Windows.Forms.Label
        Me.Calc_stats = New System.Windows.Forms.Button
        Me.head_title_stats = New System.Windows.Forms.Label
        Me.stats_title = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ListIMG_Screens = New System.Windows.Forms.ImageList(Me.components)
        Me.SeriesDataSet = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet
        Me.AuteursDataSet = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet
        Me.SERIESTableAdapter = New Gestionnaire_de_Collection_TelneTec.SeriesDataSetTableAdapters.SERIESTableAdapter
        Me.SERIESTableAdapter1 = New Gestionnaire_de_Collection_TelneTec.SeriesDataSet2TableAdapters.SERIESTableAdapter
        Me.AUTEURSTableAdapter = New Gestionnaire_de_Collection_TelneTec.AuteursDataSet4TableAdapters.AUTEURSTableAdapter
        Me.copyright = New System.Windows.Forms.Label
        Me.copyright2 = New System.Windows.Forms.LinkLabel
        Me.copyright3 = New System.Windows.Forms.Label
        Me.version_demo_or_complete = New System.Windows.Forms.Label
        Me.print_date = New System.Windows.Forms.Label
        Me.choose_couv = New System.Windows.Forms.OpenFileDialog
        Me.AlbumsDataSet = New Gestionnaire_de_Collection_TelneTec.AlbumsDataSet
        Me.ALBUMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ALBUMSTableAdapter = New Gestionnaire_de_Collection_TelneTec.AlbumsDataSetTableAdapters.ALBUMSTableAdapter
        Me.SérieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ScénaristeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DessinateurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrixAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateAchatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LieuDachatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditeurDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollectionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbPlanchesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nbplanchestotal = New System.Windows.Forms.Label
        Me.nbplanchesparserie = New System.Windows.Forms.Label
        Me.value_window = New System.Windows.Forms.Panel
        Me.value_graph = New System.Windows.Forms.GroupBox
        Me.value_title = New System.Windows.Forms.Panel
        Me.value_titre = New System.Windows.Forms.Label
        Me.value_chiffres = New System.Windows.Forms.GroupBox
        Me.achatparserie = New System.Windows.Forms.Label
        Me.achatparalbum = New System.Windows.Forms.Label
        Me.cotetotal = New System.Windows.Forms.Label
        Me.achattotal = New System.Windows.Forms.Label
        Me.coteparalbum = New System.Windows.Forms.Label
        Me.coteparserie = New System.Windows.Forms.Label
        Me.value_graph_bg = New System.Windows.Forms.Panel
        Me.value_graph_cote_total = New System.Windows.Forms.Panel
        Me.graph_cote_tot = New System.Windows.Forms.Label
        Me.value_graph_achat_total = New System.Windows.Forms.Panel
        Me.graph_achat_tot = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.legende_cote = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.legende_achat = New System.Windows.Forms.Label
        Me.editeur_window = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.dupuisbarre = New System.Windows.Forms.Panel
        Me.castermanbarre = New System.Windows.Forms.Panel
        Me.editeur_title = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.editeurs_chiffres = New System.Windows.Forms.GroupBox
        Me.autrespc = New System.Windows.Forms.Label
        Me.delcourtpc = New System.Windows.Forms.Label
        Me.dargaudpc = New System.Windows.Forms.Label
        Me.dupuispc = New System.Windows.Forms.Label
        Me.castermanpc = New System.Windows.Forms.Label
        Me.delcourtbarre = New System.Windows.Forms.Panel
        Me.dargaudbarre = New System.Windows.Forms.Panel
        Me.autresbarre = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.select_ecrans.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.screen_selecter.SuspendLayout()
        Me.TabAlbums.SuspendLayout()
        CType(Me.AUTEURSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuteursDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SERIESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.view_collec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSeries.SuspendLayout()
        CType(Me.view_series, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAuteurs.SuspendLayout()
        CType(Me.view_auteurs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStats.SuspendLayout()
        Me.general_window.SuspendLayout()
        Me.stats_rapports.SuspendLayout()
        Me.stats_collec.SuspendLayout()
        Me.general_title.SuspendLayout()
        Me.stats_gestibulles.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuteursDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbumsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ALBUMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.value_window.SuspendLayout()
        Me.value_graph.SuspendLayout()
        Me.value_title.SuspendLayout()
        Me.value_chiffres.SuspendLayout()
        Me.value_graph_bg.SuspendLayout()
        Me.value_graph_cote_total.SuspendLayout()
        Me.value_graph_achat_total.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.editeur_window.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.editeur_title.SuspendLayout()
        Me.editeurs_chiffres.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'select_ecrans
        '
        Me.select_ecrans.BackColor = System.Drawing.Color.AliceBlue
        Me.select_ecrans.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.select_ecrans.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.delete, Me.save, Me.launch_sql, Me.actualise, Me.Web, Me.forum, Me.mail, Me.license, Me.apropos, Me.help, Me.sortie})
        Me.select_ecrans.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.select_ecrans.Location = New System.Drawing.Point(0, 24)
        Me.select_ecrans.Name = "select_ecrans"
        Me.select_ecrans.Size = New System.Drawing.Size(922, 42)
        Me.select_ecrans.Stretch = True
        Me.select_ecrans.TabIndex = 0
        Me.select_ecrans.TabStop = True
        Me.select_ecrans.Text = "Choisir un écran"
        '
        'delete
        '
        Me.delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.delete.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.delete.Name = "delete"
        Me.delete.Size = New System.Drawing.Size(39, 39)
        Me.delete.Text = "Supprimer un album"
        '
        'save
        '
        Me.save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.save.Image = My.Resources.Resources.Floppy
        Me.save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(39, 39)
        Me.save.Text = "Enregistrer les modifications"
        '
        'launch_sql
        '
        Me.launch_sql.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.launch_sql.Image = My.Resources.Resources.My_Computer2
        Me.launch_sql.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.launch_sql.Name = "launch_sql"
        Me.launch_sql.Size = New System.Drawing.Size(39, 39)
        Me.launch_sql.Text = "Requêtes SQL sur mesure"
        '
        'actualise
        '
        Me.actualise.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.actualise.Image = My.Resources.Resources.Favourites
        Me.actualise.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.actualise.Name = "actualise"
        Me.actualise.Size = New System.Drawing.Size(39, 39)
        Me.actualise.Text = "Actualiser l'affichage"
        '
        'Web
        '
        Me.Web.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Web.Image = My.Resources.Resources.Globe
        Me.Web.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(39, 39)
        Me.Web.Text = "TelneTec sur le Web"
        '
        'forum
        '
        Me.forum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.forum.Image = My.Resources.Resources.Chat
        Me.forum.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forum.Name = "forum"
        Me.forum.Size = New System.Drawing.Size(39, 39)
        Me.forum.Text = "Le Forum du Logiciel"
        '
        'mail
        '
        Me.mail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mail.Image = My.Resources.Resources.email
        Me.mail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(39, 39)
        Me.mail.Text = "M'Ecrire à propos du Logiciel"
        '
        'license
        '
        Me.license.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.license.Image = My.Resources.Resources.Control_Panel3
        Me.license.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.license.Name = "license"
        Me.license.Size = New System.Drawing.Size(39, 39)
        Me.license.Text = "License"
        '
        'apropos
        '
        Me.apropos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.apropos.Image = My.Resources.Resources.Notes
        Me.apropos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.apropos.Name = "apropos"
        Me.apropos.Size = New System.Drawing.Size(39, 39)
        Me.apropos.Text = "A propos de ce programme"
        '
        'help
        '
        Me.help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.help.Image = My.Resources.Resources.Help
        Me.help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.help.Name = "help"
        Me.help.Size = New System.Drawing.Size(39, 39)
        Me.help.Text = "Accéder à l'aide du Logiciel"
        '
        'sortie
        '
        Me.sortie.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.sortie.Image = My.Resources.Resources.Log_Off
        Me.sortie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.sortie.Name = "sortie"
        Me.sortie.Size = New System.Drawing.Size(39, 39)
        Me.sortie.Text = "Enregistrer et quitter"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OutilsToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(922, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "Menu du Gestionnaire"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnregistrerLesModificationsToolStripMenuItem, Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem, Me.ToolStripSeparator2, Me.TelneTecSurLeWebToolStripMenuItem, Me.VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem, Me.ToolStripSeparator1, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Image = My.Resources.Resources.Download_Drive
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'EnregistrerLesModificationsToolStripMenuItem
        '
        Me.EnregistrerLesModificationsToolStripMenuItem.Image = My.Resources.Resources.Floppy
        Me.EnregistrerLesModificationsToolStripMenuItem.Name = "EnregistrerLesModificationsToolStripMenuItem"
        Me.EnregistrerLesModificationsToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.EnregistrerLesModificationsToolStripMenuItem.Text = "Enregistrer les Modifications"
        '
        'SupprimerUnAlbumDeLaCollectionToolStripMenuItem
        '
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Image = My.Resources.Resources.Recycle_Bin_Full4
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Name = "SupprimerUnAlbumDeLaCollectionToolStripMenuItem"
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.SupprimerUnAlbumDeLaCollectionToolStripMenuItem.Text = "Supprimer un album de la Collection"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(327, 6)
        '
        'TelneTecSurLeWebToolStripMenuItem
        '
        Me.TelneTecSurLeWebToolStripMenuItem.Image = My.Resources.Resources.Globe
        Me.TelneTecSurLeWebToolStripMenuItem.Name = "TelneTecSurLeWebToolStripMenuItem"
        Me.TelneTecSurLeWebToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.TelneTecSurLeWebToolStripMenuItem.Text = "TelneTec sur le Web"
        '
        'VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem
        '
        Me.VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem.Image = My.Resources.Resources.weborama_mini
        Me.VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem.Name = "VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem"
        Me.VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.VoterPourCeLogicielAuClassementWeboramaToolStripMenuItem.Text = "Voter pour ce Logiciel au Classement Weborama"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(327, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Image = My.Resources.Resources.Log_Off
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FenêtreSQLToolStripMenuItem, Me.ToolStripSeparator4, Me.GestionnaireDeLicenseToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Image = My.Resources.Resources.Clock
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.OutilsToolStripMenuItem.Text = "Outils"
        '
        'FenêtreSQLToolStripMenuItem
        '
        Me.FenêtreSQLToolStripMenuItem.Image = My.Resources.Resources.My_Computer2
        Me.FenêtreSQLToolStripMenuItem.Name = "FenêtreSQLToolStripMenuItem"
        Me.FenêtreSQLToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.FenêtreSQLToolStripMenuItem.Text = "Requètes SQL sur mesure"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(204, 6)
        '
        'GestionnaireDeLicenseToolStripMenuItem
        '
        Me.GestionnaireDeLicenseToolStripMenuItem.Image = My.Resources.Resources.Control_Panel3
        Me.GestionnaireDeLicenseToolStripMenuItem.Name = "GestionnaireDeLicenseToolStripMenuItem"
        Me.GestionnaireDeLicenseToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GestionnaireDeLicenseToolStripMenuItem.Text = "Gestionnaire de License"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem1, Me.AProposDuGestionnaireDeCollectionToolStripMenuItem, Me.ToolStripSeparator3, Me.ObtenezDuSupportSurLeForumToolStripMenuItem})
        Me.AideToolStripMenuItem.Image = My.Resources.Resources.Search__2_
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'AideToolStripMenuItem1
        '
        Me.AideToolStripMenuItem1.Image = My.Resources.Resources.Help
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(246, 22)
        Me.AideToolStripMenuItem1.Text = "Aide"
        '
        'AProposDuGestionnaireDeCollectionToolStripMenuItem
        '
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Image = My.Resources.Resources.Notes
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Name = "AProposDuGestionnaireDeCollectionToolStripMenuItem"
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.AProposDuGestionnaireDeCollectionToolStripMenuItem.Text = "A propos de GestiBulles"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(243, 6)
        '
        'ObtenezDuSupportSurLeForumToolStripMenuItem
        '
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Image = My.Resources.Resources.Chat
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Name = "ObtenezDuSupportSurLeForumToolStripMenuItem"
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ObtenezDuSupportSurLeForumToolStripMenuItem.Text = "Obtenez du support sur le forum"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 647)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(922, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'screen_selecter
        '
        Me.screen_selecter.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.screen_selecter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.screen_selecter.Controls.Add(Me.TabAlbums)
        Me.screen_selecter.Controls.Add(Me.TabSeries)
        Me.screen_selecter.Controls.Add(Me.TabAuteurs)
        Me.screen_selecter.Controls.Add(Me.TabStats)
        Me.screen_selecter.HotTrack = True
        Me.screen_selecter.ImageList = Me.ListIMG_Screens
        Me.screen_selecter.ItemSize = New System.Drawing.Size(60, 60)
        Me.screen_selecter.Location = New System.Drawing.Point(0, 66)
        Me.screen_selecter.Multiline = True
        Me.screen_selecter.Name = "screen_selecter"
        Me.screen_selecter.SelectedIndex = 0
        Me.screen_selecter.ShowToolTips = True
        Me.screen_selecter.Size = New System.Drawing.Size(923, 581)
        Me.screen_selecter.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.screen_selecter.TabIndex = 4
        '
        'TabAlbums
        '
        Me.TabAlbums.Controls.Add(Me.choose_scenarist)
        Me.TabAlbums.Controls.Add(Me.choose_dessinateur)
        Me.TabAlbums.Controls.Add(Me.choose_serie)
        Me.TabAlbums.Controls.Add(Me.view_collec)
        Me.TabAlbums.Controls.Add(Me.logo)
        Me.TabAlbums.Controls.Add(Me.recommandations_creation_album)
        Me.TabAlbums.Controls.Add(Me.choose_style)
        Me.TabAlbums.Controls.Add(Me.choose_cote)
        Me.TabAlbums.Controls.Add(Me.choose_nbplanches)
        Me.TabAlbums.Controls.Add(Me.choose_collection)
        Me.TabAlbums.Controls.Add(Me.choose_editor)
        Me.TabAlbums.Controls.Add(Me.choose_lieu)
        Me.TabAlbums.Controls.Add(Me.choose_date)
        Me.TabAlbums.Controls.Add(Me.choose_price)
        Me.TabAlbums.Controls.Add(Me.choose_edition)
        Me.TabAlbums.Controls.Add(Me.choose_dl)
        Me.TabAlbums.Controls.Add(Me.choose_titre)
        Me.TabAlbums.Controls.Add(Me.choose_numero)
        Me.TabAlbums.Controls.Add(Me.create_album)
        Me.TabAlbums.Controls.Add(Me.nouvel_album)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_style)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_price)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_cote)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_nb_planches)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_editor)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_achat)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_edition)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_dl)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_dessinateur)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_scenarist)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_title)
        Me.TabAlbums.Controls.Add(Me.new_alb_choose_serie)
        Me.TabAlbums.Controls.Add(Me.nbr_albums_view)
        Me.TabAlbums.Controls.Add(Me.albums_label)
        Me.TabAlbums.Controls.Add(Me.albums_toolstrip)
        Me.TabAlbums.ImageIndex = 1
        Me.TabAlbums.Location = New System.Drawing.Point(64, 4)
        Me.TabAlbums.Name = "TabAlbums"
        Me.TabAlbums.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAlbums.Size = New System.Drawing.Size(855, 480)
        Me.TabAlbums.TabIndex = 0
        Me.TabAlbums.UseVisualStyleBackColor = True
        '
        'choose_scenarist
        '
        Me.choose_scenarist.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_scenarist.DataSource = Me.AUTEURSBindingSource
        Me.choose_scenarist.DisplayMember = "NOMouPseudo"
        Me.choose_scenarist.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_scenarist.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_scenarist.FormattingEnabled = True
        Me.choose_scenarist.Location = New System.Drawing.Point(437, 47)
        Me.choose_scenarist.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_scenarist.Name = "choose_scenarist"
        Me.choose_scenarist.Size = New System.Drawing.Size(172, 24)
        Me.choose_scenarist.TabIndex = 31
        '
        'AUTEURSBindingSource
        '
        Me.AUTEURSBindingSource.DataMember = "AUTEURS"
        Me.AUTEURSBindingSource.DataSource = Me.AuteursDataSet4
        '
        'AuteursDataSet4
        '
        Me.AuteursDataSet4.DataSetName = "AuteursDataSet4"
        Me.AuteursDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'choose_dessinateur
        '
        Me.choose_dessinateur.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_dessinateur.DataSource = Me.AuteursDataSet4.AUTEURS
        Me.choose_dessinateur.DisplayMember = "NOMouPseudo"
        Me.choose_dessinateur.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_dessinateur.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_dessinateur.FormattingEnabled = True
        Me.choose_dessinateur.Location = New System.Drawing.Point(437, 71)
        Me.choose_dessinateur.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_dessinateur.Name = "choose_dessinateur"
        Me.choose_dessinateur.Size = New System.Drawing.Size(172, 24)
        Me.choose_dessinateur.TabIndex = 32
        '
        'choose_serie
        '
        Me.choose_serie.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_serie.DataSource = Me.SERIESBindingSource
        Me.choose_serie.DisplayMember = "Titre"
        Me.choose_serie.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_serie.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_serie.FormattingEnabled = True
        Me.choose_serie.Location = New System.Drawing.Point(437, 8)
        Me.choose_serie.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_serie.Name = "choose_serie"
        Me.choose_serie.Size = New System.Drawing.Size(172, 24)
        Me.choose_serie.TabIndex = 28
        '
        'SERIESBindingSource
        '
        Me.SERIESBindingSource.DataMember = "SERIES"
        Me.SERIESBindingSource.DataSource = Me.SeriesDataSet2
        '
        'SeriesDataSet2
        '
        Me.SeriesDataSet2.DataSetName = "SeriesDataSet2"
        Me.SeriesDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'view_collec
        '
        Me.view_collec.AllowUserToAddRows = False
        Me.view_collec.AllowUserToOrderColumns = True
        Me.view_collec.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_collec.AutoGenerateColumns = False
        Me.view_collec.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.view_collec.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.view_collec.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_collec.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.view_collec.ColumnHeadersHeight = 25
        Me.view_collec.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SérieDataGridViewTextBoxColumn, Me.NumeroDataGridViewTextBoxColumn, Me.TitreDataGridViewTextBoxColumn, Me.ScénaristeDataGridViewTextBoxColumn, Me.DessinateurDataGridViewTextBoxColumn, Me.DLDataGridViewTextBoxColumn, Me.EditionDataGridViewTextBoxColumn, Me.PrixAchatDataGridViewTextBoxColumn, Me.DateAchatDataGridViewTextBoxColumn, Me.LieuDachatDataGridViewTextBoxColumn, Me.EditeurDataGridViewTextBoxColumn, Me.CollectionDataGridViewTextBoxColumn, Me.NbPlanchesDataGridViewTextBoxColumn, Me.CoteDataGridViewTextBoxColumn, Me.StyleDataGridViewTextBoxColumn, Me.CommentairesPersonnelsDataGridViewTextBoxColumn})
        Me.view_collec.DataSource = Me.ALBUMSBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.view_collec.DefaultCellStyle = DataGridViewCellStyle9
        Me.view_collec.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.view_collec.Location = New System.Drawing.Point(0, 173)
        Me.view_collec.Name = "view_collec"
        Me.view_collec.ReadOnly = True
        Me.view_collec.Size = New System.Drawing.Size(854, 308)
        Me.view_collec.TabIndex = 27
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.SteelBlue
        Me.logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.logo.Image = My.Resources.Resources.logo
        Me.logo.Location = New System.Drawing.Point(12, 57)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(244, 78)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo.TabIndex = 26
        Me.logo.TabStop = False
        '
        'recommandations_creation_album
        '
        Me.recommandations_creation_album.AutoSize = True
        Me.recommandations_creation_album.BackColor = System.Drawing.Color.SteelBlue
        Me.recommandations_creation_album.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.recommandations_creation_album.ForeColor = System.Drawing.Color.White
        Me.recommandations_creation_album.Location = New System.Drawing.Point(258, 134)
        Me.recommandations_creation_album.Name = "recommandations_creation_album"
        Me.recommandations_creation_album.Size = New System.Drawing.Size(590, 32)
        Me.recommandations_creation_album.TabIndex = 25
        Me.recommandations_creation_album.Text = resources.GetString("recommandations_creation_album.Text")
        Me.recommandations_creation_album.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'choose_style
        '
        Me.choose_style.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_style.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_style.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_style.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_style.Location = New System.Drawing.Point(718, 85)
        Me.choose_style.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_style.Name = "choose_style"
        Me.choose_style.Size = New System.Drawing.Size(130, 20)
        Me.choose_style.TabIndex = 42
        '
        'choose_cote
        '
        Me.choose_cote.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_cote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_cote.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_cote.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_cote.Location = New System.Drawing.Point(718, 70)
        Me.choose_cote.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_cote.Name = "choose_cote"
        Me.choose_cote.Size = New System.Drawing.Size(130, 20)
        Me.choose_cote.TabIndex = 41
        Me.choose_cote.Text = "0"
        '
        'choose_nbplanches
        '
        Me.choose_nbplanches.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_nbplanches.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_nbplanches.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_nbplanches.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_nbplanches.Location = New System.Drawing.Point(718, 55)
        Me.choose_nbplanches.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_nbplanches.Name = "choose_nbplanches"
        Me.choose_nbplanches.Size = New System.Drawing.Size(130, 20)
        Me.choose_nbplanches.TabIndex = 40
        Me.choose_nbplanches.Text = "44"
        '
        'choose_collection
        '
        Me.choose_collection.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_collection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_collection.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_collection.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_collection.Location = New System.Drawing.Point(783, 40)
        Me.choose_collection.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_collection.Name = "choose_collection"
        Me.choose_collection.Size = New System.Drawing.Size(65, 20)
        Me.choose_collection.TabIndex = 39
        '
        'choose_editor
        '
        Me.choose_editor.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_editor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_editor.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_editor.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_editor.Location = New System.Drawing.Point(718, 40)
        Me.choose_editor.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_editor.Name = "choose_editor"
        Me.choose_editor.Size = New System.Drawing.Size(66, 20)
        Me.choose_editor.TabIndex = 38
        '
        'choose_lieu
        '
        Me.choose_lieu.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_lieu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_lieu.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_lieu.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_lieu.Location = New System.Drawing.Point(783, 25)
        Me.choose_lieu.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_lieu.Name = "choose_lieu"
        Me.choose_lieu.Size = New System.Drawing.Size(65, 20)
        Me.choose_lieu.TabIndex = 37
        '
        'choose_date
        '
        Me.choose_date.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_date.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_date.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_date.Location = New System.Drawing.Point(718, 25)
        Me.choose_date.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_date.Name = "choose_date"
        Me.choose_date.Size = New System.Drawing.Size(66, 20)
        Me.choose_date.TabIndex = 36
        '
        'choose_price
        '
        Me.choose_price.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_price.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_price.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_price.Location = New System.Drawing.Point(718, 10)
        Me.choose_price.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_price.Name = "choose_price"
        Me.choose_price.Size = New System.Drawing.Size(130, 20)
        Me.choose_price.TabIndex = 35
        Me.choose_price.Text = "0"
        '
        'choose_edition
        '
        Me.choose_edition.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_edition.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.choose_edition.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_edition.FormattingEnabled = True
        Me.choose_edition.Items.AddRange(New Object() {"REED", "EO", "TT", "TL", "INT"})
        Me.choose_edition.Location = New System.Drawing.Point(437, 110)
        Me.choose_edition.MaximumSize = New System.Drawing.Size(172, 0)
        Me.choose_edition.Name = "choose_edition"
        Me.choose_edition.Size = New System.Drawing.Size(172, 24)
        Me.choose_edition.TabIndex = 34
        Me.choose_edition.Text = "Choisissez une édition"
        '
        'choose_dl
        '
        Me.choose_dl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_dl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_dl.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_dl.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_dl.Location = New System.Drawing.Point(437, 95)
        Me.choose_dl.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_dl.Name = "choose_dl"
        Me.choose_dl.Size = New System.Drawing.Size(172, 20)
        Me.choose_dl.TabIndex = 33
        '
        'choose_titre
        '
        Me.choose_titre.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_titre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_titre.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_titre.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_titre.Location = New System.Drawing.Point(461, 32)
        Me.choose_titre.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_titre.Name = "choose_titre"
        Me.choose_titre.Size = New System.Drawing.Size(148, 20)
        Me.choose_titre.TabIndex = 30
        '
        'choose_numero
        '
        Me.choose_numero.BackColor = System.Drawing.Color.LightSteelBlue
        Me.choose_numero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choose_numero.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.choose_numero.ForeColor = System.Drawing.Color.SteelBlue
        Me.choose_numero.Location = New System.Drawing.Point(437, 32)
        Me.choose_numero.MaximumSize = New System.Drawing.Size(172, 15)
        Me.choose_numero.Name = "choose_numero"
        Me.choose_numero.Size = New System.Drawing.Size(25, 20)
        Me.choose_numero.TabIndex = 29
        '
        'create_album
        '
        Me.create_album.BackColor = System.Drawing.Color.Transparent
        Me.create_album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.create_album.Image = My.Resources.Resources.Desktop
        Me.create_album.Location = New System.Drawing.Point(271, 63)
        Me.create_album.Name = "create_album"
        Me.create_album.Size = New System.Drawing.Size(79, 40)
        Me.create_album.TabIndex = 14
        Me.create_album.Text = "Créer"
        Me.create_album.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.create_album.UseCompatibleTextRendering = True
        Me.create_album.UseVisualStyleBackColor = False
        '
        'nouvel_album
        '
        Me.nouvel_album.BackColor = System.Drawing.Color.Transparent
        Me.nouvel_album.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nouvel_album.Image = My.Resources.Resources.Document
        Me.nouvel_album.Location = New System.Drawing.Point(271, 16)
        Me.nouvel_album.Name = "nouvel_album"
        Me.nouvel_album.Size = New System.Drawing.Size(79, 38)
        Me.nouvel_album.TabIndex = 13
        Me.nouvel_album.Text = "Nouv"
        Me.nouvel_album.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.nouvel_album.UseCompatibleTextRendering = True
        Me.nouvel_album.UseVisualStyleBackColor = False
        '
        'new_alb_choose_style
        '
        Me.new_alb_choose_style.AutoSize = True
        Me.new_alb_choose_style.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_style.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_style.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_style.Location = New System.Drawing.Point(679, 85)
        Me.new_alb_choose_style.Name = "new_alb_choose_style"
        Me.new_alb_choose_style.Size = New System.Drawing.Size(40, 16)
        Me.new_alb_choose_style.TabIndex = 9
        Me.new_alb_choose_style.Text = "Style :"
        '
        'new_alb_choose_price
        '
        Me.new_alb_choose_price.AutoSize = True
        Me.new_alb_choose_price.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_price.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_price.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_price.Location = New System.Drawing.Point(639, 11)
        Me.new_alb_choose_price.Name = "new_alb_choose_price"
        Me.new_alb_choose_price.Size = New System.Drawing.Size(81, 16)
        Me.new_alb_choose_price.TabIndex = 9
        Me.new_alb_choose_price.Text = "Prix d'achat * :"
        '
        'new_alb_choose_cote
        '
        Me.new_alb_choose_cote.AutoSize = True
        Me.new_alb_choose_cote.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_cote.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_cote.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_cote.Location = New System.Drawing.Point(673, 72)
        Me.new_alb_choose_cote.Name = "new_alb_choose_cote"
        Me.new_alb_choose_cote.Size = New System.Drawing.Size(46, 16)
        Me.new_alb_choose_cote.TabIndex = 11
        Me.new_alb_choose_cote.Text = "Cote * :"
        '
        'new_alb_choose_nb_planches
        '
        Me.new_alb_choose_nb_planches.AutoSize = True
        Me.new_alb_choose_nb_planches.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_nb_planches.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_nb_planches.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_nb_planches.Location = New System.Drawing.Point(633, 57)
        Me.new_alb_choose_nb_planches.Name = "new_alb_choose_nb_planches"
        Me.new_alb_choose_nb_planches.Size = New System.Drawing.Size(87, 16)
        Me.new_alb_choose_nb_planches.TabIndex = 10
        Me.new_alb_choose_nb_planches.Text = "Nbr Planches * :"
        '
        'new_alb_choose_editor
        '
        Me.new_alb_choose_editor.AutoSize = True
        Me.new_alb_choose_editor.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_editor.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_editor.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_editor.Location = New System.Drawing.Point(610, 41)
        Me.new_alb_choose_editor.Name = "new_alb_choose_editor"
        Me.new_alb_choose_editor.Size = New System.Drawing.Size(110, 16)
        Me.new_alb_choose_editor.TabIndex = 8
        Me.new_alb_choose_editor.Text = "Editeur/Collection :"
        '
        'new_alb_choose_achat
        '
        Me.new_alb_choose_achat.AutoSize = True
        Me.new_alb_choose_achat.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_achat.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_achat.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_achat.Location = New System.Drawing.Point(611, 26)
        Me.new_alb_choose_achat.Name = "new_alb_choose_achat"
        Me.new_alb_choose_achat.Size = New System.Drawing.Size(109, 16)
        Me.new_alb_choose_achat.TabIndex = 8
        Me.new_alb_choose_achat.Text = "Date*/Lieu d'achat :"
        '
        'new_alb_choose_edition
        '
        Me.new_alb_choose_edition.AutoSize = True
        Me.new_alb_choose_edition.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_edition.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_edition.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_edition.Location = New System.Drawing.Point(380, 116)
        Me.new_alb_choose_edition.Name = "new_alb_choose_edition"
        Me.new_alb_choose_edition.Size = New System.Drawing.Size(57, 16)
        Me.new_alb_choose_edition.TabIndex = 9
        Me.new_alb_choose_edition.Text = "Edition * :"
        '
        'new_alb_choose_dl
        '
        Me.new_alb_choose_dl.AutoSize = True
        Me.new_alb_choose_dl.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_dl.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_dl.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_dl.Location = New System.Drawing.Point(355, 95)
        Me.new_alb_choose_dl.Name = "new_alb_choose_dl"
        Me.new_alb_choose_dl.Size = New System.Drawing.Size(83, 16)
        Me.new_alb_choose_dl.TabIndex = 8
        Me.new_alb_choose_dl.Text = "Dépot Légal * :"
        '
        'new_alb_choose_dessinateur
        '
        Me.new_alb_choose_dessinateur.AutoSize = True
        Me.new_alb_choose_dessinateur.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_dessinateur.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_dessinateur.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_dessinateur.Location = New System.Drawing.Point(356, 73)
        Me.new_alb_choose_dessinateur.Name = "new_alb_choose_dessinateur"
        Me.new_alb_choose_dessinateur.Size = New System.Drawing.Size(82, 16)
        Me.new_alb_choose_dessinateur.TabIndex = 7
        Me.new_alb_choose_dessinateur.Text = "Dessinateur * :"
        '
        'new_alb_choose_scenarist
        '
        Me.new_alb_choose_scenarist.AutoSize = True
        Me.new_alb_choose_scenarist.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_scenarist.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_scenarist.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_scenarist.Location = New System.Drawing.Point(364, 52)
        Me.new_alb_choose_scenarist.Name = "new_alb_choose_scenarist"
        Me.new_alb_choose_scenarist.Size = New System.Drawing.Size(74, 16)
        Me.new_alb_choose_scenarist.TabIndex = 7
        Me.new_alb_choose_scenarist.Text = "Scenariste * :"
        '
        'new_alb_choose_title
        '
        Me.new_alb_choose_title.AutoSize = True
        Me.new_alb_choose_title.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_title.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_title.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_title.Location = New System.Drawing.Point(372, 31)
        Me.new_alb_choose_title.Name = "new_alb_choose_title"
        Me.new_alb_choose_title.Size = New System.Drawing.Size(66, 16)
        Me.new_alb_choose_title.TabIndex = 7
        Me.new_alb_choose_title.Text = "N°/Titre * :"
        Me.new_alb_choose_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'new_alb_choose_serie
        '
        Me.new_alb_choose_serie.AutoSize = True
        Me.new_alb_choose_serie.BackColor = System.Drawing.Color.SteelBlue
        Me.new_alb_choose_serie.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Italic)
        Me.new_alb_choose_serie.ForeColor = System.Drawing.Color.White
        Me.new_alb_choose_serie.Location = New System.Drawing.Point(391, 12)
        Me.new_alb_choose_serie.Name = "new_alb_choose_serie"
        Me.new_alb_choose_serie.Size = New System.Drawing.Size(47, 16)
        Me.new_alb_choose_serie.TabIndex = 6
        Me.new_alb_choose_serie.Text = "Série * :"
        '
        'nbr_albums_view
        '
        Me.nbr_albums_view.AutoSize = True
        Me.nbr_albums_view.BackColor = System.Drawing.Color.SteelBlue
        Me.nbr_albums_view.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbr_albums_view.ForeColor = System.Drawing.Color.White
        Me.nbr_albums_view.Location = New System.Drawing.Point(10, 31)
        Me.nbr_albums_view.Name = "nbr_albums_view"
        Me.nbr_albums_view.Size = New System.Drawing.Size(87, 20)
        Me.nbr_albums_view.TabIndex = 4
        Me.nbr_albums_view.Text = "nbr_albums"
        '
        'albums_label
        '
        Me.albums_label.AutoSize = True
        Me.albums_label.BackColor = System.Drawing.Color.SteelBlue
        Me.albums_label.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.albums_label.ForeColor = System.Drawing.Color.White
        Me.albums_label.Location = New System.Drawing.Point(10, 7)
        Me.albums_label.Name = "albums_label"
        Me.albums_label.Size = New System.Drawing.Size(74, 24)
        Me.albums_label.TabIndex = 3
        Me.albums_label.Text = "Albums"
        '
        'albums_toolstrip
        '
        Me.albums_toolstrip.AutoSize = False
        Me.albums_toolstrip.BackColor = System.Drawing.Color.SteelBlue
        Me.albums_toolstrip.Location = New System.Drawing.Point(3, 3)
        Me.albums_toolstrip.Name = "albums_toolstrip"
        Me.albums_toolstrip.Size = New System.Drawing.Size(849, 167)
        Me.albums_toolstrip.TabIndex = 2
        Me.albums_toolstrip.Text = "ToolStrip1"
        '
        'TabSeries
        '
        Me.TabSeries.BackColor = System.Drawing.Color.Transparent
        Me.TabSeries.Controls.Add(Me.series_label)
        Me.TabSeries.Controls.Add(Me.nbr_series_view)
        Me.TabSeries.Controls.Add(Me.SeriesToolstrip)
        Me.TabSeries.Controls.Add(Me.Label2)
        Me.TabSeries.Controls.Add(Me.view_series)
        Me.TabSeries.ImageKey = "Home.ico"
        Me.TabSeries.Location = New System.Drawing.Point(64, 4)
        Me.TabSeries.Name = "TabSeries"
        Me.TabSeries.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSeries.Size = New System.Drawing.Size(855, 480)
        Me.TabSeries.TabIndex = 1
        Me.TabSeries.UseVisualStyleBackColor = True
        '
        'series_label
        '
        Me.series_label.AutoSize = True
        Me.series_label.BackColor = System.Drawing.Color.SteelBlue
        Me.series_label.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.series_label.ForeColor = System.Drawing.Color.White
        Me.series_label.Location = New System.Drawing.Point(10, 7)
        Me.series_label.Name = "series_label"
        Me.series_label.Size = New System.Drawing.Size(64, 24)
        Me.series_label.TabIndex = 5
        Me.series_label.Text = "Séries"
        '
        'nbr_series_view
        '
        Me.nbr_series_view.AutoSize = True
        Me.nbr_series_view.BackColor = System.Drawing.Color.SteelBlue
        Me.nbr_series_view.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbr_series_view.ForeColor = System.Drawing.Color.White
        Me.nbr_series_view.Location = New System.Drawing.Point(10, 31)
        Me.nbr_series_view.Name = "nbr_series_view"
        Me.nbr_series_view.Size = New System.Drawing.Size(79, 20)
        Me.nbr_series_view.TabIndex = 6
        Me.nbr_series_view.Text = "nbr_series"
        '
        'SeriesToolstrip
        '
        Me.SeriesToolstrip.AutoSize = False
        Me.SeriesToolstrip.BackColor = System.Drawing.Color.SteelBlue
        Me.SeriesToolstrip.Location = New System.Drawing.Point(3, 3)
        Me.SeriesToolstrip.Name = "SeriesToolstrip"
        Me.SeriesToolstrip.Size = New System.Drawing.Size(849, 60)
        Me.SeriesToolstrip.TabIndex = 4
        Me.SeriesToolstrip.Text = "ToolStrip1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Albums"
        '
        'view_series
        '
        Me.view_series.AllowUserToAddRows = False
        Me.view_series.AllowUserToDeleteRows = False
        Me.view_series.AllowUserToOrderColumns = True
        Me.view_series.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_series.AutoGenerateColumns = False
        Me.view_series.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.view_series.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.view_series.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_series.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.view_series.ColumnHeadersHeight = 25
        Me.view_series.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TitreDeLaSérieDataGridViewTextBoxColumn, Me.StyleDataGridViewTextBoxColumn1})
        Me.view_series.DataSource = Me.SERIESBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.view_series.DefaultCellStyle = DataGridViewCellStyle2
        Me.view_series.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.view_series.Location = New System.Drawing.Point(0, 66)
        Me.view_series.Name = "view_series"
        Me.view_series.ReadOnly = True
        Me.view_series.Size = New System.Drawing.Size(1538, 414)
        Me.view_series.TabIndex = 3
        '
        'TitreDeLaSérieDataGridViewTextBoxColumn
        '
        Me.TitreDeLaSérieDataGridViewTextBoxColumn.DataPropertyName = "Titre"
        Me.TitreDeLaSérieDataGridViewTextBoxColumn.HeaderText = "Titre de la Série"
        Me.TitreDeLaSérieDataGridViewTextBoxColumn.Name = "TitreDeLaSérieDataGridViewTextBoxColumn"
        Me.TitreDeLaSérieDataGridViewTextBoxColumn.ReadOnly = True
        Me.TitreDeLaSérieDataGridViewTextBoxColumn.Width = 126
        '
        'StyleDataGridViewTextBoxColumn1
        '
        Me.StyleDataGridViewTextBoxColumn1.DataPropertyName = "Style"
        Me.StyleDataGridViewTextBoxColumn1.HeaderText = "Style"
        Me.StyleDataGridViewTextBoxColumn1.Name = "StyleDataGridViewTextBoxColumn1"
        Me.StyleDataGridViewTextBoxColumn1.ReadOnly = True
        Me.StyleDataGridViewTextBoxColumn1.Width = 61
        '
        'TabAuteurs
        '
        Me.TabAuteurs.Controls.Add(Me.nbr_auteurs_view)
        Me.TabAuteurs.Controls.Add(Me.auteurs_label)
        Me.TabAuteurs.Controls.Add(Me.AuteursToolstrip)
        Me.TabAuteurs.Controls.Add(Me.view_auteurs)
        Me.TabAuteurs.ImageIndex = 21
        Me.TabAuteurs.Location = New System.Drawing.Point(64, 4)
        Me.TabAuteurs.Name = "TabAuteurs"
        Me.TabAuteurs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAuteurs.Size = New System.Drawing.Size(855, 480)
        Me.TabAuteurs.TabIndex = 2
        Me.TabAuteurs.UseVisualStyleBackColor = True
        '
        'nbr_auteurs_view
        '
        Me.nbr_auteurs_view.AutoSize = True
        Me.nbr_auteurs_view.BackColor = System.Drawing.Color.SteelBlue
        Me.nbr_auteurs_view.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbr_auteurs_view.ForeColor = System.Drawing.Color.White
        Me.nbr_auteurs_view.Location = New System.Drawing.Point(10, 31)
        Me.nbr_auteurs_view.Name = "nbr_auteurs_view"
        Me.nbr_auteurs_view.Size = New System.Drawing.Size(90, 20)
        Me.nbr_auteurs_view.TabIndex = 7
        Me.nbr_auteurs_view.Text = "nbr_auteurs"
        '
        'auteurs_label
        '
        Me.auteurs_label.AutoSize = True
        Me.auteurs_label.BackColor = System.Drawing.Color.SteelBlue
        Me.auteurs_label.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteurs_label.ForeColor = System.Drawing.Color.White
        Me.auteurs_label.Location = New System.Drawing.Point(10, 7)
        Me.auteurs_label.Name = "auteurs_label"
        Me.auteurs_label.Size = New System.Drawing.Size(79, 24)
        Me.auteurs_label.TabIndex = 5
        Me.auteurs_label.Text = "Auteurs"
        '
        'AuteursToolstrip
        '
        Me.AuteursToolstrip.AutoSize = False
        Me.AuteursToolstrip.BackColor = System.Drawing.Color.SteelBlue
        Me.AuteursToolstrip.Location = New System.Drawing.Point(3, 3)
        Me.AuteursToolstrip.Name = "AuteursToolstrip"
        Me.AuteursToolstrip.Size = New System.Drawing.Size(849, 60)
        Me.AuteursToolstrip.TabIndex = 5
        Me.AuteursToolstrip.Text = "ToolStrip1"
        '
        'view_auteurs
        '
        Me.view_auteurs.AllowUserToAddRows = False
        Me.view_auteurs.AllowUserToOrderColumns = True
        Me.view_auteurs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.view_auteurs.AutoGenerateColumns = False
        Me.view_auteurs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.view_auteurs.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.view_auteurs.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.view_auteurs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.view_auteurs.ColumnHeadersHeight = 25
        Me.view_auteurs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NOMouPseudoDataGridViewTextBoxColumn, Me.PrenomDataGridViewTextBoxColumn, Me.NaissanceDataGridViewTextBoxColumn, Me.DécèsDataGridViewTextBoxColumn, Me.CommentairesDataGridViewTextBoxColumn})
        Me.view_auteurs.DataSource = Me.AUTEURSBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.view_auteurs.DefaultCellStyle = DataGridViewCellStyle4
        Me.view_auteurs.Location = New System.Drawing.Point(0, 66)
        Me.view_auteurs.Name = "view_auteurs"
        Me.view_auteurs.Size = New System.Drawing.Size(1524, 414)
        Me.view_auteurs.TabIndex = 2
        '
        'NOMouPseudoDataGridViewTextBoxColumn
        '
        Me.NOMouPseudoDataGridViewTextBoxColumn.DataPropertyName = "NOMouPseudo"
        Me.NOMouPseudoDataGridViewTextBoxColumn.HeaderText = "NOMouPseudo"
        Me.NOMouPseudoDataGridViewTextBoxColumn.Name = "NOMouPseudoDataGridViewTextBoxColumn"
        Me.NOMouPseudoDataGridViewTextBoxColumn.Width = 115
        '
        'PrenomDataGridViewTextBoxColumn
        '
        Me.PrenomDataGridViewTextBoxColumn.DataPropertyName = "Prenom"
        Me.PrenomDataGridViewTextBoxColumn.HeaderText = "Prenom"
        Me.PrenomDataGridViewTextBoxColumn.Name = "PrenomDataGridViewTextBoxColumn"
        Me.PrenomDataGridViewTextBoxColumn.Width = 77
        '
        'NaissanceDataGridViewTextBoxColumn
        '
        Me.NaissanceDataGridViewTextBoxColumn.DataPropertyName = "Naissance"
        Me.NaissanceDataGridViewTextBoxColumn.HeaderText = "Naissance"
        Me.NaissanceDataGridViewTextBoxColumn.Name = "NaissanceDataGridViewTextBoxColumn"
        Me.NaissanceDataGridViewTextBoxColumn.Width = 90
        '
        'DécèsDataGridViewTextBoxColumn
        '
        Me.DécèsDataGridViewTextBoxColumn.DataPropertyName = "Décès"
        Me.DécèsDataGridViewTextBoxColumn.HeaderText = "Décès"
        Me.DécèsDataGridViewTextBoxColumn.Name = "DécèsDataGridViewTextBoxColumn"
        Me.DécèsDataGridViewTextBoxColumn.Width = 67
        '
        'CommentairesDataGridViewTextBoxColumn
        '
        Me.CommentairesDataGridViewTextBoxColumn.DataPropertyName = "Commentaires"
        Me.CommentairesDataGridViewTextBoxColumn.HeaderText = "Commentaires"
        Me.CommentairesDataGridViewTextBoxColumn.Name = "CommentairesDataGridViewTextBoxColumn"
        Me.CommentairesDataGridViewTextBoxColumn.Width = 116
        '
        'TabStats
        '
        Me.TabStats.AutoScroll = True
        Me.TabStats.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabStats.Controls.Add(Me.editeur_window)
        Me.TabStats.Controls.Add(Me.value_window)
        Me.TabStats.Controls.Add(Me.general_window)
        Me.TabStats.Controls.Add(Me.Calc_stats)
        Me.TabStats.Controls.Add(Me.head_title_stats)
        Me.TabStats.Controls.Add(Me.stats_title)
        Me.TabStats.Controls.Add(Me.ToolStrip1)
        Me.TabStats.ImageKey = "Homework.ico"
        Me.TabStats.Location = New System.Drawing.Point(64, 4)
        Me.TabStats.Name = "TabStats"
        Me.TabStats.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStats.Size = New System.Drawing.Size(855, 573)
        Me.TabStats.TabIndex = 3
        Me.TabStats.ToolTipText = "Chiffres et Statistiques sur la Collection"
        '
        'general_window
        '
        Me.general_window.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.general_window.BackColor = System.Drawing.Color.Wheat
        Me.general_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.general_window.Controls.Add(Me.stats_rapports)
        Me.general_window.Controls.Add(Me.stats_collec)
        Me.general_window.Controls.Add(Me.general_title)
        Me.general_window.Controls.Add(Me.stats_gestibulles)
        Me.general_window.Location = New System.Drawing.Point(3, 66)
        Me.general_window.Name = "general_window"
        Me.general_window.Size = New System.Drawing.Size(849, 164)
        Me.general_window.TabIndex = 13
        Me.general_window.Visible = False
        '
        'stats_rapports
        '
        Me.stats_rapports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stats_rapports.Controls.Add(Me.nbplanchesparserie)
        Me.stats_rapports.Controls.Add(Me.nbplanchestotal)
        Me.stats_rapports.Controls.Add(Me.nbplanchesmoyen)
        Me.stats_rapports.Controls.Add(Me.seriesparauteur)
        Me.stats_rapports.Controls.Add(Me.albumsparauteur)
        Me.stats_rapports.Controls.Add(Me.albumsparserie)
        Me.stats_rapports.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.stats_rapports.Location = New System.Drawing.Point(427, 18)
        Me.stats_rapports.Name = "stats_rapports"
        Me.stats_rapports.Size = New System.Drawing.Size(417, 141)
        Me.stats_rapports.TabIndex = 14
        Me.stats_rapports.TabStop = False
        Me.stats_rapports.Text = "Rapports et Moyennes"
        '
        'nbplanchesmoyen
        '
        Me.nbplanchesmoyen.AutoSize = True
        Me.nbplanchesmoyen.Location = New System.Drawing.Point(7, 75)
        Me.nbplanchesmoyen.Name = "nbplanchesmoyen"
        Me.nbplanchesmoyen.Size = New System.Drawing.Size(100, 14)
        Me.nbplanchesmoyen.TabIndex = 4
        Me.nbplanchesmoyen.Text = "nbplanchemoyen"
        '
        'seriesparauteur
        '
        Me.seriesparauteur.AutoSize = True
        Me.seriesparauteur.Location = New System.Drawing.Point(7, 46)
        Me.seriesparauteur.Name = "seriesparauteur"
        Me.seriesparauteur.Size = New System.Drawing.Size(90, 14)
        Me.seriesparauteur.TabIndex = 2
        Me.seriesparauteur.Text = "seriesparauteur"
        '
        'albumsparauteur
        '
        Me.albumsparauteur.AutoSize = True
        Me.albumsparauteur.Location = New System.Drawing.Point(7, 32)
        Me.albumsparauteur.Name = "albumsparauteur"
        Me.albumsparauteur.Size = New System.Drawing.Size(97, 14)
        Me.albumsparauteur.TabIndex = 1
        Me.albumsparauteur.Text = "albumsparauteur"
        '
        'albumsparserie
        '
        Me.albumsparserie.AutoSize = True
        Me.albumsparserie.Location = New System.Drawing.Point(7, 18)
        Me.albumsparserie.Name = "albumsparserie"
        Me.albumsparserie.Size = New System.Drawing.Size(86, 14)
        Me.albumsparserie.TabIndex = 0
        Me.albumsparserie.Text = "albumsparserie"
        '
        'stats_collec
        '
        Me.stats_collec.Controls.Add(Me.dessinateurs)
        Me.stats_collec.Controls.Add(Me.scenaristes)
        Me.stats_collec.Controls.Add(Me.dont)
        Me.stats_collec.Controls.Add(Me.auteurs)
        Me.stats_collec.Controls.Add(Me.series)
        Me.stats_collec.Controls.Add(Me.albums)
        Me.stats_collec.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.stats_collec.Location = New System.Drawing.Point(214, 18)
        Me.stats_collec.Name = "stats_collec"
        Me.stats_collec.Size = New System.Drawing.Size(207, 141)
        Me.stats_collec.TabIndex = 13
        Me.stats_collec.TabStop = False
        Me.stats_collec.Text = "Collection"
        '
        'dessinateurs
        '
        Me.dessinateurs.AutoSize = True
        Me.dessinateurs.Location = New System.Drawing.Point(31, 89)
        Me.dessinateurs.Name = "dessinateurs"
        Me.dessinateurs.Size = New System.Drawing.Size(74, 14)
        Me.dessinateurs.TabIndex = 5
        Me.dessinateurs.Text = "dessinateurs"
        '
        'scenaristes
        '
        Me.scenaristes.AutoSize = True
        Me.scenaristes.Location = New System.Drawing.Point(31, 75)
        Me.scenaristes.Name = "scenaristes"
        Me.scenaristes.Size = New System.Drawing.Size(66, 14)
        Me.scenaristes.TabIndex = 4
        Me.scenaristes.Text = "scenaristes"
        '
        'dont
        '
        Me.dont.AutoSize = True
        Me.dont.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.dont.Location = New System.Drawing.Point(7, 61)
        Me.dont.Name = "dont"
        Me.dont.Size = New System.Drawing.Size(41, 14)
        Me.dont.TabIndex = 3
        Me.dont.Text = "dont :"
        '
        'auteurs
        '
        Me.auteurs.AutoSize = True
        Me.auteurs.Location = New System.Drawing.Point(7, 48)
        Me.auteurs.Name = "auteurs"
        Me.auteurs.Size = New System.Drawing.Size(48, 14)
        Me.auteurs.TabIndex = 2
        Me.auteurs.Text = "auteurs"
        '
        'series
        '
        Me.series.AutoSize = True
        Me.series.Location = New System.Drawing.Point(7, 34)
        Me.series.Name = "series"
        Me.series.Size = New System.Drawing.Size(37, 14)
        Me.series.TabIndex = 1
        Me.series.Text = "series"
        '
        'albums
        '
        Me.albums.AutoSize = True
        Me.albums.Location = New System.Drawing.Point(7, 20)
        Me.albums.Name = "albums"
        Me.albums.Size = New System.Drawing.Size(44, 14)
        Me.albums.TabIndex = 0
        Me.albums.Text = "albums"
        '
        'general_title
        '
        Me.general_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.general_title.BackColor = System.Drawing.Color.Tan
        Me.general_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.general_title.Controls.Add(Me.general_titre)
        Me.general_title.Location = New System.Drawing.Point(-1, -1)
        Me.general_title.Name = "general_title"
        Me.general_title.Size = New System.Drawing.Size(849, 19)
        Me.general_title.TabIndex = 13
        Me.general_title.Visible = False
        '
        'general_titre
        '
        Me.general_titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.general_titre.Location = New System.Drawing.Point(3, 2)
        Me.general_titre.Name = "general_titre"
        Me.general_titre.Size = New System.Drawing.Size(841, 13)
        Me.general_titre.TabIndex = 0
        Me.general_titre.Text = "STATS GENERALES"
        Me.general_titre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stats_gestibulles
        '
        Me.stats_gestibulles.Controls.Add(Me.PictureBox1)
        Me.stats_gestibulles.Controls.Add(Me.collec_size)
        Me.stats_gestibulles.Controls.Add(Me.ver)
        Me.stats_gestibulles.Controls.Add(Me.version)
        Me.stats_gestibulles.Controls.Add(Me.dat)
        Me.stats_gestibulles.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.stats_gestibulles.Location = New System.Drawing.Point(3, 18)
        Me.stats_gestibulles.Name = "stats_gestibulles"
        Me.stats_gestibulles.Size = New System.Drawing.Size(207, 141)
        Me.stats_gestibulles.TabIndex = 12
        Me.stats_gestibulles.TabStop = False
        Me.stats_gestibulles.Text = "Générales"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(32, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'collec_size
        '
        Me.collec_size.AutoSize = True
        Me.collec_size.Location = New System.Drawing.Point(7, 61)
        Me.collec_size.Name = "collec_size"
        Me.collec_size.Size = New System.Drawing.Size(31, 14)
        Me.collec_size.TabIndex = 3
        Me.collec_size.Text = "taille"
        '
        'ver
        '
        Me.ver.AutoSize = True
        Me.ver.Location = New System.Drawing.Point(7, 48)
        Me.ver.Name = "ver"
        Me.ver.Size = New System.Drawing.Size(69, 14)
        Me.ver.TabIndex = 2
        Me.ver.Text = "Version 0.6"
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.Location = New System.Drawing.Point(7, 34)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(43, 14)
        Me.version.TabIndex = 1
        Me.version.Text = "license"
        '
        'dat
        '
        Me.dat.AutoSize = True
        Me.dat.Location = New System.Drawing.Point(7, 20)
        Me.dat.Name = "dat"
        Me.dat.Size = New System.Drawing.Size(32, 14)
        Me.dat.TabIndex = 0
        Me.dat.Text = "date"
        '
        'Calc_stats
        '
        Me.Calc_stats.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Calc_stats.Location = New System.Drawing.Point(435, 19)
        Me.Calc_stats.Name = "Calc_stats"
        Me.Calc_stats.Size = New System.Drawing.Size(136, 23)
        Me.Calc_stats.TabIndex = 11
        Me.Calc_stats.Text = "Recalculer les stats"
        Me.Calc_stats.UseVisualStyleBackColor = True
        '
        'head_title_stats
        '
        Me.head_title_stats.AutoSize = True
        Me.head_title_stats.BackColor = System.Drawing.Color.SteelBlue
        Me.head_title_stats.Font = New System.Drawing.Font("Trebuchet MS", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.head_title_stats.ForeColor = System.Drawing.Color.White
        Me.head_title_stats.Location = New System.Drawing.Point(10, 31)
        Me.head_title_stats.Name = "head_title_stats"
        Me.head_title_stats.Size = New System.Drawing.Size(371, 20)
        Me.head_title_stats.TabIndex = 10
        Me.head_title_stats.Text = "Chiffres et calculs sur l'ensemble de votre Collection"
        '
        'stats_title
        '
        Me.stats_title.AutoSize = True
        Me.stats_title.BackColor = System.Drawing.Color.SteelBlue
        Me.stats_title.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stats_title.ForeColor = System.Drawing.Color.White
        Me.stats_title.Location = New System.Drawing.Point(10, 7)
        Me.stats_title.Name = "stats_title"
        Me.stats_title.Size = New System.Drawing.Size(263, 24)
        Me.stats_title.TabIndex = 9
        Me.stats_title.Text = "Statistiques de la Collection"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(849, 60)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ListIMG_Screens
        '
        Me.ListIMG_Screens.ImageStream = CType(resources.GetObject("ListIMG_Screens.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ListIMG_Screens.TransparentColor = System.Drawing.Color.Transparent
        Me.ListIMG_Screens.Images.SetKeyName(0, "Chat.ico")
        Me.ListIMG_Screens.Images.SetKeyName(1, "Clipboard.ico")
        Me.ListIMG_Screens.Images.SetKeyName(2, "Clock.ico")
        Me.ListIMG_Screens.Images.SetKeyName(3, "Connections.ico")
        Me.ListIMG_Screens.Images.SetKeyName(4, "Control Panel3.ico")
        Me.ListIMG_Screens.Images.SetKeyName(5, "Desktop.ico")
        Me.ListIMG_Screens.Images.SetKeyName(6, "Desktop2.ico")
        Me.ListIMG_Screens.Images.SetKeyName(7, "Document.ico")
        Me.ListIMG_Screens.Images.SetKeyName(8, "Download Drive.ico")
        Me.ListIMG_Screens.Images.SetKeyName(9, "email.ico")
        Me.ListIMG_Screens.Images.SetKeyName(10, "Favourites.ico")
        Me.ListIMG_Screens.Images.SetKeyName(11, "Floppy.ico")
        Me.ListIMG_Screens.Images.SetKeyName(12, "Globe.ico")
        Me.ListIMG_Screens.Images.SetKeyName(13, "Help.ico")
        Me.ListIMG_Screens.Images.SetKeyName(14, "Home.ico")
        Me.ListIMG_Screens.Images.SetKeyName(15, "Homework.ico")
        Me.ListIMG_Screens.Images.SetKeyName(16, "Internet Explorer.ico")
        Me.ListIMG_Screens.Images.SetKeyName(17, "Log Off.ico")
        Me.ListIMG_Screens.Images.SetKeyName(18, "My Computer2.ico")
        Me.ListIMG_Screens.Images.SetKeyName(19, "Notes.ico")
        Me.ListIMG_Screens.Images.SetKeyName(20, "Pen.ico")
        Me.ListIMG_Screens.Images.SetKeyName(21, "Run.ico")
        Me.ListIMG_Screens.Images.SetKeyName(22, "Search (2).ico")
        Me.ListIMG_Screens.Images.SetKeyName(23, "TXT2.ico")
        Me.ListIMG_Screens.Images.SetKeyName(24, "Windows Folder.ico")
        Me.ListIMG_Screens.Images.SetKeyName(25, "messenger.gif")
        '
        'SeriesDataSet
        '
        Me.SeriesDataSet.DataSetName = "SeriesDataSet"
        Me.SeriesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuteursDataSet
        '
        Me.AuteursDataSet.DataSetName = "AuteursDataSet"
        Me.AuteursDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SERIESTableAdapter
        '
        Me.SERIESTableAdapter.ClearBeforeFill = True
        '
        'SERIESTableAdapter1
        '
        Me.SERIESTableAdapter1.ClearBeforeFill = True
        '
        'AUTEURSTableAdapter
        '
        Me.AUTEURSTableAdapter.ClearBeforeFill = True
        '
        'copyright
        '
        Me.copyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.copyright.AutoSize = True
        Me.copyright.Location = New System.Drawing.Point(3, 652)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(185, 13)
        Me.copyright.TabIndex = 5
        Me.copyright.Text = "GestiBulles® Version 0.6 © Copyright "
        '
        'copyright2
        '
        Me.copyright2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.copyright2.AutoSize = True
        Me.copyright2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyright2.LinkColor = System.Drawing.Color.RoyalBlue
        Me.copyright2.Location = New System.Drawing.Point(180, 652)
        Me.copyright2.Name = "copyright2"
        Me.copyright2.Size = New System.Drawing.Size(71, 13)
        Me.copyright2.TabIndex = 6
        Me.copyright2.TabStop = True
        Me.copyright2.Text = "TelneTec"
        '
        'copyright3
        '
        Me.copyright3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.copyright3.AutoSize = True
        Me.copyright3.Location = New System.Drawing.Point(247, 652)
        Me.copyright3.Name = "copyright3"
        Me.copyright3.Size = New System.Drawing.Size(31, 13)
        Me.copyright3.TabIndex = 7
        Me.copyright3.Text = "2007"
        '
        'version_demo_or_complete
        '
        Me.version_demo_or_complete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.version_demo_or_complete.AutoSize = True
        Me.version_demo_or_complete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.version_demo_or_complete.Location = New System.Drawing.Point(279, 652)
        Me.version_demo_or_complete.Name = "version_demo_or_complete"
        Me.version_demo_or_complete.Size = New System.Drawing.Size(85, 13)
        Me.version_demo_or_complete.TabIndex = 8
        Me.version_demo_or_complete.Text = "Version Démo"
        '
        'print_date
        '
        Me.print_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.print_date.AutoSize = True
        Me.print_date.BackColor = System.Drawing.Color.Transparent
        Me.print_date.Location = New System.Drawing.Point(839, 652)
        Me.print_date.Name = "print_date"
        Me.print_date.Size = New System.Drawing.Size(73, 13)
        Me.print_date.TabIndex = 9
        Me.print_date.Text = "erreur de date"
        '
        'choose_couv
        '
        Me.choose_couv.Filter = "Fichiers images|*.jpg;*.bmp;*.gif|Tous les fichiers|*.*"
        Me.choose_couv.InitialDirectory = ".\"
        Me.choose_couv.RestoreDirectory = True
        Me.choose_couv.Title = "Choisissez une couverture"
        '
        'AlbumsDataSet
        '
        Me.AlbumsDataSet.DataSetName = "AlbumsDataSet"
        Me.AlbumsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ALBUMSBindingSource
        '
        Me.ALBUMSBindingSource.DataMember = "ALBUMS"
        Me.ALBUMSBindingSource.DataSource = Me.AlbumsDataSet
        '
        'ALBUMSTableAdapter
        '
        Me.ALBUMSTableAdapter.ClearBeforeFill = True
        '
        'SérieDataGridViewTextBoxColumn
        '
        Me.SérieDataGridViewTextBoxColumn.DataPropertyName = "Série"
        Me.SérieDataGridViewTextBoxColumn.HeaderText = "Série"
        Me.SérieDataGridViewTextBoxColumn.Name = "SérieDataGridViewTextBoxColumn"
        Me.SérieDataGridViewTextBoxColumn.ReadOnly = True
        Me.SérieDataGridViewTextBoxColumn.Width = 63
        '
        'NumeroDataGridViewTextBoxColumn
        '
        Me.NumeroDataGridViewTextBoxColumn.DataPropertyName = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.HeaderText = "Numero"
        Me.NumeroDataGridViewTextBoxColumn.Name = "NumeroDataGridViewTextBoxColumn"
        Me.NumeroDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumeroDataGridViewTextBoxColumn.Width = 78
        '
        'TitreDataGridViewTextBoxColumn
        '
        Me.TitreDataGridViewTextBoxColumn.DataPropertyName = "Titre"
        Me.TitreDataGridViewTextBoxColumn.HeaderText = "Titre"
        Me.TitreDataGridViewTextBoxColumn.Name = "TitreDataGridViewTextBoxColumn"
        Me.TitreDataGridViewTextBoxColumn.ReadOnly = True
        Me.TitreDataGridViewTextBoxColumn.Width = 60
        '
        'ScénaristeDataGridViewTextBoxColumn
        '
        Me.ScénaristeDataGridViewTextBoxColumn.DataPropertyName = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn.HeaderText = "Scénariste"
        Me.ScénaristeDataGridViewTextBoxColumn.Name = "ScénaristeDataGridViewTextBoxColumn"
        Me.ScénaristeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ScénaristeDataGridViewTextBoxColumn.Width = 93
        '
        'DessinateurDataGridViewTextBoxColumn
        '
        Me.DessinateurDataGridViewTextBoxColumn.DataPropertyName = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn.HeaderText = "Dessinateur"
        Me.DessinateurDataGridViewTextBoxColumn.Name = "DessinateurDataGridViewTextBoxColumn"
        Me.DessinateurDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DLDataGridViewTextBoxColumn
        '
        Me.DLDataGridViewTextBoxColumn.DataPropertyName = "DL"
        Me.DLDataGridViewTextBoxColumn.HeaderText = "DL"
        Me.DLDataGridViewTextBoxColumn.Name = "DLDataGridViewTextBoxColumn"
        Me.DLDataGridViewTextBoxColumn.ReadOnly = True
        Me.DLDataGridViewTextBoxColumn.Width = 47
        '
        'EditionDataGridViewTextBoxColumn
        '
        Me.EditionDataGridViewTextBoxColumn.DataPropertyName = "Edition"
        Me.EditionDataGridViewTextBoxColumn.HeaderText = "Edition"
        Me.EditionDataGridViewTextBoxColumn.Name = "EditionDataGridViewTextBoxColumn"
        Me.EditionDataGridViewTextBoxColumn.ReadOnly = True
        Me.EditionDataGridViewTextBoxColumn.Width = 71
        '
        'PrixAchatDataGridViewTextBoxColumn
        '
        Me.PrixAchatDataGridViewTextBoxColumn.DataPropertyName = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn.HeaderText = "PrixAchat"
        Me.PrixAchatDataGridViewTextBoxColumn.Name = "PrixAchatDataGridViewTextBoxColumn"
        Me.PrixAchatDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrixAchatDataGridViewTextBoxColumn.Width = 86
        '
        'DateAchatDataGridViewTextBoxColumn
        '
        Me.DateAchatDataGridViewTextBoxColumn.DataPropertyName = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn.HeaderText = "DateAchat"
        Me.DateAchatDataGridViewTextBoxColumn.Name = "DateAchatDataGridViewTextBoxColumn"
        Me.DateAchatDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateAchatDataGridViewTextBoxColumn.Width = 91
        '
        'LieuDachatDataGridViewTextBoxColumn
        '
        Me.LieuDachatDataGridViewTextBoxColumn.DataPropertyName = "Lieu d'achat"
        Me.LieuDachatDataGridViewTextBoxColumn.HeaderText = "Lieu d'achat"
        Me.LieuDachatDataGridViewTextBoxColumn.Name = "LieuDachatDataGridViewTextBoxColumn"
        Me.LieuDachatDataGridViewTextBoxColumn.ReadOnly = True
        Me.LieuDachatDataGridViewTextBoxColumn.Width = 101
        '
        'EditeurDataGridViewTextBoxColumn
        '
        Me.EditeurDataGridViewTextBoxColumn.DataPropertyName = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn.HeaderText = "Editeur"
        Me.EditeurDataGridViewTextBoxColumn.Name = "EditeurDataGridViewTextBoxColumn"
        Me.EditeurDataGridViewTextBoxColumn.ReadOnly = True
        Me.EditeurDataGridViewTextBoxColumn.Width = 73
        '
        'CollectionDataGridViewTextBoxColumn
        '
        Me.CollectionDataGridViewTextBoxColumn.DataPropertyName = "Collection"
        Me.CollectionDataGridViewTextBoxColumn.HeaderText = "Collection"
        Me.CollectionDataGridViewTextBoxColumn.Name = "CollectionDataGridViewTextBoxColumn"
        Me.CollectionDataGridViewTextBoxColumn.ReadOnly = True
        Me.CollectionDataGridViewTextBoxColumn.Width = 88
        '
        'NbPlanchesDataGridViewTextBoxColumn
        '
        Me.NbPlanchesDataGridViewTextBoxColumn.DataPropertyName = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn.HeaderText = "NbPlanches"
        Me.NbPlanchesDataGridViewTextBoxColumn.Name = "NbPlanchesDataGridViewTextBoxColumn"
        Me.NbPlanchesDataGridViewTextBoxColumn.ReadOnly = True
        Me.NbPlanchesDataGridViewTextBoxColumn.Width = 98
        '
        'CoteDataGridViewTextBoxColumn
        '
        Me.CoteDataGridViewTextBoxColumn.DataPropertyName = "Cote"
        Me.CoteDataGridViewTextBoxColumn.HeaderText = "Cote"
        Me.CoteDataGridViewTextBoxColumn.Name = "CoteDataGridViewTextBoxColumn"
        Me.CoteDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoteDataGridViewTextBoxColumn.Width = 59
        '
        'StyleDataGridViewTextBoxColumn
        '
        Me.StyleDataGridViewTextBoxColumn.DataPropertyName = "Style"
        Me.StyleDataGridViewTextBoxColumn.HeaderText = "Style"
        Me.StyleDataGridViewTextBoxColumn.Name = "StyleDataGridViewTextBoxColumn"
        Me.StyleDataGridViewTextBoxColumn.ReadOnly = True
        Me.StyleDataGridViewTextBoxColumn.Width = 61
        '
        'CommentairesPersonnelsDataGridViewTextBoxColumn
        '
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.DataPropertyName = "Commentaires personnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.HeaderText = "Commentaires personnels"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.Name = "CommentairesPersonnelsDataGridViewTextBoxColumn"
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentairesPersonnelsDataGridViewTextBoxColumn.Width = 182
        '
        'nbplanchestotal
        '
        Me.nbplanchestotal.AutoSize = True
        Me.nbplanchestotal.Location = New System.Drawing.Point(7, 60)
        Me.nbplanchestotal.Name = "nbplanchestotal"
        Me.nbplanchestotal.Size = New System.Drawing.Size(88, 14)
        Me.nbplanchestotal.TabIndex = 5
        Me.nbplanchestotal.Text = "nbplanchetotal"
        '
        'nbplanchesparserie
        '
        Me.nbplanchesparserie.AutoSize = True
        Me.nbplanchesparserie.Location = New System.Drawing.Point(7, 89)
        Me.nbplanchesparserie.Name = "nbplanchesparserie"
        Me.nbplanchesparserie.Size = New System.Drawing.Size(105, 14)
        Me.nbplanchesparserie.TabIndex = 6
        Me.nbplanchesparserie.Text = "nbplancheparserie"
        '
        'value_window
        '
        Me.value_window.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.value_window.BackColor = System.Drawing.Color.Wheat
        Me.value_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.value_window.Controls.Add(Me.value_graph)
        Me.value_window.Controls.Add(Me.value_title)
        Me.value_window.Controls.Add(Me.value_chiffres)
        Me.value_window.Location = New System.Drawing.Point(3, 236)
        Me.value_window.Name = "value_window"
        Me.value_window.Size = New System.Drawing.Size(849, 164)
        Me.value_window.TabIndex = 14
        Me.value_window.Visible = False
        '
        'value_graph
        '
        Me.value_graph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.value_graph.Controls.Add(Me.Panel2)
        Me.value_graph.Controls.Add(Me.Panel1)
        Me.value_graph.Controls.Add(Me.value_graph_bg)
        Me.value_graph.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.value_graph.Location = New System.Drawing.Point(315, 18)
        Me.value_graph.Name = "value_graph"
        Me.value_graph.Size = New System.Drawing.Size(529, 141)
        Me.value_graph.TabIndex = 14
        Me.value_graph.TabStop = False
        Me.value_graph.Text = "Graphique de Comparaison Cote/Valeur d'Achat"
        '
        'value_title
        '
        Me.value_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.value_title.BackColor = System.Drawing.Color.Tan
        Me.value_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.value_title.Controls.Add(Me.value_titre)
        Me.value_title.Location = New System.Drawing.Point(-1, -1)
        Me.value_title.Name = "value_title"
        Me.value_title.Size = New System.Drawing.Size(849, 19)
        Me.value_title.TabIndex = 13
        Me.value_title.Visible = False
        '
        'value_titre
        '
        Me.value_titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.value_titre.Location = New System.Drawing.Point(3, 2)
        Me.value_titre.Name = "value_titre"
        Me.value_titre.Size = New System.Drawing.Size(841, 13)
        Me.value_titre.TabIndex = 0
        Me.value_titre.Text = "VALEUR DE LA COLLECTION"
        Me.value_titre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'value_chiffres
        '
        Me.value_chiffres.Controls.Add(Me.coteparserie)
        Me.value_chiffres.Controls.Add(Me.coteparalbum)
        Me.value_chiffres.Controls.Add(Me.achatparserie)
        Me.value_chiffres.Controls.Add(Me.achatparalbum)
        Me.value_chiffres.Controls.Add(Me.cotetotal)
        Me.value_chiffres.Controls.Add(Me.achattotal)
        Me.value_chiffres.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.value_chiffres.Location = New System.Drawing.Point(3, 18)
        Me.value_chiffres.Name = "value_chiffres"
        Me.value_chiffres.Size = New System.Drawing.Size(308, 141)
        Me.value_chiffres.TabIndex = 12
        Me.value_chiffres.TabStop = False
        Me.value_chiffres.Text = "Chiffres"
        '
        'achatparserie
        '
        Me.achatparserie.AutoSize = True
        Me.achatparserie.Location = New System.Drawing.Point(7, 61)
        Me.achatparserie.Name = "achatparserie"
        Me.achatparserie.Size = New System.Drawing.Size(79, 14)
        Me.achatparserie.TabIndex = 3
        Me.achatparserie.Text = "achatparserie"
        '
        'achatparalbum
        '
        Me.achatparalbum.AutoSize = True
        Me.achatparalbum.Location = New System.Drawing.Point(7, 48)
        Me.achatparalbum.Name = "achatparalbum"
        Me.achatparalbum.Size = New System.Drawing.Size(86, 14)
        Me.achatparalbum.TabIndex = 2
        Me.achatparalbum.Text = "achatparalbum"
        '
        'cotetotal
        '
        Me.cotetotal.AutoSize = True
        Me.cotetotal.Location = New System.Drawing.Point(7, 34)
        Me.cotetotal.Name = "cotetotal"
        Me.cotetotal.Size = New System.Drawing.Size(57, 14)
        Me.cotetotal.TabIndex = 1
        Me.cotetotal.Text = "cotetotal"
        '
        'achattotal
        '
        Me.achattotal.AutoSize = True
        Me.achattotal.Location = New System.Drawing.Point(7, 20)
        Me.achattotal.Name = "achattotal"
        Me.achattotal.Size = New System.Drawing.Size(62, 14)
        Me.achattotal.TabIndex = 0
        Me.achattotal.Text = "achattotal"
        '
        'coteparalbum
        '
        Me.coteparalbum.AutoSize = True
        Me.coteparalbum.Location = New System.Drawing.Point(8, 75)
        Me.coteparalbum.Name = "coteparalbum"
        Me.coteparalbum.Size = New System.Drawing.Size(81, 14)
        Me.coteparalbum.TabIndex = 4
        Me.coteparalbum.Text = "coteparalbum"
        '
        'coteparserie
        '
        Me.coteparserie.AutoSize = True
        Me.coteparserie.Location = New System.Drawing.Point(8, 89)
        Me.coteparserie.Name = "coteparserie"
        Me.coteparserie.Size = New System.Drawing.Size(74, 14)
        Me.coteparserie.TabIndex = 5
        Me.coteparserie.Text = "coteparserie"
        '
        'value_graph_bg
        '
        Me.value_graph_bg.BackColor = System.Drawing.Color.Linen
        Me.value_graph_bg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.value_graph_bg.Controls.Add(Me.value_graph_achat_total)
        Me.value_graph_bg.Controls.Add(Me.value_graph_cote_total)
        Me.value_graph_bg.Location = New System.Drawing.Point(8, 21)
        Me.value_graph_bg.Name = "value_graph_bg"
        Me.value_graph_bg.Size = New System.Drawing.Size(248, 114)
        Me.value_graph_bg.TabIndex = 0
        '
        'value_graph_cote_total
        '
        Me.value_graph_cote_total.BackColor = System.Drawing.Color.Khaki
        Me.value_graph_cote_total.Controls.Add(Me.graph_cote_tot)
        Me.value_graph_cote_total.Location = New System.Drawing.Point(3, 2)
        Me.value_graph_cote_total.Name = "value_graph_cote_total"
        Me.value_graph_cote_total.Size = New System.Drawing.Size(240, 50)
        Me.value_graph_cote_total.TabIndex = 1
        '
        'graph_cote_tot
        '
        Me.graph_cote_tot.AutoSize = True
        Me.graph_cote_tot.Location = New System.Drawing.Point(-1, 14)
        Me.graph_cote_tot.Name = "graph_cote_tot"
        Me.graph_cote_tot.Size = New System.Drawing.Size(42, 14)
        Me.graph_cote_tot.TabIndex = 6
        Me.graph_cote_tot.Text = "Label1"
        '
        'value_graph_achat_total
        '
        Me.value_graph_achat_total.BackColor = System.Drawing.Color.LightBlue
        Me.value_graph_achat_total.Controls.Add(Me.graph_achat_tot)
        Me.value_graph_achat_total.Location = New System.Drawing.Point(3, 58)
        Me.value_graph_achat_total.Name = "value_graph_achat_total"
        Me.value_graph_achat_total.Size = New System.Drawing.Size(240, 50)
        Me.value_graph_achat_total.TabIndex = 7
        '
        'graph_achat_tot
        '
        Me.graph_achat_tot.AutoSize = True
        Me.graph_achat_tot.Location = New System.Drawing.Point(-1, 14)
        Me.graph_achat_tot.Name = "graph_achat_tot"
        Me.graph_achat_tot.Size = New System.Drawing.Size(42, 14)
        Me.graph_achat_tot.TabIndex = 6
        Me.graph_achat_tot.Text = "Label1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.legende_cote)
        Me.Panel1.Location = New System.Drawing.Point(262, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(73, 24)
        Me.Panel1.TabIndex = 7
        '
        'legende_cote
        '
        Me.legende_cote.AutoSize = True
        Me.legende_cote.Location = New System.Drawing.Point(2, 5)
        Me.legende_cote.Name = "legende_cote"
        Me.legende_cote.Size = New System.Drawing.Size(33, 14)
        Me.legende_cote.TabIndex = 6
        Me.legende_cote.Text = "Cote"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.legende_achat)
        Me.Panel2.Location = New System.Drawing.Point(262, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(73, 22)
        Me.Panel2.TabIndex = 7
        '
        'legende_achat
        '
        Me.legende_achat.AutoSize = True
        Me.legende_achat.Location = New System.Drawing.Point(3, 4)
        Me.legende_achat.Name = "legende_achat"
        Me.legende_achat.Size = New System.Drawing.Size(39, 14)
        Me.legende_achat.TabIndex = 6
        Me.legende_achat.Text = "Achat"
        '
        'editeur_window
        '
        Me.editeur_window.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editeur_window.BackColor = System.Drawing.Color.Wheat
        Me.editeur_window.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editeur_window.Controls.Add(Me.GroupBox1)
        Me.editeur_window.Controls.Add(Me.editeur_title)
        Me.editeur_window.Controls.Add(Me.editeurs_chiffres)
        Me.editeur_window.Location = New System.Drawing.Point(3, 406)
        Me.editeur_window.Name = "editeur_window"
        Me.editeur_window.Size = New System.Drawing.Size(849, 164)
        Me.editeur_window.TabIndex = 15
        Me.editeur_window.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Panel8)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(315, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(529, 141)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Graphique de la repartition des principaux éditeurs dans la Collection"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Yellow
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Location = New System.Drawing.Point(262, 24)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(73, 16)
        Me.Panel5.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Casterman"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Linen
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.dargaudbarre)
        Me.Panel6.Controls.Add(Me.delcourtbarre)
        Me.Panel6.Controls.Add(Me.dupuisbarre)
        Me.Panel6.Controls.Add(Me.autresbarre)
        Me.Panel6.Controls.Add(Me.castermanbarre)
        Me.Panel6.Location = New System.Drawing.Point(8, 21)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(248, 114)
        Me.Panel6.TabIndex = 0
        '
        'dupuisbarre
        '
        Me.dupuisbarre.BackColor = System.Drawing.Color.OrangeRed
        Me.dupuisbarre.Location = New System.Drawing.Point(3, 24)
        Me.dupuisbarre.Name = "dupuisbarre"
        Me.dupuisbarre.Size = New System.Drawing.Size(240, 16)
        Me.dupuisbarre.TabIndex = 7
        '
        'castermanbarre
        '
        Me.castermanbarre.BackColor = System.Drawing.Color.Yellow
        Me.castermanbarre.Location = New System.Drawing.Point(3, 2)
        Me.castermanbarre.Name = "castermanbarre"
        Me.castermanbarre.Size = New System.Drawing.Size(240, 16)
        Me.castermanbarre.TabIndex = 1
        '
        'editeur_title
        '
        Me.editeur_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editeur_title.BackColor = System.Drawing.Color.Tan
        Me.editeur_title.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editeur_title.Controls.Add(Me.Label6)
        Me.editeur_title.Location = New System.Drawing.Point(-1, -1)
        Me.editeur_title.Name = "editeur_title"
        Me.editeur_title.Size = New System.Drawing.Size(849, 19)
        Me.editeur_title.TabIndex = 13
        Me.editeur_title.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(3, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(841, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "EN FONCTION DES EDITEURS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'editeurs_chiffres
        '
        Me.editeurs_chiffres.Controls.Add(Me.autrespc)
        Me.editeurs_chiffres.Controls.Add(Me.delcourtpc)
        Me.editeurs_chiffres.Controls.Add(Me.dargaudpc)
        Me.editeurs_chiffres.Controls.Add(Me.dupuispc)
        Me.editeurs_chiffres.Controls.Add(Me.castermanpc)
        Me.editeurs_chiffres.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.editeurs_chiffres.Location = New System.Drawing.Point(3, 18)
        Me.editeurs_chiffres.Name = "editeurs_chiffres"
        Me.editeurs_chiffres.Size = New System.Drawing.Size(308, 141)
        Me.editeurs_chiffres.TabIndex = 12
        Me.editeurs_chiffres.TabStop = False
        Me.editeurs_chiffres.Text = "Chiffres et Pourcentages"
        '
        'autrespc
        '
        Me.autrespc.AutoSize = True
        Me.autrespc.Location = New System.Drawing.Point(6, 116)
        Me.autrespc.Name = "autrespc"
        Me.autrespc.Size = New System.Drawing.Size(41, 14)
        Me.autrespc.TabIndex = 4
        Me.autrespc.Text = "autres"
        '
        'delcourtpc
        '
        Me.delcourtpc.AutoSize = True
        Me.delcourtpc.Location = New System.Drawing.Point(6, 93)
        Me.delcourtpc.Name = "delcourtpc"
        Me.delcourtpc.Size = New System.Drawing.Size(52, 14)
        Me.delcourtpc.TabIndex = 3
        Me.delcourtpc.Text = "delcourt"
        '
        'dargaudpc
        '
        Me.dargaudpc.AutoSize = True
        Me.dargaudpc.Location = New System.Drawing.Point(6, 70)
        Me.dargaudpc.Name = "dargaudpc"
        Me.dargaudpc.Size = New System.Drawing.Size(51, 14)
        Me.dargaudpc.TabIndex = 2
        Me.dargaudpc.Text = "dargaud"
        '
        'dupuispc
        '
        Me.dupuispc.AutoSize = True
        Me.dupuispc.Location = New System.Drawing.Point(6, 48)
        Me.dupuispc.Name = "dupuispc"
        Me.dupuispc.Size = New System.Drawing.Size(42, 14)
        Me.dupuispc.TabIndex = 1
        Me.dupuispc.Text = "dupuis"
        '
        'castermanpc
        '
        Me.castermanpc.AutoSize = True
        Me.castermanpc.Location = New System.Drawing.Point(6, 26)
        Me.castermanpc.Name = "castermanpc"
        Me.castermanpc.Size = New System.Drawing.Size(63, 14)
        Me.castermanpc.TabIndex = 0
        Me.castermanpc.Text = "casterman"
        '
        'delcourtbarre
        '
        Me.delcourtbarre.BackColor = System.Drawing.Color.Black
        Me.delcourtbarre.Location = New System.Drawing.Point(3, 69)
        Me.delcourtbarre.Name = "delcourtbarre"
        Me.delcourtbarre.Size = New System.Drawing.Size(240, 16)
        Me.delcourtbarre.TabIndex = 9
        '
        'dargaudbarre
        '
        Me.dargaudbarre.BackColor = System.Drawing.Color.YellowGreen
        Me.dargaudbarre.Location = New System.Drawing.Point(3, 46)
        Me.dargaudbarre.Name = "dargaudbarre"
        Me.dargaudbarre.Size = New System.Drawing.Size(240, 16)
        Me.dargaudbarre.TabIndex = 8
        '
        'autresbarre
        '
        Me.autresbarre.BackColor = System.Drawing.Color.Plum
        Me.autresbarre.Location = New System.Drawing.Point(3, 92)
        Me.autresbarre.Name = "autresbarre"
        Me.autresbarre.Size = New System.Drawing.Size(240, 16)
        Me.autresbarre.TabIndex = 8
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(262, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(73, 16)
        Me.Panel3.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Dupuis"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(262, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(73, 16)
        Me.Panel4.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(2, -1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Dargaud"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.ForeColor = System.Drawing.Color.Gold
        Me.Panel7.Location = New System.Drawing.Point(262, 91)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(73, 16)
        Me.Panel7.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 14)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Delcourt"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Plum
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Location = New System.Drawing.Point(262, 114)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(73, 16)
        Me.Panel8.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, -1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 14)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "(Autres)"
        '
        'accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 669)
        Me.Controls.Add(Me.print_date)
        Me.Controls.Add(Me.version_demo_or_complete)
        Me.Controls.Add(Me.copyright3)
        Me.Controls.Add(Me.copyright2)
        Me.Controls.Add(Me.copyright)
        Me.Controls.Add(Me.screen_selecter)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.select_ecrans)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "accueil"
        Me.Text = "GestiBulles"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.select_ecrans.ResumeLayout(False)
        Me.select_ecrans.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.screen_selecter.ResumeLayout(False)
        Me.TabAlbums.ResumeLayout(False)
        Me.TabAlbums.PerformLayout()
        CType(Me.AUTEURSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuteursDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SERIESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.view_collec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSeries.ResumeLayout(False)
        Me.TabSeries.PerformLayout()
        CType(Me.view_series, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAuteurs.ResumeLayout(False)
        Me.TabAuteurs.PerformLayout()
        CType(Me.view_auteurs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStats.ResumeLayout(False)
        Me.TabStats.PerformLayout()
        Me.general_window.ResumeLayout(False)
        Me.stats_rapports.ResumeLayout(False)
        Me.stats_rapports.PerformLayout()
        Me.stats_collec.ResumeLayout(False)
        Me.stats_collec.PerformLayout()
        Me.general_title.ResumeLayout(False)
        Me.stats_gestibulles.ResumeLayout(False)
        Me.stats_gestibulles.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuteursDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbumsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ALBUMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.value_window.ResumeLayout(False)
        Me.value_graph.ResumeLayout(False)
        Me.value_title.ResumeLayout(False)
        Me.value_chiffres.ResumeLayout(False)
        Me.value_chiffres.PerformLayout()
        Me.value_graph_bg.ResumeLayout(False)
        Me.value_graph_cote_total.ResumeLayout(False)
        Me.value_graph_cote_total.PerformLayout()
        Me.value_graph_achat_total.ResumeLayout(False)
        Me.value_graph_achat_total.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.editeur_window.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.editeur_title.ResumeLayout(False)
        Me.editeurs_chiffres.ResumeLayout(False)
        Me.editeurs_chiffres.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
