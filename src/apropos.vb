''' <summary>
''' About dialog: on load it copies Form1's caption and the application's assembly version into two
''' labels, and OK just closes it.
''' </summary>
Public Class apropos

    Private Sub apropos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Titre de l'application et version
        Me.titre.Text = Form1.Text
        Me.version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
