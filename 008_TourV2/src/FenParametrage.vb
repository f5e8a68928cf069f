''' <summary>
''' Switches FenPrincipale's settings area between sub-pages. Each handler runs when its button is
''' checked and when it is unchecked, and always calls FenPrincipale.efface() first. Only when its
''' button is checked does it move the chosen page's PanelCentral and PanelButTertiaires into
''' FenPrincipale's panels of the same names. The pages are never opened as forms; only their panels
''' are borrowed.
''' </summary>
Public Class FenParametrage

    Private Sub butCarteControle_CheckedChanged(sender As Object, e As EventArgs) Handles butCarteControle.CheckedChanged
        FenPrincipale.efface()
        If (butCarteControle.Checked = True) Then
            FenPrincipale.PanelCentral.Controls.Add(FenParametrageCarte.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(FenParametrageCarte.PanelButTertiaires)
            ' init_param_cartes runs after the map page's panels are attached, and it runs again
            ' each time this button is selected.
            FenParametrageCarte.init_param_cartes()
        End If
    End Sub

    Private Sub butConditions_CheckedChanged(sender As Object, e As EventArgs) Handles butConditions.CheckedChanged
        FenPrincipale.efface()
        If (butConditions.Checked = True) Then
            ' The page only lends its panels, so its Activated handler (slider update) is run here.
            FenParametrageConditions.Cond_de_coupe_Activated(Nothing, EventArgs.Empty)
            FenPrincipale.PanelCentral.Controls.Add(FenParametrageConditions.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(FenParametrageConditions.PanelButTertiaires)
        End If
    End Sub

    Private Sub butSimulateur_CheckedChanged(sender As Object, e As EventArgs) Handles butSimulateur.CheckedChanged
        FenPrincipale.efface()
        If (butSimulateur.Checked = True) Then
            FenPrincipale.PanelButTertiaires.Controls.Add(FenParametrageSimulateur.PanelButTertiaires)
            ' The simulator display is refreshed before its central panel is attached.
            FenParametrageSimulateur.raffraichit_affichage()
            FenPrincipale.PanelCentral.Controls.Add(FenParametrageSimulateur.PanelCentral)
        Else
            ' Leaving the page does the work of its Closed handler: the settings are saved in Param_Tour.
            ecrit_param()
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        FenPrincipale.efface()
        If (RadioButton1.Checked = True) Then
            ' This page lends only a central panel, so nothing is added to PanelButTertiaires.
            FenPrincipale.PanelCentral.Controls.Add(Fen_installation.Panel1)
        End If
    End Sub
End Class
