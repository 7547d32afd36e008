Public Class filtres
    ''' <summary>
    ''' XML data that feeds the drop-down lists, filled in Load and read by the niv1 and niv2
    ''' handlers.
    ''' </summary>
    Dim bdd As System.Xml.XmlDocument = New System.Xml.XmlDocument()
    Dim node As System.Xml.XmlNode
    Dim node_value As String
    ''' <summary>
    ''' Scratch values for the duplicate check in niv1_SelectedIndexChanged, reset for each entry.
    ''' </summary>
    Dim ajout As Boolean = False
    Dim item As String
    ''' <summary>
    ''' Last applied selection in niv1, niv2, niv3 order, written by appliquer and restored by
    ''' Cancel.
    ''' </summary>
    Dim filtre = { "", "", "" }

    Private Sub filtres_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With no resolver, external resources referenced by the file are not fetched while
        ' loading.
        bdd.XmlResolver = Nothing
        bdd.Load(Application.StartupPath() + "\bdd_evol.xml")

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        'Annulation: la variable recontre les valeurs d'avant
        Me.niv1.SelectedItem = Me.filtre(0)
        Me.niv2.SelectedItem = Me.filtre(1)
        Me.niv3.SelectedItem = Me.filtre(2)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub niv1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles niv1.SelectedIndexChanged
'Void permettant de dynamiser les menus déroulants en fonction des choix

        On Error Resume Next
        ' Both lower lists are emptied so entries from the previous category don't remain.
        Me.niv2.Items.Clear()
        Me.niv3.Items.Clear()
        'Choix de la branche
        Dim branche As Integer
        ' Picks a child of the root by category: Fonctions 0, Applications 1, Tutos 4; any other
        ' text leaves the Integer default 0.
        Select Case Me.niv1.SelectedItem.ToString
            Case "Fonctions"
                branche = 0
            Case "Applications"
                branche = 1
            Case "Tutos"
                branche = 4
        End Select
        'Ajout du filtre vide
        Me.niv2.Items.Add("Pas de filtre niv2")
        'On parcourt en ajoutant les items
        For i As Integer = 0 To Me.bdd.DocumentElement.ChildNodes(branche).ChildNodes.Count - 1
            ajout = False
            ' The first child's text of each entry is its niv2 label.
            item = Me.bdd.DocumentElement.ChildNodes(branche).ChildNodes(i).ChildNodes(0).InnerText
            ' Scans the current items, placeholder included, so a repeated label is added once:
            ' labels A, B, A give the placeholder, A, B.
            For j As Integer = 0 To Me.niv2.Items.Count - 1
                If item = Me.niv2.Items(j).ToString Then
                    ajout = True
                End If
            Next
            If ajout = False Then
                Me.niv2.Items.Add(item)
            End If
        Next
        ' After Clear the index is -1, so this change raises niv2_SelectedIndexChanged, which
        ' rebuilds niv3.
        Me.niv2.SelectedIndex = 0

        End Sub


    Private Sub niv2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles niv2.SelectedIndexChanged
        On Error Resume Next
       

        Me.niv3.Items.Clear()
        ' Only Fonctions has niv3 values, taken from the root's fourth child.
        Select Case Me.niv1.SelectedItem.ToString
            Case "Fonctions"
                'Ajout du filtre vide
                Me.niv3.Items.Add("Pas de filtre niv3")

                'On parcourt en ajoutant les items
                For i As Integer = 0 To Me.bdd.DocumentElement.ChildNodes(3).ChildNodes.Count - 1
                    'Classe par classification
                    If Me.bdd.DocumentElement.ChildNodes.Item(3).ChildNodes(i).Name = Me.niv2.SelectedItem.ToString Then
                        'classe par périphériques type 2 grandes classes
                        For j As Integer = 0 To Me.bdd.DocumentElement.ChildNodes.Item(3).ChildNodes(i).ChildNodes.Count - 1

                            ' Adds every child text of the element whose name matches the niv2
                            ' choice, with no duplicate check.
                            Me.niv3.Items.Add(Me.bdd.DocumentElement.ChildNodes.Item(3).ChildNodes(i).ChildNodes(j).InnerText)
                        Next
                    End If

                Next

            Case "Applications"


                Me.niv3.Items.Add("Pas de filtre niv3")
            Case "Tutos"


                Me.niv3.Items.Add("Pas de filtre niv3")

        End Select
        ' Defaults niv3 to its placeholder.
        Me.niv3.SelectedIndex = 0

    End Sub

    Private Sub afficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles afficher.Click
        ' Application du filtre et fermeture
        appliquer()
        ' The selection is stored before Form1's handler runs.
        Form1.AfficherVueFiltréeToolStripMenuItem_Click()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the three selections and shows them in Form1's status text as niv1/niv2/niv3.
    ''' </summary>
    Public Sub appliquer()
        'Chargement des valeurs
        Me.filtre(0) = Me.niv1.SelectedItem
        Me.filtre(1) = Me.niv2.SelectedItem
        Me.filtre(2) = Me.niv3.SelectedItem
        'Affichage variable
        Form1.etat_filtre.Text = "   -   Valeur du filtre: " & Me.niv1.SelectedItem & "/" & Me.niv2.SelectedItem & "/" & Me.niv3.SelectedItem
    End Sub
End Class 
