Public Class Paramètre

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                                    '
    '   Les différents plus ou moins pour la vitesse                     '
    '                                                                    '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub BtPlus_Click_1(sender As Object, e As EventArgs) Handles BtPlus.Click

        ' A shorter interval drops balls faster. Each click removes 100 ms, down to 100 ms: a Timer
        ' interval must stay above 0.
        If vitesseEntreBilles > 100 Then vitesseEntreBilles = vitesseEntreBilles - 100

        ' The number is converted to text implicitly and shown in milliseconds.
        LabelVitesse.Text = vitesseEntreBilles

    End Sub

    Private Sub BtMoins_Click(sender As Object, e As EventArgs) Handles BtMoins.Click

        vitesseEntreBilles = vitesseEntreBilles + 100

        LabelVitesse.Text = vitesseEntreBilles

    End Sub

    ' Fonctions de modifications pour la vitessse de deplacement d'une seule bille

    Private Sub BtAccBille_Click(sender As Object, e As EventArgs) Handles BtAccBille.Click

        ' Each click removes 10 ms, with no lower limit (a wait of 0 or less is no wait).
        vitessePourUneBille = vitessePourUneBille - 10

        LabelUneBille.Text = vitessePourUneBille

    End Sub

    Private Sub BtRalBille_Click(sender As Object, e As EventArgs) Handles BtRalBille.Click

        vitessePourUneBille = vitessePourUneBille + 10

        LabelUneBille.Text = vitessePourUneBille

    End Sub


End Class
