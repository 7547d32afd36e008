''' <summary>
''' Drives Form1's explorer menus and the filtres dialog with PerformClick, then checks the ListView
''' that results. Modal dialogs that a click opens are answered by actions queued beforehand with
''' Repondre, and Filtrer builds one such action for the filter dialog. Lignes flattens each item
''' into title, tooltip, image index and group header, sorted ordinally so that the form's sort
''' settings do not matter.
''' </summary>
Public Class ExplorateurTests
    Inherits Essai

    ''' <summary>
    ''' Ordinal sorting keeps the expected arrays independent of culture and of the ListView's own
    ''' sorting.
    ''' </summary>
    Shared Function Lignes(f As Form1) As String()
        Return f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.ToolTipText & "|" & i.ImageIndex & "|" & i.Group.Header).OrderBy(Function(t) t, StringComparer.Ordinal).ToArray()
    End Function

    <Fact>
    Sub Globale_liste_chaque_branche_avec_infobulle_et_groupe()
        Dim f = Principale()
        ' The item is enabled first, so the next assertion shows that the Applications view turns
        ' off the favourites manager rather than finding it already off.
        f.ManagerDeFavorisToolStripMenuItem.Enabled = True
        f.ApplisToolStripMenuItem.PerformClick()
        Assert.Equal({"Editeur de texte|Un petit éditeur de texte avec coloration.|1|Applications", "Explorateur de fichiers||1|Applications", "Horloge|Affiche l'heure dans la zone de notification.|1|Applications"}, Lignes(f))
        Assert.False(f.ManagerDeFavorisToolStripMenuItem.Enabled)
        f.TutosToolStripMenuItem.PerformClick()
        Assert.Contains("Première fenêtre|Volume 2 - fichier tuto_fenetre.zip|2|Tutos", Lignes(f))
        ' The counts show that each branch view replaces the list: 3 tutorials, then 5 functions,
        ' then 11 for Tout (5 + 3 + 3).
        Assert.Equal(3, f.ListView1.Items.Count)
        f.FonctionsToolStripMenuItem.PerformClick()
        Assert.Contains("ShowWindow|Affiche, masque ou réduit une fenêtre.|0|Fonctions", Lignes(f))
        Assert.Equal(5, f.ListView1.Items.Count)
        f.ToutToolStripMenuItem.PerformClick()
        Assert.Equal(11, f.ListView1.Items.Count)
    End Sub

    Shared Function Filtrer(niv1 As String, niv2 As String, niv3 As String, bouton As String) As Action(Of Form)
        Return Sub(d)
                   ' The action casts its dialog to filtres, so queue it only for a click whose
                   ' first modal dialog is that one.
                   Dim fi = CType(d, filtres)
                   fi.niv1.SelectedItem = niv1
                   fi.niv2.SelectedItem = niv2
                   fi.niv3.SelectedItem = niv3
                   If bouton = "Afficher" Then fi.afficher.PerformClick() Else fi.Cancel_Button.PerformClick()
               End Sub
    End Function

    <Fact>
    Sub Le_filtre_remplit_les_niveaux_selon_la_branche()
        Principale()
        Dim fi = My.MyProject.Forms.filtres
        fi.Show()
        ' Choosing niv1 alone refills niv2 and leaves niv3 with only its placeholder, because niv3
        ' gets entries only after a niv2 choice.
        fi.niv1.SelectedItem = "Tutos"
        Assert.Equal({"Pas de filtre niv2", "Débutant", "Avancé"}, fi.niv2.Items.Cast(Of String)())
        Assert.Equal({"Pas de filtre niv3"}, fi.niv3.Items.Cast(Of String)())
        fi.niv1.SelectedItem = "Fonctions"
        Assert.Equal({"Pas de filtre niv2", "Fichiers", "Fenetres"}, fi.niv2.Items.Cast(Of String)())
        fi.niv2.SelectedItem = "Fenetres"
        Assert.Equal({"Pas de filtre niv3", "Lecture", "Affichage"}, fi.niv3.Items.Cast(Of String)())
    End Sub

    <Fact>
    Sub Afficher_applique_le_filtre_et_Annuler_remet_le_dernier()
        Dim f = Principale()
        ' The action is queued before the click because the dialog is modal, so the click returns
        ' only after the timer has answered it.
        Repondre(Filtrer("Fonctions", "Fichiers", "Ecriture", "Afficher"))
        f.CréerModifierFiltreToolStripMenuItem.PerformClick()
        Assert.Equal("   -   Valeur du filtre: Fonctions/Fichiers/Ecriture", f.etat_filtre.Text)
        Assert.Equal({"DeleteFile", "WriteFile"}, Titres(f))
        ' Annuler must leave the combos on the last applied filter, and Afficher vue filtrée must
        ' then apply that filter again.
        Repondre(Filtrer("Tutos", "Avancé", "Pas de filtre niv3", "Annuler"))
        f.CréerModifierFiltreToolStripMenuItem.PerformClick()
        Dim fi = My.MyProject.Forms.filtres
        Assert.Equal({"Fonctions", "Fichiers", "Ecriture"}, {fi.niv1.SelectedItem, fi.niv2.SelectedItem, fi.niv3.SelectedItem})
        f.AfficherVueFiltréeToolStripMenuItem.PerformClick()
        Assert.Equal({"DeleteFile", "WriteFile"}, Titres(f))
    End Sub

    <Fact>
    Sub La_vue_filtree_sans_niveau_garde_toute_la_branche()
        Dim f = Principale()
        ' With niv3 on its placeholder, only niv1 and niv2 filter, so Outils keeps two of the
        ' three applications.
        Repondre(Filtrer("Applications", "Outils", "Pas de filtre niv3", "Afficher"))
        f.CréerModifierFiltreToolStripMenuItem.PerformClick()
        Assert.Equal({"Editeur de texte", "Explorateur de fichiers"}, Titres(f))
        Repondre(Filtrer("Fonctions", "Pas de filtre niv2", "Pas de filtre niv3", "Afficher"))
        f.CréerModifierFiltreToolStripMenuItem.PerformClick()
        Assert.Equal(5, f.ListView1.Items.Count)
    End Sub

    <Fact>
    Sub La_vue_filtree_sans_filtre_avertit()
        Dim f = Principale()
        Repondre()
        f.AfficherVueFiltréeToolStripMenuItem.PerformClick()
        ' Vus records "title: message" for each dialog that is shown, and the list keeps the 5
        ' items it had at startup.
        Assert.Equal({"Avertissement: Vous devez créer un filtre"}, Vus)
        Assert.Equal(5, f.ListView1.Items.Count)
    End Sub

    <Fact>
    Sub Navigation_montre_le_volet_et_regle_l_impression()
        Dim f = Principale()
        f.VisualiseurDeRessourcesToolStripMenuItem.PerformClick()
        ' And evaluates every flag; the visualiser view enables printing and preview, and the
        ' explorer view disables both.
        Assert.True(f.Visualiseur.Visible And Not f.ListView1.Visible And f.ImprimerToolStripMenuItem.Enabled And f.AperçuavantimpressionToolStripMenuItem.Enabled)
        Assert.Equal("Visualiseur de ressources", f.etat_navi.Text)
        f.ExplorateurDeRessourcesToolStripMenuItem.PerformClick()
        Assert.True(f.ListView1.Visible And Not f.Visualiseur.Visible And Not f.ImprimerToolStripMenuItem.Enabled And Not f.AperçuavantimpressionToolStripMenuItem.Enabled)
        Assert.Equal("Explorateur de ressources", f.etat_navi.Text)
    End Sub
End Class
