<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Chaque test part des fichiers livrés et d'une fenêtre principale neuve, puis remet les fichiers en place.
Public MustInherit Class Essai
    Implements IDisposable
    ''' <summary>
    ''' Shipped data files are read when the class is first used and keyed by full path, so Dispose
    ''' can restore them byte for byte.
    ''' </summary>
    Shared ReadOnly Livres As Dictionary(Of String, Byte()) = {"bdd_evol.xml", "donnees.xml"}.ToDictionary(Function(n) Chemin(n), Function(n) IO.File.ReadAllBytes(Chemin(n)))

    Shared Function Chemin(nom As String) As String
        Return IO.Path.Combine(Application.StartupPath, nom)
    End Function

    Function Principale() As Form1
        ' Clearing the default instance makes My.Forms build a fresh Form1 for the test.
        My.MyProject.Forms.Form1 = Nothing
        Dim f = My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    Shared Function Titres(f As Form1) As String()
        Return f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).OrderBy(Function(t) t, StringComparer.Ordinal).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Repondre()
        ' The forms are copied to an array because disposing a form removes it from
        ' Application.OpenForms during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        For Each p In Livres
            IO.File.WriteAllBytes(p.Key, p.Value)
        Next
    End Sub
End Class
