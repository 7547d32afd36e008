Public Class rechercher
    Dim bdd As System.Xml.XmlDocument = New System.Xml.XmlDocument()

    Private Sub rechercher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chargement de la base, sans résolution des entités externes
        bdd.XmlResolver = Nothing
        bdd.Load(Application.StartupPath() + "\bdd_evol.xml")
    End Sub

    Private Sub lancer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lancer.Click
        ' Remise à zéro de la listview puis ajout des ressources dont le titre contient le texte
        Form1.ListView1.Items.Clear()
        chercher(0, 2, 0)
        chercher(1, 1, 1)
        chercher(4, 1, 2)
        ' affichage explorateur
        Form1.aff_expl()
    End Sub

    Sub chercher(ByVal i As Integer, ByVal k As Integer, ByVal imgIndex As Integer)
        ' Parcours d'une branche de la base (i), titre en position k, sans tenir compte de la casse
        For j As Integer = 0 To bdd.DocumentElement.ChildNodes(i).ChildNodes.Count - 1
            If bdd.DocumentElement.ChildNodes(i).ChildNodes(j).ChildNodes(k).InnerText.IndexOf(texte.Text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                Form1.ajouter(i, j, k, imgIndex, imgIndex)
            End If
        Next
    End Sub
End Class
