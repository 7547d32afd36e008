''' <summary>
''' Checks the View preferences for icon size, grouping and sorting, and checks that Quitter saves
''' them so a fresh Form1 restores them.
''' </summary>
Public Class PreferencesTests
    Inherits Essai

    <Fact>
    Sub La_taille_des_icones_coche_un_seul_choix()
        Dim f = Principale()
        ' Each click must leave exactly one size checked, and the image list keeps its three
        ' images.
        For Each choix In {f.PetiteToolStripMenuItem, f.GrandeToolStripMenuItem, f.MoyenneToolStripMenuItem}
            choix.PerformClick()
            Assert.Equal(choix, {f.PetiteToolStripMenuItem, f.MoyenneToolStripMenuItem, f.GrandeToolStripMenuItem}.Single(Function(m) m.Checked))
            Assert.Equal(3, f.ImageList1.Images.Count)
        Next
        ' The loop ended on Moyenne, which gives 96 pixels; Petite gives 64 and Grande 128.
        Assert.Equal(96, f.ImageList1.ImageSize.Width)
        f.PetiteToolStripMenuItem.PerformClick()
        Assert.Equal(64, f.ImageList1.ImageSize.Width)
        f.GrandeToolStripMenuItem.PerformClick()
        Assert.Equal(128, f.ImageList1.ImageSize.Width)
    End Sub

    <Fact>
    Sub Groupe_et_Trie_basculent_l_organisation()
        Dim f = Principale()
        f.GroupéToolStripMenuItem.PerformClick()
        f.TriéToolStripMenuItem.PerformClick()
        ' Both items toggle, so starting from the startup state with both checked, one click each
        ' turns grouping and sorting off.
        Assert.False(f.GroupéToolStripMenuItem.Checked Or f.ListView1.ShowGroups Or f.TriéToolStripMenuItem.Checked)
        Assert.Equal(SortOrder.None, f.ListView1.Sorting)
        f.TriéToolStripMenuItem.PerformClick()
        Assert.Equal(SortOrder.Ascending, f.ListView1.Sorting)
    End Sub

    <Fact>
    Sub Quitter_enregistre_les_preferences_que_le_demarrage_suivant_applique()
        Dim f = Principale()
        f.GrandeToolStripMenuItem.PerformClick()
        f.GroupéToolStripMenuItem.PerformClick()
        f.TriéToolStripMenuItem.PerformClick()
        f.QuitterToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
        ' A new Form1 reads the preferences that Quitter saved: large icons, no groups and no
        ' sorting.
        f = Principale()
        Assert.True(f.GrandeToolStripMenuItem.Checked And Not f.MoyenneToolStripMenuItem.Checked)
        Assert.False(f.GroupéToolStripMenuItem.Checked Or f.ListView1.ShowGroups Or f.TriéToolStripMenuItem.Checked)
        Assert.Equal(SortOrder.None, f.ListView1.Sorting)
    End Sub
End Class
