' Répond aux fenêtres modales (MsgBox, InputBox, filtres) ouvertes pendant un clic de menu :
' chaque action reçoit, dans l'ordre, la prochaine fenêtre modale ; sans action, la fenêtre est validée.
Module Dialogues
    Public Vus As New List(Of String)
    Dim actions As New Queue(Of Action(Of Form))
    Dim WithEvents minuterie As Timer
    Dim traitee As Form

    Sub Repondre(ParamArray a As Action(Of Form)())
        Vus.Clear()
        actions = New Queue(Of Action(Of Form))(a)
        ' la minuterie appartient au fil du test, dont la boucle modale la fait battre
        If minuterie IsNot Nothing Then minuterie.Dispose()
        minuterie = New Timer With {.Interval = 50, .Enabled = True}
    End Sub

    Function Saisir(texte As String) As Action(Of Form)
        Return Sub(f)
                   For Each t In f.Controls.OfType(Of TextBox)()
                       t.Text = texte
                   Next
               End Sub
    End Function

    Private Sub minuterie_Tick(sender As Object, e As EventArgs) Handles minuterie.Tick
        Dim f As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        ' Mono garde le DialogResult d'une fenêtre réaffichée : une fenêtre est traitée une fois par affichage
        If Not f.Modal OrElse Not f.Visible OrElse f Is traitee Then Return
        traitee = f
        AddHandler f.VisibleChanged, Sub() traitee = Nothing
        Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Vus.Add(f.Text & ": " & If(message Is Nothing, "", message.GetValue(f)))
        If actions.Count > 0 Then actions.Dequeue()(f)
        If f Is traitee Then
            If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.DialogResult = DialogResult.OK
        End If
    End Sub
End Module
