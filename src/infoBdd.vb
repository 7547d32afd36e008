Public Class infoBdd

    Private Sub infoBdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lecture de la base : nombre de ressources par branche et date de la dernière synchronisation
        Dim bdd As System.Xml.XmlDocument = New System.Xml.XmlDocument()
        bdd.XmlResolver = Nothing
        bdd.Load(Application.StartupPath() + "\bdd_evol.xml")
        Me.nb_fonctions.Text = bdd.DocumentElement.ChildNodes(0).ChildNodes.Count
        Me.nb_applications.Text = bdd.DocumentElement.ChildNodes(1).ChildNodes.Count
        Me.nb_tutos.Text = bdd.DocumentElement.ChildNodes(4).ChildNodes.Count
        Me.date_maj.Text = System.IO.File.GetLastWriteTime(Application.StartupPath() + "\bdd_evol.xml").ToString
    End Sub
End Class
