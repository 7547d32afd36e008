<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Group1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Fonctions", System.Windows.Forms.HorizontalAlignment.Left)
        Dim Group2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Applications", System.Windows.Forms.HorizontalAlignment.Left)
        Dim Group3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Tutos", System.Windows.Forms.HorizontalAlignment.Left)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseDeDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SynchronisationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManagerDeFavorisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModifierCommentaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PréférencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TailleIcônesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PetiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoyenneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrandeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrganisationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TriéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AperçuavantimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SélectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualiserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjouterAuxFavorisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NavigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExplorateurDeRessourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualiseurDeRessourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AffichageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FonctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ApplisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TutosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.FiltreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CréerModifierFiltreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AfficherVueFiltréeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavorisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FonctionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ApplicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TutosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RechercherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Visualiseur = New System.Windows.Forms.WebBrowser
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.etat_navi = New System.Windows.Forms.ToolStripStatusLabel
        Me.etat_filtre = New System.Windows.Forms.ToolStripStatusLabel
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "fonction.png")
        Me.ImageList1.Images.SetKeyName(1, "application.png")
        Me.ImageList1.Images.SetKeyName(2, "tutoriel.png")
        Me.ImageList1.Images.SetKeyName(3, "liens.png")
        Me.ImageList1.Images.SetKeyName(4, "rech.png")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.SélectionToolStripMenuItem, Me.NavigToolStripMenuItem, Me.AffichageToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(833, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaseDeDonnéesToolStripMenuItem, Me.ManagerDeFavorisToolStripMenuItem, Me.toolStripSeparator1, Me.PréférencesToolStripMenuItem, Me.ToolStripSeparator9, Me.ImprimerToolStripMenuItem, Me.AperçuavantimpressionToolStripMenuItem, Me.toolStripSeparator2, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'BaseDeDonnéesToolStripMenuItem
        '
        Me.BaseDeDonnéesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformationsToolStripMenuItem, Me.SynchronisationToolStripMenuItem})
        Me.BaseDeDonnéesToolStripMenuItem.Name = "BaseDeDonnéesToolStripMenuItem"
        Me.BaseDeDonnéesToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.BaseDeDonnéesToolStripMenuItem.Text = "&Base de Données"
        '
        'InformationsToolStripMenuItem
        '
        Me.InformationsToolStripMenuItem.Name = "InformationsToolStripMenuItem"
        Me.InformationsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.InformationsToolStripMenuItem.Text = "&Informations"
        '
        'SynchronisationToolStripMenuItem
        '
        Me.SynchronisationToolStripMenuItem.Name = "SynchronisationToolStripMenuItem"
        Me.SynchronisationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SynchronisationToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SynchronisationToolStripMenuItem.Text = "&Synchronisation"
        '
        'ManagerDeFavorisToolStripMenuItem
        '
        Me.ManagerDeFavorisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupprimerToolStripMenuItem, Me.ModifierCommentaireToolStripMenuItem})
        Me.ManagerDeFavorisToolStripMenuItem.Enabled = False
        Me.ManagerDeFavorisToolStripMenuItem.Name = "ManagerDeFavorisToolStripMenuItem"
        Me.ManagerDeFavorisToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ManagerDeFavorisToolStripMenuItem.Text = "&Manager  favoris"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SupprimerToolStripMenuItem.Text = "&Supprimer"
        '
        'ModifierCommentaireToolStripMenuItem
        '
        Me.ModifierCommentaireToolStripMenuItem.Name = "ModifierCommentaireToolStripMenuItem"
        Me.ModifierCommentaireToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ModifierCommentaireToolStripMenuItem.Text = "&Modifier commentaire"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(202, 6)
        '
        'PréférencesToolStripMenuItem
        '
        Me.PréférencesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TailleIcônesToolStripMenuItem, Me.OrganisationToolStripMenuItem})
        Me.PréférencesToolStripMenuItem.Name = "PréférencesToolStripMenuItem"
        Me.PréférencesToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PréférencesToolStripMenuItem.Text = "&Préférences"
        '
        'TailleIcônesToolStripMenuItem
        '
        Me.TailleIcônesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PetiteToolStripMenuItem, Me.MoyenneToolStripMenuItem, Me.GrandeToolStripMenuItem})
        Me.TailleIcônesToolStripMenuItem.Name = "TailleIcônesToolStripMenuItem"
        Me.TailleIcônesToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TailleIcônesToolStripMenuItem.Text = "&Taille icônes"
        '
        'PetiteToolStripMenuItem
        '
        Me.PetiteToolStripMenuItem.Name = "PetiteToolStripMenuItem"
        Me.PetiteToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.PetiteToolStripMenuItem.Text = "Petite"
        '
        'MoyenneToolStripMenuItem
        '
        Me.MoyenneToolStripMenuItem.Name = "MoyenneToolStripMenuItem"
        Me.MoyenneToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.MoyenneToolStripMenuItem.Text = "Moyenne"
        '
        'GrandeToolStripMenuItem
        '
        Me.GrandeToolStripMenuItem.Checked = True
        Me.GrandeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GrandeToolStripMenuItem.Name = "GrandeToolStripMenuItem"
        Me.GrandeToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.GrandeToolStripMenuItem.Text = "Grande"
        '
        'OrganisationToolStripMenuItem
        '
        Me.OrganisationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupéToolStripMenuItem, Me.TriéToolStripMenuItem})
        Me.OrganisationToolStripMenuItem.Name = "OrganisationToolStripMenuItem"
        Me.OrganisationToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.OrganisationToolStripMenuItem.Text = "&Organisation"
        '
        'GroupéToolStripMenuItem
        '
        Me.GroupéToolStripMenuItem.Checked = True
        Me.GroupéToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GroupéToolStripMenuItem.Name = "GroupéToolStripMenuItem"
        Me.GroupéToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.GroupéToolStripMenuItem.Text = "&Groupé"
        '
        'TriéToolStripMenuItem
        '
        Me.TriéToolStripMenuItem.Checked = True
        Me.TriéToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TriéToolStripMenuItem.Name = "TriéToolStripMenuItem"
        Me.TriéToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.TriéToolStripMenuItem.Text = "&Trié"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(202, 6)
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Enabled = False
        Me.ImprimerToolStripMenuItem.Image = CType(resources.GetObject("ImprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        '
        'AperçuavantimpressionToolStripMenuItem
        '
        Me.AperçuavantimpressionToolStripMenuItem.Enabled = False
        Me.AperçuavantimpressionToolStripMenuItem.Image = CType(resources.GetObject("AperçuavantimpressionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AperçuavantimpressionToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AperçuavantimpressionToolStripMenuItem.Name = "AperçuavantimpressionToolStripMenuItem"
        Me.AperçuavantimpressionToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AperçuavantimpressionToolStripMenuItem.Text = "Aperçu a&vant impression"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(202, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'SélectionToolStripMenuItem
        '
        Me.SélectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualiserToolStripMenuItem, Me.AjouterAuxFavorisToolStripMenuItem})
        Me.SélectionToolStripMenuItem.Name = "SélectionToolStripMenuItem"
        Me.SélectionToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.SélectionToolStripMenuItem.Text = "&Sélection"
        '
        'VisualiserToolStripMenuItem
        '
        Me.VisualiserToolStripMenuItem.Name = "VisualiserToolStripMenuItem"
        Me.VisualiserToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.VisualiserToolStripMenuItem.Text = "&Visualiser"
        '
        'AjouterAuxFavorisToolStripMenuItem
        '
        Me.AjouterAuxFavorisToolStripMenuItem.Name = "AjouterAuxFavorisToolStripMenuItem"
        Me.AjouterAuxFavorisToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AjouterAuxFavorisToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.AjouterAuxFavorisToolStripMenuItem.Text = "&Ajouter aux favoris"
        '
        'NavigToolStripMenuItem
        '
        Me.NavigToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExplorateurDeRessourcesToolStripMenuItem, Me.VisualiseurDeRessourcesToolStripMenuItem})
        Me.NavigToolStripMenuItem.Name = "NavigToolStripMenuItem"
        Me.NavigToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.NavigToolStripMenuItem.Text = "&Navigation"
        '
        'ExplorateurDeRessourcesToolStripMenuItem
        '
        Me.ExplorateurDeRessourcesToolStripMenuItem.Name = "ExplorateurDeRessourcesToolStripMenuItem"
        Me.ExplorateurDeRessourcesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExplorateurDeRessourcesToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ExplorateurDeRessourcesToolStripMenuItem.Text = "&Explorateur"
        '
        'VisualiseurDeRessourcesToolStripMenuItem
        '
        Me.VisualiseurDeRessourcesToolStripMenuItem.Name = "VisualiseurDeRessourcesToolStripMenuItem"
        Me.VisualiseurDeRessourcesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.VisualiseurDeRessourcesToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.VisualiseurDeRessourcesToolStripMenuItem.Text = "&Visualiseur"
        '
        'AffichageToolStripMenuItem
        '
        Me.AffichageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.FiltreToolStripMenuItem, Me.ToolStripSeparator6, Me.FavorisToolStripMenuItem, Me.ToolStripSeparator4, Me.RechercherToolStripMenuItem1})
        Me.AffichageToolStripMenuItem.Name = "AffichageToolStripMenuItem"
        Me.AffichageToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.AffichageToolStripMenuItem.Text = "&Ressources"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FonctionsToolStripMenuItem, Me.ApplisToolStripMenuItem, Me.TutosToolStripMenuItem, Me.ToolStripSeparator7, Me.ToutToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem1.Text = "Globale"
        '
        'FonctionsToolStripMenuItem
        '
        Me.FonctionsToolStripMenuItem.Name = "FonctionsToolStripMenuItem"
        Me.FonctionsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.FonctionsToolStripMenuItem.Text = "&Fonctions"
        '
        'ApplisToolStripMenuItem
        '
        Me.ApplisToolStripMenuItem.Name = "ApplisToolStripMenuItem"
        Me.ApplisToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ApplisToolStripMenuItem.Text = "&Applications"
        '
        'TutosToolStripMenuItem
        '
        Me.TutosToolStripMenuItem.Name = "TutosToolStripMenuItem"
        Me.TutosToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.TutosToolStripMenuItem.Text = "&Tutos"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(137, 6)
        '
        'ToutToolStripMenuItem
        '
        Me.ToutToolStripMenuItem.Name = "ToutToolStripMenuItem"
        Me.ToutToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ToutToolStripMenuItem.Text = "&Tout"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(171, 6)
        '
        'FiltreToolStripMenuItem
        '
        Me.FiltreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CréerModifierFiltreToolStripMenuItem, Me.AfficherVueFiltréeToolStripMenuItem})
        Me.FiltreToolStripMenuItem.Name = "FiltreToolStripMenuItem"
        Me.FiltreToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.FiltreToolStripMenuItem.Text = "&Filtrée"
        '
        'CréerModifierFiltreToolStripMenuItem
        '
        Me.CréerModifierFiltreToolStripMenuItem.Name = "CréerModifierFiltreToolStripMenuItem"
        Me.CréerModifierFiltreToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.CréerModifierFiltreToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CréerModifierFiltreToolStripMenuItem.Text = "&Créer / Modifier filtre"
        '
        'AfficherVueFiltréeToolStripMenuItem
        '
        Me.AfficherVueFiltréeToolStripMenuItem.Name = "AfficherVueFiltréeToolStripMenuItem"
        Me.AfficherVueFiltréeToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.AfficherVueFiltréeToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.AfficherVueFiltréeToolStripMenuItem.Text = "&Afficher vue filtrée"
        '
        'FavorisToolStripMenuItem
        '
        Me.FavorisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FonctionsToolStripMenuItem1, Me.ApplicationsToolStripMenuItem, Me.TutosToolStripMenuItem1, Me.ToolStripSeparator8, Me.ToutToolStripMenuItem1})
        Me.FavorisToolStripMenuItem.Name = "FavorisToolStripMenuItem"
        Me.FavorisToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.FavorisToolStripMenuItem.Text = "&Favoris"
        '
        'FonctionsToolStripMenuItem1
        '
        Me.FonctionsToolStripMenuItem1.Name = "FonctionsToolStripMenuItem1"
        Me.FonctionsToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.FonctionsToolStripMenuItem1.Text = "&Fonctions"
        '
        'ApplicationsToolStripMenuItem
        '
        Me.ApplicationsToolStripMenuItem.Name = "ApplicationsToolStripMenuItem"
        Me.ApplicationsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ApplicationsToolStripMenuItem.Text = "&Applications"
        '
        'TutosToolStripMenuItem1
        '
        Me.TutosToolStripMenuItem1.Name = "TutosToolStripMenuItem1"
        Me.TutosToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.TutosToolStripMenuItem1.Text = "&Tutos"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(137, 6)
        '
        'ToutToolStripMenuItem1
        '
        Me.ToutToolStripMenuItem1.Name = "ToutToolStripMenuItem1"
        Me.ToutToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.ToutToolStripMenuItem1.Text = "&Tout"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        'RechercherToolStripMenuItem1
        '
        Me.RechercherToolStripMenuItem1.Name = "RechercherToolStripMenuItem1"
        Me.RechercherToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RechercherToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.RechercherToolStripMenuItem1.Text = "Rechercher"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SommaireToolStripMenuItem, Me.toolStripSeparator5, Me.ÀproposdeToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'SommaireToolStripMenuItem
        '
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.SommaireToolStripMenuItem.Text = "&Sommaire"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(125, 6)
        '
        'ÀproposdeToolStripMenuItem
        '
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        Me.ÀproposdeToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ÀproposdeToolStripMenuItem.Text = "À &propos"
        '
        'ListView1
        '
        Me.ListView1.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Group1.Header = "Fonctions"
        Group1.Name = "ListViewGroup1"
        Group2.Header = "Applications"
        Group2.Name = "ListViewGroup2"
        Group3.Header = "Tutos"
        Group3.Name = "ListViewGroup3"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {Group1, Group2, Group3})
        Me.ListView1.Location = New System.Drawing.Point(12, 27)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(800, 550)
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'Visualiseur
        '
        Me.Visualiseur.Location = New System.Drawing.Point(12, 27)
        Me.Visualiseur.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Visualiseur.Name = "Visualiseur"
        Me.Visualiseur.Size = New System.Drawing.Size(789, 550)
        Me.Visualiseur.TabIndex = 4
        Me.Visualiseur.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.etat_navi, Me.etat_filtre})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 639)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(833, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'etat_navi
        '
        Me.etat_navi.Name = "etat_navi"
        Me.etat_navi.Size = New System.Drawing.Size(121, 17)
        Me.etat_navi.Text = "ToolStripStatusLabel1"
        '
        'etat_filtre
        '
        Me.etat_filtre.Name = "etat_filtre"
        Me.etat_filtre.Size = New System.Drawing.Size(121, 17)
        Me.etat_filtre.Text = "ToolStripStatusLabel2"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "fonction.png")
        Me.ImageList2.Images.SetKeyName(1, "application.png")
        Me.ImageList2.Images.SetKeyName(2, "tutoriel.png")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(833, 661)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Visualiseur)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "APi @ la Loupe Viewer 2008"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaseDeDonnéesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AperçuavantimpressionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NavigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffichageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SommaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀproposdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Visualiseur As System.Windows.Forms.WebBrowser
    Friend WithEvents FiltreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CréerModifierFiltreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfficherVueFiltréeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavorisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplorateurDeRessourcesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualiseurDeRessourcesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents etat_navi As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents etat_filtre As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SélectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualiserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjouterAuxFavorisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FonctionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplicationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SynchronisationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FonctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PréférencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TailleIcônesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PetiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoyenneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrandeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganisationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ManagerDeFavorisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierCommentaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
