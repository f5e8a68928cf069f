Public Class Fen_simulation_mesure
    Dim carte(6, 3) As Double
    Dim profondeur As Double
    Public indic() As PictureBox
    Private Sub affecte_lot_ds_carte()
        nb_echant += 1
        'une fois l'échantillon constitué (cad 6 val. de profondeurs mesurées) , on l'affecte à la prochaine colonne du tableau de cartes de contrôle 
        Tab_carte(nb_echant, 7, 1) = NumMesure.Value 'affecte le numéro de pièce réelle de l'échantillon
        For i As Short = 1 To Taille_ech
            Tab_carte(nb_echant, i, 1) = carte(i, 1)
        Next
        Fen_simulation.Aff_cartes.Enabled = Not Masque_carte
        If Masque_carte = 0 Then Nouv_ech.Visible = True
    End Sub
    Private Sub Poubelle_Click(sender As Object, e As EventArgs) Handles Poubelle.Click
        If Total_prod > 0 Then
            ' * enlèvement de la dernière pièce mesurée de la colonne n° 1
            For i As Short = Piece_aff To Total_prod - 1
                Tab_val(i - 1) = Tab_val(i)
            Next
            Total_prod -= 1
            NumMesure.Maximum = Total_prod
            If NumMesure.Value > Total_prod Then NumMesure.Value = Total_prod
            Num_pièce_mesurée.Text = "Pièce n° " & NumMesure.Value
            ' The piece now shown is only displayed: no new reading, cost or move of the selector.
            Piece_aff = NumMesure.Value
            If Piece_aff > 0 Then Aff_prof(Piece_aff)
        End If
    End Sub
    Private Sub Aff_prof(ByRef i As Short)
        '* Edition du n° et ecart à la cible
        profondeur = Tab_val(i - 1)
        Prof_text.Text = Format(profondeur, "0.0")
        Dim ecart As Double
        ' Deviation from the target 7: a depth of 7.4 shows 0.4.
        ecart = profondeur - 7
        ecart_text.Text = Format(ecart, "0.0")
        ' trace le chiffre sous forme de point sur le panneau graphique
        PictureBox1.Refresh()
    End Sub
    Private Sub Affiche_mesure()

        ' Slot 0 stays empty so sample positions 1 to 6 index the markers directly.
        indic = New PictureBox(6) {}
        indic(1) = B1
        indic(2) = B2
        indic(3) = B3
        indic(4) = B4
        indic(5) = B5
        indic(6) = B6
        Poubelle.Enabled = True

        If NumMesure.Value > 0 Then
            Piece_aff = NumMesure.Value

            Aff_prof(CShort(NumMesure.Value))

            ' Si c'est la création des cartes automatique on remplit un tableau de val. mesurées
            If Not Masque_carte Then
                Nb_ds_ech += 1
                ' Readings past Taille_ech are ignored until Nouv_ech resets the count; indic and
                ' carte hold positions 1 to 6 only.
                If Nb_ds_ech <= Taille_ech Then
                    carte(Nb_ds_ech, 1) = profondeur
                    If Nb_ds_ech = Taille_ech Then affecte_lot_ds_carte()
                    indic(Nb_ds_ech).Visible = True
                End If
            End If

        End If
        Cout += 6
        ' The next measurement defaults to the earlier piece.
        If NumMesure.Value > NumMesure.Minimum Then NumMesure.Value -= 1
        If NumMesure.Value < 1 Then NumMesure.Value = Math.Min(1, NumMesure.Maximum)
    End Sub

    Private Sub Mesures_Click(sender As Object, e As EventArgs) Handles Mesures.Click
        Num_pièce_mesurée.Text = "Pièce n° " & NumMesure.Value
        Affiche_mesure()
        Poubelle.Enabled = True

    End Sub
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        ' trace le point blanc sur le panneau graphique mesure
        Dim graphiques As System.Drawing.Graphics
        Dim raz As Rectangle
        graphiques = e.Graphics
        Dim x1 As Integer

        ' Empty until a piece has been measured, so nothing is drawn before then.
        If ecart_text.Text <> "" Then
            ' Value 7 sits at 80/130 of the width and each unit moves the mark 10/130; with a
            ' width of 359, a value of 7 gives x1 = 221.
            x1 = (80 + (profondeur - 7) * 10) * PictureBox1.Size.Width / 130
            raz = New Rectangle(x1 - 2, 5, 7, PictureBox1.Size.Height - 40)
            graphiques.FillRectangle(Brushes.Purple, raz)
        End If
    End Sub

    Private Sub Nouv_ech_Click(sender As Object, e As EventArgs) Handles Nouv_ech.Click
        ' Restarting the count makes the next reading fill position 1.
        Nb_ds_ech = 0
        If indic IsNot Nothing Then
            For i As Short = 1 To 6
                indic(i).Visible = False
            Next
        End If
        Nouv_ech.Visible = False
    End Sub
    Private Sub NumMesure_ValueChanged(sender As Object, e As EventArgs) Handles NumMesure.ValueChanged
    End Sub
    Private Sub Mesure_CheckedChanged(sender As Object, e As EventArgs) Handles Mesure.CheckedChanged
    End Sub
End Class
