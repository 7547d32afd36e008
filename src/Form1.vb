Imports System.Xml
Public Class Form1
    Dim bdd As New XmlDocument
    Dim bddserv As New XmlDocument
    Dim donnees As New XmlDocument
    Dim node As XmlNode
    Dim nodes As XmlNodeList
    Dim node_value As String
    Dim mode As String

#Region "Appli"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Procédure qui charge la page d'accueil dans le visualiseur

        ' Lecture de la page d'accueil
        Visualiseur.Navigate(Application.StartupPath & "\default.html")

        ' Chargement des fichiers bases de données
        ' la base provient du serveur : pas de résolution des entités externes
        bdd.XmlResolver = Nothing
        bdd.Load(Application.StartupPath & "\bdd_evol.xml")
        donnees.Load(Application.StartupPath & "\donnees.xml")

        ' vidage du contenu de la Listview qui est utilisée pour l'affichage des ressources
        ListView1.Items.Clear()

        ' Lien entre la listview et L'imagelist (i.e imagelist1 utilisée pour l'affichage)
        ListView1.LargeImageList = ImageList1

        ' on lance un premier affichage (Fonction Fonction de ressources)
        fct_rempli()

        ' Procédure de lecture des préférences (taille images, tri etc....)
        lec_pref()

        ' Mise à jour du status
        etat_navi.Text = "Explorateur de ressources"
        etat_filtre.Text = "   -   Pas de filtre défini"
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Redimensionne les composantes principales de l'application lorsqu'on
        ' redimensionne déplace la fenetre.

        ListView1.Width = Width - 40
        ListView1.Height = Height - 100
        Visualiseur.Width = Width - 40
        Visualiseur.Height = Height - 100
    End Sub

#End Region ' Zone dans laquelle sont précisés tous les ajouters à la listview (explorateur de ressources)


#Region "AjouterAffichage"
    ' Ajouter des données à la listview pour l'affichage
    ' afficher_fav : lance le filtrage des favoris et lance l'ajout 
    ' ajouter : lance l'affichage pour chaque item
#Region "Globale"
    Private Sub FonctionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FonctionsToolStripMenuItem.Click
        ' affichage des fonctions
        ' remise à zéro de la listview
        ListView1.Items.Clear()
        ' lancement du remplissage
        fct_rempli()
        ' Affichage explorateur
        aff_expl()
    End Sub
    Sub fct_rempli()
        Dim i As Integer
        For i = 0 To bdd.DocumentElement.ChildNodes(0).ChildNodes.Count - 1
            On Error Resume Next
            ajouter(0, i, 2, 0, 0)
        Next
    End Sub

    Private Sub ApplisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplisToolStripMenuItem.Click
        ' affichage des applications
        ' remise à zéro de la listview
        ListView1.Items.Clear()
        'lancement du remplissage
        app_rempli()
        ' affichage explorateur
        aff_expl()
    End Sub

    Sub app_rempli()
        Dim i As Integer
        For i = 0 To bdd.DocumentElement.ChildNodes(1).ChildNodes.Count - 1
            On Error Resume Next
            ajouter(1, i, 1, 1, 1)
        Next
    End Sub

    Private Sub TutosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutosToolStripMenuItem.Click
        ' affichage des tutos
        ' remise a zéro de la listview
        ListView1.Items.Clear()
        'Lancement du remplissage
        tuto_rempli()
        ' affichage explorateur
        aff_expl()
    End Sub

    Sub tuto_rempli()
        Dim i As Integer

        For i = 0 To bdd.DocumentElement.ChildNodes(4).ChildNodes.Count - 1
            On Error Resume Next
            ajouter(4, i, 1, 2, 2)
        Next
    End Sub

    Private Sub ToutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToutToolStripMenuItem.Click
        ' affichage de l'ensemble des ressources
        ' remise a zéro de la listview
        ListView1.Items.Clear()
        'lancement d'un remplissage global
        fct_rempli()
        tuto_rempli()
        app_rempli()
        'affichage explorateur
        aff_expl()
    End Sub

    Sub ajouter(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal imgIndex As Integer, ByVal grp As Integer)
        ' Fonction qui ajoute des données à la listview dedie à l'affichage des donnees
        ' recupérées dans la Bdd

        Dim c As String
        Dim a As Integer = Math.Round(Rnd() * 1000000000, 0)
        Dim tlt As String = bdd.DocumentElement.ChildNodes(i).ChildNodes(j).ChildNodes(k).InnerText

        ' Selection de la description à mettre en infobulle
        Select Case i
            Case 0
                ' on recupere la description de la fonction (obligatoire pour les fonctions)
                c = bdd.DocumentElement.ChildNodes(i).ChildNodes(j).ChildNodes(3).InnerText
            Case 1
                ' on recupere la description de l'application (facultatif pour l'appli : tag vide si pas de desc)
                c = bdd.DocumentElement.ChildNodes(i).ChildNodes(j).ChildNodes(3).InnerText
            Case 4
                ' on recupere le volume et le fichier ouvert (facultatifs pour l'appli : tag vide si pas de desc)
                ' on affiche les données des revues au lieu d'un commentaire
                c = bdd.DocumentElement.ChildNodes(i).ChildNodes(j).ChildNodes(2).InnerText
        End Select

        ' on met un ID aleatoire pour avoir un 
        'affichage sans regroupement
        ListView1.Items.Add(a.ToString, tlt, imgIndex)
        ListView1.Items(a.ToString).Group = ListView1.Groups(grp)
        ListView1.Items(a.ToString).ToolTipText = c

        'desactivation du menu des favoris, on ne peut pas ajouter ou supprimer des favoris
        ' lorsque affiche les ressources en général
        ManagerDeFavorisToolStripMenuItem.Enabled = False
    End Sub

#End Region

#Region "Filtre"
    ' Les procedures de gestion du filtre sont les suivantes :
    '  - affichage ressources filtrées (afficheVueFiltreeToolStripMenuItem_click) s'occupe 
    '    de l'affichage des ressources filtrées. Cette fonction fait des appels à la fonction 
    '    générique ajouter() comme pour l'affichage des favoris ou l'affichage global
    '  - create/modif All filtre fait un appel à filtres_All,
    '  - create/modif Niv filtre fait un appel à filtres niv1 puis niv2 puis niv3
    '  - C'est loader filtres qui décides si on entre dans filtres all ou filtres_niv (niv1-2-3)

    Private Sub CréerModifierFiltreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CréerModifierFiltreToolStripMenuItem.Click
        filtres.ShowDialog()
    End Sub

    Private Sub RechercherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechercherToolStripMenuItem1.Click
        rechercher.Show()
    End Sub

    Public Sub AfficherVueFiltréeToolStripMenuItem_Click() Handles AfficherVueFiltréeToolStripMenuItem.Click
        ' si pas de filtre défini on ne peut pas afficher
        If etat_filtre.Text <> "   -   Pas de filtre défini" Then
            ' remise a zéro de la listview 
            ListView1.Items.Clear()
            'Declarations
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer
            Dim l As Integer
            Dim m As Integer
            Dim n As Integer
            On Error Resume Next
            'Selon le niveau 1 sélectionné
            Select Case filtres.niv1.SelectedItem
                Case "Fonctions"
                    ' niveau 1 fonction
                    i = 0
                    j = 0
                    k = 1
                    l = 2
                    m = 0
                Case "Applications"
                    ' niveau 1 application
                    i = 1
                    j = 0
                    k = 0
                    l = 1
                    m = 1
                Case "Tutos"
                    ' niveau 1 tuto
                    i = 4
                    j = 0
                    k = 0
                    l = 1
                    m = 2
            End Select
            ' on recherche dans la Bdd les elements qui doivent etre affichés
            For n = 0 To bdd.DocumentElement.ChildNodes(i).ChildNodes.Count - 1
                ' filtre niv2
                If bdd.DocumentElement.ChildNodes(i).ChildNodes(n).ChildNodes(j).InnerText = filtres.niv2.SelectedItem Or filtres.niv2.SelectedItem = "Pas de filtre niv2" Then
                    ' filtre niv3
                    If bdd.DocumentElement.ChildNodes(i).ChildNodes(n).ChildNodes(k).InnerText = filtres.niv3.SelectedItem Or filtres.niv3.SelectedItem = "Pas de filtre niv3" Then
                        ajouter(i, n, l, m, m)
                    End If
                End If
            Next n
            ' affichage explorateur
            aff_expl()
        Else
            MsgBox("Vous devez créer un filtre", MsgBoxStyle.OkOnly, "Avertissement")
        End If
    End Sub
#End Region

#Region "Affichage"
    ' Gestion de l'affichage
    ' Les procedures d'affichage de mode (explorateur ou visualiseur sont les suivantes)
    ' - explorateur. Comporte une permiere partie avec les fonctions d'affichage 
    ' de la litste (affichage glogal, filtré ou par favoris)
    ' - visualiseur : qui permet l'affichage des pages html des ressources
    Private Sub ExplorateurDeRessourcesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplorateurDeRessourcesToolStripMenuItem.Click
        ' On lance explorateur de ressources
        aff_expl()
    End Sub
    Sub aff_expl()
        ' on affiche l'explorateur de ressource
        ListView1.Visible = True
        Visualiseur.Visible = False
        ' mise ajour du status
        etat_navi.Text = "Explorateur de ressources"
        ' on desactive les modes apercu et impression
        AperçuavantimpressionToolStripMenuItem.Enabled = False
        ImprimerToolStripMenuItem.Enabled = False
    End Sub
    Private Sub VisualiseurDeRessourcesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualiseurDeRessourcesToolStripMenuItem.Click
        ' On lance visualiseur
        ListView1.Visible = False
        Visualiseur.Visible = True
        etat_navi.Text = "Visualiseur de ressources"
        AperçuavantimpressionToolStripMenuItem.Enabled = True
        ImprimerToolStripMenuItem.Enabled = True

    End Sub
    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        ' lancement du visionneur
        visualise()
    End Sub
    Private Sub VisualiserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualiserToolStripMenuItem.Click
        ' lancement du visionneur
        visualise()
    End Sub

    Sub visualise()
        ' affiche le fichier html de la ressource selectionné dans l'explorateur
        ' si il y en a aucun, aucun affichage, si plus d'un, on ne traite que le premier
        Dim selection As Integer
        Dim sel_type As String
        Dim path As String
        On Error Resume Next
        selection = ListView1.SelectedItems(0).ImageIndex
        sel_type = selection.ToString
        Select Case sel_type
            Case "0"
                ' tri pour sauver les fichiers html sous le bon nom
                Visualiseur.Navigate(Application.StartupPath & "\fonction.htm?fonction=" & ListView1.SelectedItems(0).Text)
            Case "1"
                ' tri pour sauver les fichiers html avec le bon nom (remplacement des espaces par des _ )
                path = ListView1.SelectedItems(0).Text.Replace(" ", "_")
                Visualiseur.Navigate(Application.StartupPath & "\application.htm?application=" & path)
            Case "2"
                path = ListView1.SelectedItems(0).Text.Replace(" ", "_")
                Visualiseur.Navigate(Application.StartupPath & "\tuto.htm?tuto=" & path)
        End Select
        ' affichage du visualiseur et desactiuation de l'explorateur
        ListView1.Visible = False
        Visualiseur.Visible = True
        etat_navi.Text = "Visualiseur de ressources"
        AperçuavantimpressionToolStripMenuItem.Enabled = True
        ImprimerToolStripMenuItem.Enabled = True
    End Sub

    Private Sub ImprimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimerToolStripMenuItem.Click
        ' Lancement menu d'impression
        Visualiseur.ShowPrintDialog()
    End Sub
    Private Sub AperçuavantimpressionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AperçuavantimpressionToolStripMenuItem.Click
        ' Lancement menu apercu impression 
        Visualiseur.ShowPrintPreviewDialog()
    End Sub

    'permet la fermeture de l'appli
    Private Sub QuitterToolStripMenuItem_Click() Handles QuitterToolStripMenuItem.Click
        ' Ecriture prefs puis fermeture de l'appli
        ecri_pref()
        Me.Close()
    End Sub

#End Region

#Region "Menu préférences"
    ' Les fonctions du menu préférences sont les suivantes :
    ' - lec_pref : lecture des préférences dans données.  
    ' - menu préférences : permet de modifier les préférences. fait un appel direct à 
    '    ecri_pref qui assure l'écriture dans le fichier données.xml. 
    ' - imagelistdraw est utilisée par la taille d'icones. c'est elle qui redimensionne l'imagelist1
    '   utiliseé par la listview1 pour l'affichage
    Sub lec_pref()
        ' lecture des prèférence dans donnees
        ' parcourir le fichier xml
        Dim sze As String
        Dim grp As Boolean
        Dim triage As Boolean

        ' recup des infos dans xml
        sze = donnees.DocumentElement.ChildNodes(0).ChildNodes(0).InnerText
        grp = donnees.DocumentElement.ChildNodes(0).ChildNodes(1).InnerText
        triage = donnees.DocumentElement.ChildNodes(0).ChildNodes(2).InnerText

        ' modif du menu
        Select Case sze
            Case "0"
                PetiteToolStripMenuItem_Click()
            Case "1"
                MoyenneToolStripMenuItem_Click()
            Case "2"
                GrandeToolStripMenuItem_Click()
        End Select
        If triage = False Then
            TriéToolStripMenuItem.Checked = True
            TriéToolStripMenuItem_Click()
        ElseIf triage = True Then
            TriéToolStripMenuItem.Checked = False
            TriéToolStripMenuItem_Click()
        End If

        If grp = False Then
            GroupéToolStripMenuItem.Checked = True
            GroupéToolStripMenuItem_Click()
        ElseIf grp = True Then
            GroupéToolStripMenuItem.Checked = False
            GroupéToolStripMenuItem_Click()
        End If

    End Sub
    Sub ecri_pref()
        ' ecriture des prefs dans le fichier données
        Dim triage As String
        Dim grp As String
        Dim sze As String

        ' ecriture de la taille d'icones
        If PetiteToolStripMenuItem.Checked = True Then
            sze = "0"
        ElseIf MoyenneToolStripMenuItem.Checked = True Then
            sze = "1"
        ElseIf GrandeToolStripMenuItem.Checked = True Then
            sze = "2"
        End If
        donnees.DocumentElement.ChildNodes(0).ChildNodes(0).InnerText = sze.ToString

        'ecriture regroupement
        If GroupéToolStripMenuItem.Checked = False Then
            grp = False
        Else
            grp = True
        End If
        donnees.DocumentElement.ChildNodes(0).ChildNodes(1).InnerText = grp.ToString

        ' ecriture tri
        If TriéToolStripMenuItem.Checked = False Then
            triage = False
        Else
            triage = True
        End If
        donnees.DocumentElement.ChildNodes(0).ChildNodes(2).InnerText = triage.ToString

        'sauvegarde du fichier donnees.xml
        donnees.Save(Application.StartupPath & "\donnees.xml")
    End Sub
    Private Sub GroupéToolStripMenuItem_Click() Handles GroupéToolStripMenuItem.Click
        'Change le mode de regroupement
        'Modif du menu
        If GroupéToolStripMenuItem.Checked = True Then
            GroupéToolStripMenuItem.Checked = False
            ListView1.ShowGroups = False
        Else
            GroupéToolStripMenuItem.Checked = True
            ListView1.ShowGroups = True
        End If
    End Sub
    Private Sub TriéToolStripMenuItem_Click() Handles TriéToolStripMenuItem.Click
        'Change le mode de tri
        'Modif du menu
        If TriéToolStripMenuItem.Checked = True Then
            TriéToolStripMenuItem.Checked = False
            ListView1.Sorting = SortOrder.None
        Else
            TriéToolStripMenuItem.Checked = True

            ListView1.Sorting = SortOrder.Ascending
            ListView1.Sort()
        End If
    End Sub

    Private Sub PetiteToolStripMenuItem_Click() Handles PetiteToolStripMenuItem.Click
        ' Modif Taille de l'imagelist (pr petite icones)
        Dim Taille As Size
        Taille.Width = 64
        Taille.Height = 64
        'Modif du menu
        PetiteToolStripMenuItem.Checked = True
        MoyenneToolStripMenuItem.Checked = False
        GrandeToolStripMenuItem.Checked = False
        'Modif Taille
        ImageList1.ImageSize = Taille

        imagelistdraw()

    End Sub

    Private Sub MoyenneToolStripMenuItem_Click() Handles MoyenneToolStripMenuItem.Click
        ' Modif Taille de l'imagelist (pr moyenne icones)
        Dim Taille As Size
        Taille.Width = 96
        Taille.Height = 96
        'Modif du menu
        PetiteToolStripMenuItem.Checked = False
        MoyenneToolStripMenuItem.Checked = True
        GrandeToolStripMenuItem.Checked = False
        'Modif Taille
        ImageList1.ImageSize = Taille

        imagelistdraw()

    End Sub

    Private Sub GrandeToolStripMenuItem_Click() Handles GrandeToolStripMenuItem.Click
        ' Modif Taille de l'imagelist (pr grandes icones)
        Dim Taille As Size
        Taille.Width = 128
        Taille.Height = 128
        'Modif du menu
        PetiteToolStripMenuItem.Checked = False
        MoyenneToolStripMenuItem.Checked = False
        GrandeToolStripMenuItem.Checked = True
        'Modif Taille
        ImageList1.ImageSize = Taille

        imagelistdraw()

    End Sub

    Sub imagelistdraw()
        ' fonction d'affichage de l'imagelist pour que
        ' les images ne soient pas pixelisées
        Dim i As Integer
        ' vidage imagelist
        ImageList1.Images.Clear()
        For i = 0 To 2
            ' on ajoute les images depuis imagelist2 qui contient les images dimensionnées
            ' normalement, pour les iorigines Microsft, on a pas besoin de faire cela, en VB net, oui !
            ImageList1.Images.Add(ImageList2.Images.Item(i))
        Next i

    End Sub

#End Region

#Region "Favoris"
    ' Les fonctions du menu favoris sont les suivantes
    ' - Ajouter au menu favoris. fait un appel à AjouterAuxFavorisMenu puis affichefav (true/false)sur les options sélectionées (Fonction/applications/tuto)
    ' - SupprimerMenuFavoris (La selection de ce menu est activée dans l'affichage des favoris UNIQ)
    ' - ModifierCommentaireToolStripMenuItem_Click change le commentaire du favoris suivant la selection
    '   faite dans l'explorateur
    Private Sub AjouterAuxFavorisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjouterAuxFavorisToolStripMenuItem.Click
        ' controles pour savoir si l'element est selectionne ou deja present dans les fichiers favoris
        ' detection si rien n'est selectionne
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Vous devez sélectionner un élément.", MsgBoxStyle.OkOnly, "Avertissment")
            Exit Sub
        End If

        ' detection si element deja present
        Dim i As Integer
        For i = 0 To donnees.DocumentElement.ChildNodes(1).ChildNodes.Count - 1
            If ListView1.SelectedItems(0).Text = donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(1).InnerText Then
                MsgBox("Cet élément est déjà présent dans les favoris.", MsgBoxStyle.OkOnly, "Avertissment")
                Exit Sub
            End If
        Next

        ' creation noeud enfant favoris
        node = donnees.DocumentElement.ChildNodes(1).FirstChild.Clone

        'ajout des valeurs : images index
        node.ChildNodes(0).InnerText = ListView1.SelectedItems(0).ImageIndex

        'ajout des valeurs : titre de la ressource
        node.ChildNodes(1).InnerText = ListView1.SelectedItems(0).Text

        ' ajout des valeurs : commentaire
        node.ChildNodes(2).InnerText = InputBox("Commentaire:", "Ajouter un commentaire", "Pas de commentaire")

        'ajout noeud complet dans le document xml
        donnees.DocumentElement.ChildNodes(1).AppendChild(node)
        'mise a jour du fichier xml
        donnees.Save(Application.StartupPath & "\donnees.xml")
    End Sub

    Sub afficher_fav(ByVal fct As Boolean, ByVal appli As Boolean, ByVal tuto As Boolean)
        ' fonction d'affichage des types de ressources souhaités
        ' parametres : (true : afficher les ressources de ce type, false ne pas les affichers)
        ' - foncions
        ' - applications
        ' - tutos 
        Dim name As String
        Dim com As String
        Dim i As Integer
        Dim a As Integer
        Dim b As Integer

        'mise a zero de la listview
        ListView1.Items.Clear()
        On Error Resume Next
        ' parcours de donnees.xml
        For i = 1 To donnees.DocumentElement.ChildNodes(1).ChildNodes.Count - 1
            ' creation d'un id aleatoire pour ne pas regrouper les affichages
            a = Math.Round(Rnd() * 1000000000, 0)

            ' recuperation des informations dans donnees.xml
            com = donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(2).InnerText
            name = donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(1).InnerText
            b = donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(0).InnerText

            ' affichage des favoris (gestion des variables true/false. Boolean lui meme ne fonctionne pas)
            If (b = 0 And fct = True) Or (b = 1 And appli = True) Or (b = 2 And tuto = True) Then
                ListView1.Items.Add(a.ToString, name, b)
                ListView1.Items(a.ToString).Group = ListView1.Groups(b)
                ListView1.Items(a.ToString).ToolTipText = com
            End If
        Next i
        'On active l'option manager de favoris dans le menu principa car on va pouvoir 
        'suprimer ou modif cet affichage
        aff_expl()
        ManagerDeFavorisToolStripMenuItem.Enabled = True

    End Sub

    Private Sub FonctionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FonctionsToolStripMenuItem1.Click
        ' affichage clics menu
        afficher_fav(True, False, False)
    End Sub

    Private Sub ApplicationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationsToolStripMenuItem.Click
        ' affichage clics menu
        afficher_fav(False, True, False)
    End Sub

    Private Sub TutosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutosToolStripMenuItem1.Click
        ' affichage clics menu
        afficher_fav(False, False, True)
    End Sub

    Private Sub ToutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToutToolStripMenuItem1.Click
        ' affichage clics menu
        afficher_fav(True, True, True)

    End Sub

    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        ' Detection de la selection vide
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Vous devez sélectionner un élément.", MsgBoxStyle.OkOnly, "Avertissment")
            Exit Sub
        End If

        On Error Resume Next
        ' cherche dans la base favoris
        Dim i As Integer
        For i = 0 To donnees.DocumentElement.ChildNodes(1).ChildNodes.Count - 1
            If donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(1).InnerText = ListView1.SelectedItems(0).Text Then
                node = donnees.DocumentElement.ChildNodes(1).ChildNodes(i)
                donnees.DocumentElement.ChildNodes(1).RemoveChild(node)
                donnees.Save(Application.StartupPath & "\donnees.xml")
                ListView1.SelectedItems(0).Remove()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub ModifierCommentaireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifierCommentaireToolStripMenuItem.Click
        ' Detection de la selection vide
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Vous devez sélectionner un élément.", MsgBoxStyle.OkOnly, "Avertissment")
            Exit Sub
        End If


        Dim a As String
        Dim i As Integer
        On Error Resume Next
        ' cherche dans la base favoris
        For i = 0 To donnees.DocumentElement.ChildNodes(1).ChildNodes.Count - 1
            If donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(1).InnerText = ListView1.SelectedItems(0).Text Then
                a = InputBox("Nouveau commentaire", "Modification du commentaire", donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(2).InnerText)
                If a = Nothing Then
                    Exit Sub
                Else
                    donnees.DocumentElement.ChildNodes(1).ChildNodes(i).ChildNodes(2).InnerText = a

                    donnees.Save(Application.StartupPath & "\donnees.xml")
                    ListView1.SelectedItems(0).ToolTipText = a
                End If
            End If
        Next
    End Sub

#End Region

#Region "Aide"

    Private Sub InformationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsToolStripMenuItem.Click
        ' lancement de la fenetre info bdd
        infoBdd.Show()
    End Sub

    Private Sub SynchronisationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SynchronisationToolStripMenuItem.Click
        ' Synchronisation de la base
        ' Avertissement 
        MsgBox("Veuillez pantienter pour la mise à jour de la Bdd", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Avertissement")

        ' acces à la base de données en ligne
        ' adresse url

        Try
            ' pas de résolution des entités externes du document distant
            bddserv.XmlResolver = Nothing
            bddserv.Load("http://bdd.example/Contenus/pages/bdd_evol.xml")
        Catch ex As Exception
            MsgBox("La connexion à la base a échoué, veuillez vérifier la validité de votre connexion et la possibilité pour le logiciel de se connecter (Firewall etc...)", MsgBoxStyle.OkOnly, "Erreur de récupération Bdd")
            Exit Sub
        End Try
        ' sauvergadre de la base de données
        Try
            bddserv.Save(Application.StartupPath & "\bdd_evol.xml")
            ' rechargement de la base en mémoire pour que les affichages montrent la nouvelle base
            bdd.Load(Application.StartupPath & "\bdd_evol.xml")
        Catch ex As Exception
            MsgBox("Une erreur s'est produite lors de la MàJ de la base, rééssayez ultérieurement", MsgBoxStyle.OkOnly, "Erreur de MàJ Bdd")
            Exit Sub
        End Try
        MsgBox("La mise à jour de la base s'est achevée avec succès", MsgBoxStyle.OkOnly, "Notification")
    End Sub

    Private Sub ÀproposdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÀproposdeToolStripMenuItem.Click
        apropos.Show()
    End Sub

    Private Sub SommaireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SommaireToolStripMenuItem.Click
        ' affichage du menu aide
        Help.ShowHelp(Me.Controls(0), Application.StartupPath & "\help\help.html")
    End Sub
#End Region

#End Region

End Class
