' Répond aux fenêtres modales (MsgBox, InputBox, filtres) ouvertes pendant un clic de menu :
' chaque action reçoit, dans l'ordre, la prochaine fenêtre modale ; sans action, la fenêtre est validée.
Module Dialogues
    Public Vus As New List(Of String)
    Dim actions As New Queue(Of Action(Of Form))
    Dim WithEvents minuterie As New Timer With {.Interval = 50}

    Sub Repondre(ParamArray a As Action(Of Form)())
        Vus.Clear()
        actions = New Queue(Of Action(Of Form))(a)
        minuterie.Start()
    End Sub

    Function Saisir(texte As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of TextBox)().First().Text = texte
    End Function

    Private Sub minuterie_Tick(sender As Object, e As EventArgs) Handles minuterie.Tick
        Dim f As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If Not f.Modal OrElse f.DialogResult <> DialogResult.None Then Return
        Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Vus.Add(f.Text & ": " & If(message Is Nothing, "", message.GetValue(f)))
        If actions.Count > 0 Then actions.Dequeue()(f)
        If f.Visible AndAlso f.DialogResult = DialogResult.None Then
            If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.DialogResult = DialogResult.OK
        End If
    End Sub
End Module
