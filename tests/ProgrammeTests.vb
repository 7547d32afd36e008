''' <summary>
''' Checks Form1's startup state and the secondary windows its menus open: search, database
''' information, about and the help page. After the menu click, windows other than Form1 are reached
''' through their My.Forms default instances.
''' </summary>
Public Class ProgrammeTests
    Inherits Essai

    <Fact>
    Sub Le_demarrage_liste_les_fonctions_et_applique_les_preferences()
        Dim f = Principale()
        ' At startup only the Fonctions branch is listed, with medium icons and with grouping and
        ' sorting on.
        Assert.Equal({"DeleteFile", "GetWindowText", "ReadFile", "ShowWindow", "WriteFile"}, Titres(f))
        Assert.Equal("Explorateur de ressources", f.etat_navi.Text)
        Assert.Equal("   -   Pas de filtre défini", f.etat_filtre.Text)
        Assert.True(f.MoyenneToolStripMenuItem.Checked And f.GroupéToolStripMenuItem.Checked And f.TriéToolStripMenuItem.Checked)
        Assert.Equal(96, f.ImageList1.ImageSize.Width)
    End Sub

    <Fact>
    Sub Rechercher_liste_les_titres_qui_contiennent_le_texte()
        Dim f = Principale()
        f.RechercherToolStripMenuItem1.PerformClick()
        Dim r = My.MyProject.Forms.rechercher
        r.texte.Text = "TEXT"
        r.lancer.PerformClick()
        ' The search ignores case, so TEXT matches titles containing texte or Text in all the
        ' searched branches.
        Assert.Equal({"Editeur de texte", "GetWindowText", "Lire un fichier texte"}, Titres(f))
        r.texte.Text = "introuvable"
        r.lancer.PerformClick()
        ' A text found nowhere leaves the list empty, because each run clears the list first.
        Assert.Empty(Titres(f))
    End Sub

    <Fact>
    Sub Informations_compte_les_ressources_du_catalogue()
        Principale().InformationsToolStripMenuItem.PerformClick()
        Dim i = My.MyProject.Forms.infoBdd
        ' The counts are the children of the first, second and fifth branches of bdd_evol.xml.
        Assert.Equal({"5", "3", "3"}, {i.nb_fonctions.Text, i.nb_applications.Text, i.nb_tutos.Text})
        Assert.Equal(IO.File.GetLastWriteTime(Chemin("bdd_evol.xml")).ToString, i.date_maj.Text)
    End Sub

    <Fact>
    Sub A_propos_montre_le_titre_et_la_version()
        Dim f = Principale()
        f.ÀproposdeToolStripMenuItem.PerformClick()
        Dim a = My.MyProject.Forms.apropos
        Assert.Equal({f.Text, "Version 1.0.0.0"}, {a.titre.Text, a.version.Text})
        a.OK_Button.PerformClick()
        Assert.False(a.Visible)
    End Sub
    <Fact>
    Sub Visualiser_ouvre_le_visualiseur_sur_la_ressource_choisie()
        Dim f = Principale()
        ' Selecting the first item is enough for Visualiser to switch to the viewer pane.
        f.ListView1.Items(0).Selected = True
        f.VisualiserToolStripMenuItem.PerformClick()
        Assert.True(f.Visualiseur.Visible And Not f.ListView1.Visible And f.ImprimerToolStripMenuItem.Enabled)
        Assert.Equal("Visualiseur de ressources", f.etat_navi.Text)
    End Sub

    <Fact>
    Sub Sommaire_ouvre_la_page_d_aide_dans_le_navigateur()
        ' le navigateur est ici « touch » : l'ouverture se voit à la date de la page
        Dim aide = Chemin("help/help.html")
        ' The page is given an old timestamp so the check below can see the browser command touch
        ' it.
        IO.File.SetLastWriteTime(aide, New Date(2000, 1, 1))
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", IO.Path.GetFullPath(Chemin("../../../../stubs/help-viewer")))
        Environment.SetEnvironmentVariable("BROWSER", "touch")
        Repondre()
        Principale().SommaireToolStripMenuItem.PerformClick()
        ' Opening happens in another process, so the timestamp is polled for up to about five
        ' seconds (50 × 100 ms).
        For i = 1 To 50
            If IO.File.GetLastWriteTime(aide).Year > 2000 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(IO.File.GetLastWriteTime(aide).Year > 2000)
    End Sub
End Class
