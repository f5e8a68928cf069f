''' <summary>
''' Film of the production (opened from the capability page): the run chart of the parts made, for the chosen
''' characteristic, with the tolerance, the target and the adjustments.
''' </summary>
Public Class FenFilmProd

    Private Sub FenFilmProd_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        affiche_film()
    End Sub

    Private Sub Option_CheckedChanged(sender As Object, e As EventArgs) Handles OptionDiam.CheckedChanged, OptionLong.CheckedChanged, OptionCirc.CheckedChanged
        If sender.Checked Then affiche_film()
    End Sub

    ''' <summary>
    ''' Parts 1 to Total_prod of Tab_Val. Journal entry i stands before part i + 1: "R" for a correction of this
    ''' characteristic (Tab_regl(part, 1 or 2)), "P" for an insert change after the previous part (Tab_regl(part, 3)).
    ''' </summary>
    Public Sub affiche_film()
        Dim n As Short = 1
        If OptionLong.Checked Then n = 2
        If OptionCirc.Checked Then n = 3
        Dim valeurs(Total_prod - 1) As Double
        Dim journal(Total_prod) As String
        For i As Integer = 1 To Total_prod + 1
            If i <= Total_prod Then valeurs(i - 1) = Tab_Val(i, n)
            journal(i - 1) = ""
            If n < 3 AndAlso Tab_regl(i, n) <> 0 Then journal(i - 1) = "R"
            If Tab_regl(i - 1, 3) <> 0 Then journal(i - 1) &= "P"
        Next
        With Film_production1
            .Valeurs = valeurs
            .journal = journal
            Select Case n
                Case 1
                    .Titre = "Film de production pour le diamètre" : .caractéristique = "Diamètre"
                    .cible = 10 : .mini = 9.98 : .maxi = 10.02
                Case 2
                    .Titre = "Film de production pour la longueur" : .caractéristique = "Longueur"
                    .cible = 15 : .mini = 14.97 : .maxi = 15.03
                Case 3
                    .Titre = "Film de production pour la concentricité" : .caractéristique = "Concentricité"
                    .cible = 0 : .mini = 0 : .maxi = 0.05
            End Select
            .Refresh()
        End With
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Close()
    End Sub
End Class
