''' <summary>
''' Each button clears the main window with FenPrincipale.efface, then moves panels from another
''' form into FenPrincipale's central panel and, for two of the buttons, its tertiary button panel.
''' </summary>
Public Class Fen_paramètrage

    Private Sub But_cartes_Click(sender As Object, e As EventArgs) Handles But_cartes.Click
        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(Fen_paramétrage_cartes.PanelCentral)
        FenPrincipale.PanelButTertiaires.Controls.Add(Fen_paramétrage_cartes.PanelButTertiaires)
        ' The load handler is called directly with Nothing arguments, so the cards form's setup
        ' runs again each time it is shown.
        Fen_paramétrage_cartes.Fen_paramétrage_cartes_Load(Nothing, Nothing)
    End Sub

    Private Sub but_programme_Click(sender As Object, e As EventArgs) Handles but_programme.Click
        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Add(Fen_paramétrage_programme.PanelCentral)
        FenPrincipale.PanelButTertiaires.Controls.Add(Fen_paramétrage_programme.PanelButTertiaires)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FenPrincipale.efface()
        ' Only the central panel is filled here.
        FenPrincipale.PanelCentral.Controls.Add(fen_installation.Panel1)

    End Sub
End Class
