''' <summary>
''' Checks favourites from end to end: items are selected in Form1's ListView, the add, edit and
''' delete menus are clicked, and dialogs are answered through Repondre. Favoris reads donnees.xml
''' directly, so the saved file is checked apart from the form, and the inherited Dispose restores
''' it after each test.
''' </summary>
Public Class FavorisTests
    Inherits Essai

    Shared Function Favoris() As String()
        Dim d As New Xml.XmlDocument
        d.Load(Chemin("donnees.xml"))
        ' Skip(1) ignores the first child of the second branch, and each remaining entry joins its
        ' first three children with bars, e.g. 0|ReadFile|à lire.
        Return d.DocumentElement.ChildNodes(1).ChildNodes.Cast(Of Xml.XmlNode)().Skip(1).Select(Function(n) n.ChildNodes(0).InnerText & "|" & n.ChildNodes(1).InnerText & "|" & n.ChildNodes(2).InnerText).ToArray()
    End Function

    Shared Sub Ajouter(f As Form1, titre As String, commentaire As String)
        f.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = titre).Selected = True
        ' Saisir puts the comment into every TextBox of the input box before the box is validated.
        Repondre(Saisir(commentaire))
        f.AjouterAuxFavorisToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Sub Ajouter_aux_favoris_enregistre_la_ressource_et_le_commentaire()
        Dim f = Principale()
        f.ToutToolStripMenuItem.PerformClick()
        Ajouter(f, "Horloge", "pratique")
        Ajouter(f, "ReadFile", "à lire")
        ' Entries keep the order they were added in, and the leading number matches the item's
        ' image index: 1 for applications, 0 for functions.
        Assert.Equal({"1|Horloge|pratique", "0|ReadFile|à lire"}, Favoris())
    End Sub

    <Fact>
    Sub Ajouter_aux_favoris_avertit_sans_selection_ou_pour_un_doublon()
        Dim f = Principale()
        Repondre()
        f.AjouterAuxFavorisToolStripMenuItem.PerformClick()
        Assert.Equal({"Avertissment: Vous devez sélectionner un élément."}, Vus)
        Ajouter(f, "ReadFile", "un")
        Ajouter(f, "ReadFile", "deux")
        ' Repondre clears Vus, so this holds only the second add's dialogs: the duplicate warning
        ' alone, and the file keeps the first comment.
        Assert.Equal({"Avertissment: Cet élément est déjà présent dans les favoris."}, Vus)
        Assert.Equal({"0|ReadFile|un"}, Favoris())
    End Sub

    <Fact>
    Sub Les_menus_favoris_listent_le_type_choisi_et_ouvrent_le_manager()
        Dim f = Principale()
        f.ToutToolStripMenuItem.PerformClick()
        Ajouter(f, "ReadFile", "à lire")
        Ajouter(f, "Horloge", "pratique")
        Ajouter(f, "Première fenêtre", "début")
        f.ApplicationsToolStripMenuItem.PerformClick()
        Assert.Equal({"Horloge|pratique|1|Applications"}, ExplorateurTests.Lignes(f))
        Assert.True(f.ManagerDeFavorisToolStripMenuItem.Enabled)
        f.FonctionsToolStripMenuItem1.PerformClick()
        Assert.Equal({"ReadFile|à lire|0|Fonctions"}, ExplorateurTests.Lignes(f))
        f.TutosToolStripMenuItem1.PerformClick()
        Assert.Equal({"Première fenêtre|début|2|Tutos"}, ExplorateurTests.Lignes(f))
        f.ToutToolStripMenuItem1.PerformClick()
        Assert.Equal({"Horloge", "Première fenêtre", "ReadFile"}, Titres(f))
    End Sub

    <Fact>
    Sub Le_manager_supprime_et_modifie_le_favori_choisi()
        Dim f = Principale()
        f.ToutToolStripMenuItem.PerformClick()
        Ajouter(f, "ReadFile", "à lire")
        Ajouter(f, "Horloge", "pratique")
        f.ToutToolStripMenuItem1.PerformClick()
        f.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Horloge").Selected = True
        Repondre(Saisir("indispensable"))
        f.ModifierCommentaireToolStripMenuItem.PerformClick()
        ' Editing updates both the selected item's tooltip and the matching entry in the file,
        ' without changing the entry order.
        Assert.Equal("indispensable", f.ListView1.SelectedItems(0).ToolTipText)
        Assert.Equal({"0|ReadFile|à lire", "1|Horloge|indispensable"}, Favoris())
        ' Delete acts on the item that is still selected from the edit, Horloge.
        f.SupprimerToolStripMenuItem.PerformClick()
        Assert.Equal({"ReadFile"}, Titres(f))
        Assert.Equal({"0|ReadFile|à lire"}, Favoris())
    End Sub

    <Fact>
    Sub Le_manager_avertit_sans_selection()
        Dim f = Principale()
        f.ToutToolStripMenuItem1.PerformClick()
        Repondre()
        f.SupprimerToolStripMenuItem.PerformClick()
        f.ModifierCommentaireToolStripMenuItem.PerformClick()
        ' Each menu shows its own warning when nothing is selected, so two identical entries are
        ' recorded.
        Assert.Equal({"Avertissment: Vous devez sélectionner un élément.", "Avertissment: Vous devez sélectionner un élément."}, Vus)
    End Sub
End Class
