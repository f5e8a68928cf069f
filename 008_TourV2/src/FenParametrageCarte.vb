''' <summary>
''' Settings page of the control charts. Like the other settings pages it only lends its panels to FenPrincipale;
''' init_param_cartes copies the settings into the controls each time the page is shown.
''' </summary>
Public Class FenParametrageCarte
    ''' <summary>
    ''' Stays False while init_param_cartes copies the globals into the controls, so their handlers don't write
    ''' them back.
    ''' </summary>
    Dim ok As Boolean = False

    Public Sub init_param_cartes()
        ok = False
        For Each choix As RadioButton In FrameType.Controls
            choix.Checked = (CStr(choix.Tag) = TypedeCarte)
        Next
        ' Taille_ech must lie within 2 to 6, the sizes with chart constants.
        NumericUpDownTaille.Value = Taille_ech
        NumericUpDownElargDiam.Value = Elargissement(1)
        NumericUpDownElargLong.Value = Elargissement(2)
        NumericUpDownElargConc.Value = Elargissement(3)
        NumericUpDownRatio.Value = RatioRéglage
        CheckBoxMessage.Checked = Message
        If Masque_carte Then Masquer.Checked = True Else Voir.Checked = True
        ok = True
    End Sub

    ''' <summary>
    ''' Each choice carries its chart type in Tag: "Moyenne" opens Cartes, "Mediane", "Moy_couleur" and "Shainin"
    ''' open CartMoyCoul, "Tiers" opens CarttiersCoul.
    ''' </summary>
    Private Sub Type_CheckedChanged(sender As Object, e As EventArgs) Handles OptMoyenne.CheckedChanged, OptMediane.CheckedChanged, OptMoyCouleur.CheckedChanged, OptShainin.CheckedChanged, OptTiers.CheckedChanged
        If ok AndAlso sender.Checked Then TypedeCarte = CStr(sender.Tag)
    End Sub

    ''' <summary>
    ''' The chart buttons follow at once, as init_mes sets them: usable only when the charts are shown and a sample
    ''' is recorded.
    ''' </summary>
    Private Sub Masquer_CheckedChanged(sender As Object, e As EventArgs) Handles Masquer.CheckedChanged
        If Not ok Then Exit Sub
        Masque_carte = Masquer.Checked
        FenSimulation.aff_cartes.Enabled = Not Masque_carte AndAlso nb_echant > 0
        FenSimulationMesures.Newec.Enabled = Not Masque_carte AndAlso nb_echant > 0
    End Sub

    Private Sub NumericUpDownTaille_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownTaille.ValueChanged
        If ok Then Taille_ech = NumericUpDownTaille.Value
    End Sub

    Private Sub Elargissement_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownElargDiam.ValueChanged, NumericUpDownElargLong.ValueChanged, NumericUpDownElargConc.ValueChanged
        If Not ok Then Exit Sub
        Elargissement(1) = NumericUpDownElargDiam.Value
        Elargissement(2) = NumericUpDownElargLong.Value
        Elargissement(3) = NumericUpDownElargConc.Value
    End Sub

    Private Sub NumericUpDownRatio_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownRatio.ValueChanged
        If ok Then RatioRéglage = NumericUpDownRatio.Value
    End Sub

    Private Sub CheckBoxMessage_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMessage.CheckedChanged
        If ok Then Message = CheckBoxMessage.Checked
    End Sub
End Class
