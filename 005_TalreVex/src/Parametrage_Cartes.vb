''' <summary>
''' Edits the shared card settings Masque_carte, Lambda and Taille_ech through radio buttons and
''' numeric spinners. Load fills the controls from the shared values and only then sets ok, so the
''' change events this raises do not write back.
''' </summary>
Public Class Fen_paramétrage_cartes
    Dim ok As Boolean = False

    Private Sub Masquer_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles Masquer.CheckedChanged
        If eventSender.Checked Then
            ' -1 hides the cards, and Not -1 is False, which disables Aff_cartes on
            ' Fen_simulation; Voir's 0 gives True and enables it.
            Masque_carte = -1
            Fen_simulation.Aff_cartes.Enabled = Not Masque_carte
        End If
    End Sub

    Private Sub Voir_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles Voir.CheckedChanged
        If eventSender.Checked Then
            Masque_carte = 0
            Fen_simulation.Aff_cartes.Enabled = Not Masque_carte
        End If
    End Sub

    Private Sub NumericUpDownLambda_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownLambda.ValueChanged
        If ok Then Lambda = NumericUpDownLambda.Value
        ' This check is not guarded by ok, so a zero Lambda becomes 0.15 whenever this event
        ' fires.
        If Lambda = 0 Then Lambda = 0.15
    End Sub

    Private Sub NumericUpDownTaille_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownTaille.ValueChanged
        If ok Then Taille_ech = NumericUpDownTaille.Value
    End Sub

    Friend Sub Fen_paramétrage_cartes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NumericUpDownLambda.Value = Lambda
        NumericUpDownTaille.Value = Taille_ech
        If Masque_carte = -1 Then
            Masquer.Checked = True
        Else
            Voir.Checked = True
        End If
        ok = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub
End Class
