Public Class SynchronisationTests
    Inherits Essai

    Shared ReadOnly Site As String = IO.Path.GetFullPath(Chemin("../../../../stubs/bdd.example"))

    Shared Function Lire(chemin As String) As String
        Dim d As New Xml.XmlDocument
        d.Load(chemin)
        Return d.DocumentElement.OuterXml
    End Function

    <Fact>
    Sub Synchronisation_remplace_la_base_par_celle_du_serveur()
        Dim f = Principale()
        Using serveur = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("python3", "-m http.server 80 --bind 127.0.0.1 --directory """ & Site & """") With {.UseShellExecute = False})
            Try
                ' Waits up to about ten seconds, retrying a TCP connect every 100 ms, until the
                ' server accepts connections.
                For i = 1 To 100
                    Try
                        Using c As New Net.Sockets.TcpClient("127.0.0.1", 80)
                        End Using
                        Exit For
                    Catch ex As Net.Sockets.SocketException
                        Threading.Thread.Sleep(100)
                    End Try
                Next
                Repondre()
                f.SynchronisationToolStripMenuItem.PerformClick()
            Finally
                ' The server is killed in Finally so that a failing click does not leave it bound
                ' to port 80.
                serveur.Kill()
            End Try
        End Using
        Assert.Equal("Notification: La mise à jour de la base s'est achevée avec succès", Vus.Last())
        ' Loading both files through XmlDocument compares their markup rather than their bytes.
        Assert.Equal(Lire(Site & "/Contenus/pages/bdd_evol.xml"), Lire(Chemin("bdd_evol.xml")))
        f.ToutToolStripMenuItem.PerformClick()
        Assert.Contains("MoveWindow", Titres(f))
        ' A fresh Form1 also lists the new item, so the replaced file persists beyond the running
        ' form.
        Assert.Contains("MoveWindow", Titres(Principale()))
    End Sub

    <Fact>
    Sub Synchronisation_sans_serveur_avertit_et_garde_la_base()
        Dim avant = IO.File.ReadAllBytes(Chemin("bdd_evol.xml"))
        Dim f = Principale()
        Repondre()
        f.SynchronisationToolStripMenuItem.PerformClick()
        Assert.StartsWith("Erreur de récupération Bdd: La connexion à la base a échoué", Vus.Last())
        Assert.Equal(avant, IO.File.ReadAllBytes(Chemin("bdd_evol.xml")))
    End Sub
End Class
