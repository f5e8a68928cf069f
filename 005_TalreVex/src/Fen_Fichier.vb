''' <summary>
''' Menu handlers that reset the simulation, either fully or only its statistics, then place the
''' matching panel in the main window's central panel. The other buttons show an about panel or
''' close the main window. Each panel switch calls FenPrincipale.efface before adding the new panel.
''' </summary>
Public Class Fen_Fichier
    Private Sub But_init_géné_Click(sender As Object, e As EventArgs) Handles But_init_géné.Click


        ' Initialisation runs first, then the display fields are reset and the simulation menu
        ' entries disabled.
        Call Initialisation()

        Fen_simulation_production.Aff_ph1.Text = ""
        Fen_simulation_production.Aff_ph2.Text = ""
        Fen_simulation_production.Aff_pt.Text = 0
        Fen_simulation_production.Aff_pj.Text = 0
        Fen_simulation_production.Affdate.Text = "Lundi 01 (01)"
        ' Both arrays are set to Nothing rather than emptied.
        Tab_val = Nothing
        Tab_regl = Nothing
        Fen_simulation.Capabilité.Enabled = False
        Fen_simulation.Mesure.Enabled = False
        Fen_simulation.aff_film.Enabled = False
        Fen_simulation_production.OK_regl.Enabled = False

        Masque_carte = -1

        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(fen_fichier_initG.PanelCentral)


    End Sub

    ''' <summary>
    ''' Resets only totals, heights and cost, keeping Tab_val, Tab_regl and the date, unlike the
    ''' general reset.
    ''' </summary>
    Private Sub But_init_stat_Click(sender As Object, e As EventArgs) Handles But_init_stat.Click

        Total_prod = 0
        Hmax_prof = 0
        Hmin_prof = 0
        Fen_simulation_production.Aff_pt.Text = 0

        Fen_simulation.Capabilité.Enabled = False
        Fen_simulation.Mesure.Enabled = False
        Fen_simulation.aff_film.Enabled = False

        ' Cost is zeroed before Affiche_cout so the display shows the reset value.
        Cout = 0
        Call Fen_simulation_production.Affiche_cout()


        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(Fen_fichier_initS.PanelCentral)

    End Sub

    Private Sub But_quitter_Click(sender As Object, e As EventArgs) Handles But_quitter.Click

        ' Closes the main window, not this panel's own form.
        FenPrincipale.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(Fen_Fichier_Apropos.PanelCentral)

    End Sub

End Class
