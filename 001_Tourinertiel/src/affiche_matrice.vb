''' <summary>
''' The steering matrix matrice_pilotage (one row per corrector, one column per dimension, 1-based), the
''' pseudo-inverse of the incidence matrix that saisie_de_la_matrice recomputes at each edit.
''' </summary>
Public Class affiche_matrice

    ''' <summary>
    ''' Refilled at each activation, so edits made in the incidence matrix meanwhile show up.
    ''' </summary>
    Private Sub affiche_matrice_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Dim r, c As Integer
        Grille.ColumnCount = UBound(matrice_pilotage, 2)
        Grille.RowCount = UBound(matrice_pilotage, 1)
        For c = 1 To UBound(matrice_pilotage, 2)
            Grille.Columns(c - 1).HeaderText = piece.cotes_plan(c - 1).Nom
            Grille.Columns(c - 1).Width = 60
        Next
        For r = 1 To UBound(matrice_pilotage, 1)
            Grille.Rows(r - 1).HeaderCell.Value = Tab_Nom_correcteur(r - 1)
            For c = 1 To UBound(matrice_pilotage, 2)
                Grille(c - 1, r - 1).Value = Format(matrice_pilotage(r, c), "0.000")
            Next
        Next
    End Sub
End Class
