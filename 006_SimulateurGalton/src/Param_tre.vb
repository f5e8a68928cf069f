Public Class Paramètre

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                                    '
    '   Les différents plus ou moins pour la vitesse                     '
    '                                                                    '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub BtPlus_Click_1(sender As Object, e As EventArgs) Handles BtPlus.Click

        ' A shorter interval drops balls faster. Each click removes 100 ms, and no lower limit is
        ' checked here, so repeated clicks can reach zero or below.
        vitesseEntreBilles = vitesseEntreBilles - 100

        ' The number is converted to text implicitly and shown in milliseconds.
        LabelVitesse.Text = vitesseEntreBilles

    End Sub

    Private Sub BtMoins_Click(sender As Object, e As EventArgs) Handles BtMoins.Click

        vitesseEntreBilles = vitesseEntreBilles + 100

        LabelVitesse.Text = vitesseEntreBilles

    End Sub

    ' Fonctions de modifications pour la vitessse de deplacement d'une seule bille

    Private Sub BtAccBille_Click(sender As Object, e As EventArgs) Handles BtAccBille.Click

        ' Each click removes 10 ms, also with no lower limit.
        vitessePourUneBille = vitessePourUneBille - 10

        LabelUneBille.Text = vitessePourUneBille

    End Sub

    Private Sub BtRalBille_Click(sender As Object, e As EventArgs) Handles BtRalBille.Click

        vitessePourUneBille = vitessePourUneBille + 10

        LabelUneBille.Text = vitessePourUneBille

    End Sub


End Class
