Public Class Fen_simulation
#Region "evenenement sur un controle"
    ''' <summary>
    ''' gestion de la fenêtre de production
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub butProduction_CheckedChanged(sender As Object, e As EventArgs) Handles butProduction.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so the panels are cleared either way and
        ' refilled only when this button is checked.
        FenPrincipale.efface()
        If butProduction.Checked Then
            ' Adding the panel here moves it out of Fen_simulation_production, since a control has
            ' only one parent.
            FenPrincipale.PanelCentral.Controls.Add(Fen_simulation_production.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(Fen_simulation_production.PanelButTertiaires)
            Fen_simulation_production.Aff_pt.Text = Total_prod
            Fen_simulation_production.Affiche_cout()
        End If
    End Sub
    ''' <summary>
    ''' gestion de  la fenêtre d'affichage des résultats des mesures réalisée
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Mesure_CheckedChanged(sender As Object, e As EventArgs) Handles Mesure.CheckedChanged
        If Not Mesure.Checked Then Exit Sub
        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(Fen_simulation_mesure.PanelCentral)
        FenPrincipale.PanelButTertiaires.Controls.Add(Fen_simulation_mesure.PanelButTertiaires)
        ' Maximum is set before Value because NumericUpDown rejects a Value above its Maximum.
        Fen_simulation_mesure.NumMesure.Maximum = Total_prod
        If productionfaites Then
            Fen_simulation_mesure.NumMesure.Value = Total_prod
            ' Cleared so the counter jumps to the last part only once after each production run.
            productionfaites = False
        End If
    End Sub
    ''' <summary>
    ''' gestion de la fenêtre d'affichage de la capabilité
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Capabilité_CheckedChanged(sender As Object, e As EventArgs) Handles Capabilité.CheckedChanged
        Fen_simulation_capabilité.dessine()
    End Sub
    ''' <summary>
    ''' gestion de la fenêtre d'affichage des film de production
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub aff_film_CheckedChanged(sender As Object, e As EventArgs) Handles aff_film.CheckedChanged
        If Not aff_film.Checked Then Exit Sub
        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(Fen_simulation_film.PanelCentral)
        Fen_simulation_film.Film_production1.Valeurs = Tab_val
        Fen_simulation_film.Film_production1.journal = Tab_regl
        Fen_simulation_film.Film_production1.Titre = "Film de production pour la profondeur"
        Fen_simulation_film.Film_production1.caractéristique = "Profondeur"
        ' The target 7 sits midway between the limits 5 and 9.
        Fen_simulation_film.Film_production1.cible = 7.0#
        Fen_simulation_film.Film_production1.mini = 5.0#
        Fen_simulation_film.Film_production1.maxi = 9.0#
        ' All values are set first so the redraw uses them.
        Fen_simulation_film.Film_production1.Refresh()
    End Sub
    ''' <summary>
    ''' gestion de la fenêtre d'affichage des cartes
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Aff_cartes_CheckedChanged(sender As Object, e As EventArgs) Handles Aff_cartes.CheckedChanged
        If Not Aff_cartes.Checked Then Exit Sub
        FenPrincipale.efface()
        Fen_simulation_carte_EWMA.EWMA_init()
        FenPrincipale.PanelCentral.Controls.Add(Fen_simulation_carte_EWMA.PanelCentral)
        FenPrincipale.PanelButTertiaires.Controls.Add(Fen_simulation_cartes_Shewhart.PanelButTertiaires)
        Fen_simulation_cartes_Shewhart.Carte_EW.Checked = True
    End Sub
#End Region
End Class
