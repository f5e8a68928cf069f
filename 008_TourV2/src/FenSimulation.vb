''' <summary>
''' Acts as a menu of toggle buttons that swaps views inside FenPrincipale. Each CheckedChanged
''' handler first clears the host with FenPrincipale.efface, and only when its button has just
''' become checked does it move another form's PanelCentral and PanelButTertiaires into the host's
''' panels. The measures, capability and method handlers call arrete_animation first, so the
''' production timer and picture stop whenever one of those views opens. Data comes from shared
''' globals such as Total_prod, Norme_capa and the Hmin/Hmax limits. The aff_cartes button opens one
''' chart window, chosen by TypedeCarte.
''' </summary>
Public Class FenSimulation
    ''' <summary>
    ''' Set to True on the first checked entry into the measures view and never reset, so init_mes
    ''' runs once for the life of this form.
    ''' </summary>
    Dim mesures_initialisees As Boolean = False

    Private Sub butProduction_CheckedChanged(sender As Object, e As EventArgs) Handles butProduction.CheckedChanged
        ' efface runs whether the button was checked or unchecked; unchecking only clears the host
        ' panels.
        FenPrincipale.efface()
        If Me.butProduction.Checked = True Then
            FenPrincipale.PanelCentral.Controls.Add(FenSimulationProd.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(FenSimulationProd.PanelButTertiaires)
            FenSimulationProd.NumericUpDownProdQte.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Stops the production timer, puts back the "Tour Gif" resource image and disables the picture
    ''' box.
    ''' </summary>
    Private Sub arrete_animation()
        FenSimulationProd.TimerSimu.Stop()
        FenSimulationProd.TimerSimu.Enabled = False
        FenSimulationProd.PictureBox1.Image = CType(My.Resources.ResourceManager.GetObject("Tour Gif"), Drawing.Image)
        FenSimulationProd.PictureBox1.Enabled = False
    End Sub
    Private Sub Mesure_CheckedChanged(sender As Object, e As EventArgs) Handles Mesure.CheckedChanged
        FenPrincipale.efface()
        If Me.Mesure.Checked = True Then
            arrete_animation()
            FenPrincipale.PanelCentral.Controls.Add(FenSimulationMesures.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(FenSimulationMesures.PanelButTertiaires)
            ' FenSimulationMesures only lends its panels, so its Load (init_mes) is run here, on the first entry.
            If Not mesures_initialisees Then FenSimulationMesures.init_mes() : mesures_initialisees = True
            ' Unlike init_mes, déclenche_mesure runs on every entry into the measures view.
            FenSimulationMesures.déclenche_mesure()
        End If

    End Sub

    Private Sub Capa_CheckedChanged(sender As Object, e As EventArgs) Handles Capa.CheckedChanged
        FenPrincipale.efface()
        If Me.Capa.Checked = True Then
            arrete_animation()
            FenPrincipale.PanelCentral.Controls.Add(FenSimulationCapa1.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(FenSimulationCapa1.PanelButTertiaires)
            ' A Norme_capa of 1 gives the Cm/Cp/Cpk/Cpm labels; any other value gives
            ' Cp/Pp/Ppk/Ppm.
            If Norme_capa = 1 Then
                FenSimulationCapa1.Cap0.Text = "Cm"
                FenSimulationCapa1.Cap1.Text = "Cp"
                FenSimulationCapa1.Cap2.Text = "Cpk"
                FenSimulationCapa1.Cap3.Text = "Cpm"
            Else
                FenSimulationCapa1.Cap0.Text = "Cp"
                FenSimulationCapa1.Cap1.Text = "Pp"
                FenSimulationCapa1.Cap2.Text = "Ppk"
                FenSimulationCapa1.Cap3.Text = "Ppm"
            End If
            ' Runs after the labels are set and before the limit and production boxes are filled
            ' from the globals.
            FenSimulationCapa1.Calcul_capa()
            FenSimulationCapa1.Affiche_Date()
            FenSimulationCapa1.HmiD.Text = CStr(Hmin_Diam)
            FenSimulationCapa1.HmaD.Text = CStr(Hmax_diam)
            FenSimulationCapa1.HmiL.Text = CStr(Hmin_Long)
            FenSimulationCapa1.HMaL.Text = CStr(Hmax_Long)
            FenSimulationCapa1.HmaC.Text = CStr(Hmax_Conc)
            FenSimulationCapa1.TextBox_Production.Text = CStr(Total_prod)
            Cursor.Current = Cursors.Default
        End If

    End Sub

    Private Sub CommandCmc_CheckedChanged(sender As Object, e As EventArgs) Handles CommandCmc.CheckedChanged
        Dim i As Short
        Dim j As Short
        FenPrincipale.efface()

        ' Both sizes are computed before the Checked test, so they are also computed on uncheck.
        ' Six equal columns: a 600-pixel-wide panel gives 100 each; CType rounds the quotient to
        ' the nearest integer.
        Dim largeur As Integer = CType(FenPrincipale.PanelCentral.Size.Width / 6, Integer)

        ' The 11 rows share the height left under PanelTop; 11.2 leaves slack. A 600 height with a
        ' 40 PanelTop gives 560 / 11.2 = 50 per row, 550 in total.
        Dim hauteur As Integer = CType((FenPrincipale.PanelCentral.Size.Height - FenSimulationMethode.PanelTop.Height) / 11.2, Integer)

        If Me.CommandCmc.Checked = True Then
            arrete_animation()
            FenPrincipale.PanelCentral.Controls.Add(FenSimulationMethode.PanelCentral)
            FenPrincipale.PanelButTertiaires.Controls.Add(FenSimulationMethode.PanelButTertiaires)
            Dim CouleurDuPas As Drawing.Color = Drawing.Color.Yellow
            Dim Couleurder As Drawing.Color = Drawing.Color.Green
            ' Re-entering the view resets the whole study: the current dimension goes back to 1
            ' and the four operator/measurement flags are cleared.
            OK1 = False 'OK1 Pour savoir si la cote trouvée est plus grande ou plus petit que la précedente, on commence avec "moins petit"
            OK2 = 0  'OK2 Pour savoir si la cote trouvée est à la même position que la précedente
            NumeroCote = 1
            ope1m1 = False
            ope1m2 = False
            ope2m1 = False
            ope2m2 = 0
            ' Row spacing. Total_prod 253 gives pas 25, so the rows read 253, 228, … down to 28.
            ' Below 10 parts, pas is 0 and every row shows Total_prod.
            pas = Int(Total_prod / 10)
            With FenSimulationMethode.tableau
                ' An 11 × 6 grid: row 0 holds titles and column 0 holds numbers. Column 3 repeats
                ' the numbers between operator 1's columns (1, 2) and operator 2's columns (4, 5).
                .Redim(11, 6)
                .FixedColumns = 1
                .FixedRows = 1
                ' les 2 colonnes numéro
                For i = 0 To 10
                    FenSimulationMethode.tableau(i, 0) = New SourceGrid.Cells.RowHeader("")
                    FenSimulationMethode.tableau(i, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                    FenSimulationMethode.tableau(i, 3) = New SourceGrid.Cells.ColumnHeader("")
                    FenSimulationMethode.tableau(i, 3).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                Next
                'Largeur colonnes
                .Columns(0).Width = largeur
                .Columns(3).Width = largeur
                'Hauteur ligne
                For i = 0 To 10
                    .Rows(i).Height = hauteur
                Next
                'les lignes du tableau 
                For i = 1 To 5
                    ' Overwrites row 0 of columns 1–5, including the header cell that the previous
                    ' loop placed at (0, 3).
                    FenSimulationMethode.tableau(0, i) = New SourceGrid.Cells.ColumnHeader("")
                    FenSimulationMethode.tableau(0, i).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                Next
                For i = 1 To 10
                    For j = 1 To 2
                        ' The width is reassigned on every pass; only the value is used, so the
                        ' repetition has no effect.
                        .Columns(j).Width = largeur
                        FenSimulationMethode.tableau(i, j) = New SourceGrid.Cells.Cell("")
                        FenSimulationMethode.tableau(i, j).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                    Next
                Next
                For i = 1 To 10
                    For j = 4 To 5
                        .Columns(j).Width = largeur
                        FenSimulationMethode.tableau(i, j) = New SourceGrid.Cells.Cell("")
                        FenSimulationMethode.tableau(i, j).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                    Next
                Next
                ' Only cell (3, 2) gets its own colour and, later, a larger font; Grid.BackColor
                ' applies to the grid as a whole.
                FenSimulationMethode.tableau(3, 2).View.BackColor = Color.LightSeaGreen
                FenSimulationMethode.tableau(3, 2).Grid.BackColor = Color.LightBlue

                FenSimulationMethode.tableau(0, 0).Value = "N°"
                FenSimulationMethode.tableau(0, 0).View.Font = New Drawing.Font("Microsoft Sans Serif", 13)
                FenSimulationMethode.tableau(0, 1).View.Font = New Drawing.Font("Microsoft Sans Serif", 13)
                FenSimulationMethode.tableau(3, 2).View.Font = New Drawing.Font("Microsoft Sans Serif", 13)

                FenSimulationMethode.tableau(0, 1).Value = "Opé1-1"
                FenSimulationMethode.tableau(0, 2).Value = "Opé1-2"
                FenSimulationMethode.tableau(0, 3).Value = "N°"
                FenSimulationMethode.tableau(0, 4).Value = "Opé2-1"
                FenSimulationMethode.tableau(0, 5).Value = "Opé2-2"
                For i = 0 To 9
                    ' Row i+1 is labelled Total_prod − i × pas in both number columns, so values
                    ' fall from top to bottom.
                    FenSimulationMethode.tableau(i + 1, 0).Value = Format(Total_prod - (i * pas), "0")
                    FenSimulationMethode.tableau(i + 1, 3).Value = Format(Total_prod - (i * pas), "0")
                Next

            End With

            ' The calculations wait until both operators have measured twice.
            FenSimulationMethode.Button_Calculs.Enabled = False

        End If
    End Sub

    Private Sub aff_cartes_Click(sender As Object, e As EventArgs) Handles aff_cartes.Click
        ' Each case closes the other chart windows before showing and activating its own.
        ' "Mediane", "Moy_couleur" and "Shainin" all open CartMoyCoul; any unlisted TypedeCarte
        ' does nothing.
        Select Case TypedeCarte
            Case "Moyenne"
                CartMoyCoul.Close()
                CarttiersCoul.Close()
                Cartes.Show()
                Cartes.Activate()
            Case "Mediane"
                Cartes.Close()
                CarttiersCoul.Close()
                CartMoyCoul.Show()
                CartMoyCoul.Activate()
            Case "Moy_couleur"
                Cartes.Close()
                CarttiersCoul.Close()
                CartMoyCoul.Show()
                CartMoyCoul.Activate()
            Case "Shainin"
                Cartes.Close()
                CarttiersCoul.Close()
                CartMoyCoul.Show()
                CartMoyCoul.Activate()
            Case "Tiers"
                Cartes.Close()
                CartMoyCoul.Close()
                CarttiersCoul.Show()
                CarttiersCoul.Activate()
            Case Else

        End Select
    End Sub
End Class
