''' <summary>
''' Evaluates the capability of the simulated production run held in the shared Tab_Val table, whose
''' rows 1 to Total_prod carry diameter, length and concentricity in columns 1, 2 and 3. Calcul_capa
''' is the main entry: one pass gives sums and out-of-limit counts, from which it derives mean,
''' spread, capability indices and a quadratic loss, writes them to the Aff_ boxes and then feeds
''' the three histogram controls. Each of the three buttons rebuilds one column into a Synth_capa
''' control shown in its own window, with the same limits. Tab_Val, Total_prod, Cm, Cm0 and Cout
''' must be set before Calcul_capa runs.
''' </summary>
Public Class FenSimulationCapa1
    Dim Histo() = New Object(20) {}

    Private Sub FenSimulationCapa1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub butImprimer_Click(sender As Object, e As EventArgs) Handles butImprimer.Click
        Dim Imp As New ClassImpression
        ' The form only lends its panel to FenPrincipale: the page shown is PanelCentral.
        Imp.SetDocument(PanelCentral)
        ' Imprime is treated as returning True on failure; only then is the warning shown.
        If Imp.Imprime(True, False) Then MsgBox("Impossible d'imprimer, verfiez qu'une imprimante est installée !")
    End Sub
    ''' <summary>
    ''' Copies the shared clock values Heures_ch and Jours into the two time boxes as they stand at
    ''' the moment of the call.
    ''' </summary>
    Sub Affiche_Date()
        TBheure1.Text = Heures_ch
        TBjour1.Text = Jours
    End Sub
    Public Sub Calcul_capa()
        '************************* Calcul coût du chercheur qualité  ************************
        Dim tempo As Double
        Dim som_val_diam As Double = 0
        Dim som_val_long As Double = 0
        Dim som_val_conc As Double = 0
        Dim somcar_val_diam As Double = 0
        Dim somcar_val_long As Double = 0
        Dim somcar_val_conc As Double = 0
        Dim Calc_Moy_diam As Object
        Dim Calc_Moy_long As Object
        Dim Calc_Moy_conc As Object
        Dim Sigma_diam As Object
        Dim Sigma_long As Object
        Dim Sigma_conc As Double
        Dim cpd As Object
        Dim cpmd As Object
        Dim cpl As Object
        Dim cpml As Object
        Dim cpc As Double
        Dim T_diam As Object
        Dim T_long As Object
        Dim T_conc As Object
        Dim r_diam As Object
        Dim r_long As Object
        Dim r_conc As Double
        Dim i As Short


        ' The shared out-of-limit counters are reset so each call counts only the current Tab_Val
        ' contents; concentricity has only an upper counter because its limit is one-sided.
        Hmax_diam = 0
        Hmin_Diam = 0
        Hmax_Long = 0
        Hmin_Long = 0
        Hmax_Conc = 0

        ' One pass gathers the sum and the sum of squares per column, enough to derive both mean
        ' and standard deviation below.
        For i = 1 To Total_prod

            ' Calcul des valeurs caractéristiques indispensables pour déterminer les valeurs d'affichage
            som_val_diam += Tab_Val(i, 1)
            somcar_val_diam += (Tab_Val(i, 1) * Tab_Val(i, 1))
            som_val_long += Tab_Val(i, 2)
            somcar_val_long += (Tab_Val(i, 2) * Tab_Val(i, 2))
            som_val_conc += Tab_Val(i, 3)
            somcar_val_conc += (Tab_Val(i, 3) * Tab_Val(i, 3))

            ' Détermination hors tolérance
            If Tab_Val(i, 1) > 10.02 Then Hmax_diam += 1
            If Tab_Val(i, 1) < 9.98 Then Hmin_Diam += 1
            If Tab_Val(i, 2) > 15.03 Then Hmax_Long += 1
            If Tab_Val(i, 2) < 14.97 Then Hmin_Long += 1
            If Tab_Val(i, 3) > 0.05 Then Hmax_Conc += 1

        Next
        Calc_Moy_diam = som_val_diam / Total_prod
        Calc_Moy_long = som_val_long / Total_prod
        Calc_Moy_conc = som_val_conc / Total_prod

        ' Sum of x² plus n·m² minus 2m·sum x equals the sum of (x−m)², so dividing by n gives the
        ' population standard deviation. Example with 9.99 and 10.01: 200.0002 + 200 − 400 =
        ' 0.0002, over 2 gives 0.0001, root 0.01.
        Sigma_diam = Math.Sqrt(((somcar_val_diam) + (Total_prod * Calc_Moy_diam * Calc_Moy_diam) - ((2 * Calc_Moy_diam * som_val_diam))) / Total_prod)
        Sigma_long = Math.Sqrt(((somcar_val_long) + (Total_prod * Calc_Moy_long * Calc_Moy_long) - ((2 * Calc_Moy_long * som_val_long))) / Total_prod)
        Sigma_conc = Math.Sqrt(((somcar_val_conc) + (Total_prod * Calc_Moy_conc * Calc_Moy_conc) - ((2 * Calc_Moy_conc * som_val_conc))) / Total_prod)

        moy_diam = Calc_Moy_diam
        moy_long = Calc_Moy_long
        moy_conc = Calc_Moy_conc

        ' MEd
        'Determination des cp 
        T_diam = 0.04 / (6 * Sigma_diam)
        If Calc_Moy_diam > 10 Then
            tempo = 10.02 - Calc_Moy_diam
        Else
            tempo = Calc_Moy_diam - 9.98
        End If
        cpd = tempo / (3 * Sigma_diam)
        ' Cpm adds the squared offset from the target 10 to the variance, so a centred process
        ' gets Cpm equal to Cp and any offset lowers it.
        cpmd = 0.04 / (6 * Math.Sqrt((Sigma_diam ^ 2) + ((Calc_Moy_diam - 10) ^ 2)))
        'MEl
        T_long = 0.06 / (6 * Sigma_long)
        If Calc_Moy_long > 15 Then
            tempo = 15.03 - Calc_Moy_long
        Else
            tempo = Calc_Moy_long - 14.97
        End If
        cpl = tempo / (3 * Sigma_long)
        cpml = 0.06 / (6 * Math.Sqrt((Sigma_long ^ 2) + ((Calc_Moy_long - 15) ^ 2)))
        ' MEc
        T_conc = (0.05 - Calc_Moy_conc) / (3 * (Sigma_conc))
        cpc = 0.05 / (1.46 * Math.Sqrt(((Sigma_conc) ^ 2 + (Calc_Moy_conc ^ 2))))

        ' The Cm value is shown only while Cm still equals Cm0; otherwise both boxes are blanked.
        If Cm = Cm0 Then
            Aff_cm1.Text = Format(Cm, "0.0")
            Aff_cm2.Text = Format(Cm, "0.0")
        Else
            Aff_cm1.Text = ""
            Aff_cm2.Text = ""
        End If

        ' Box names and variables do not match one to one: Aff_Cpd receives Cp, Aff_Cpkd receives
        ' Cpk, Aff_Cpkc the one-sided concentricity index.
        Aff_Cpd.Text = Format(T_diam, "0.00")
        Aff_Cpkd.Text = Format(cpd, "0.00")
        Aff_Cpmd.Text = Format(cpmd, "0.00")
        Aff_Cpl.Text = Format(T_long, "0.00")
        Aff_Cpkl1.Text = Format(cpl, "0.00")
        Aff_Cpml.Text = Format(cpml, "0.00")
        Aff_Cpkc.Text = Format(T_conc, "0.00")
        Aff_cpmc.Text = Format(cpc, "0.00")


        '*************************** Partie Affichage
        r_diam = ((((Calc_Moy_diam - 10) ^ 2 + (Sigma_diam ^ 2)) * 1900) * Total_prod)
        r_long = ((((Calc_Moy_long - 15) ^ 2 + (Sigma_long ^ 2)) * 850) * Total_prod)
        r_conc = (((Calc_Moy_conc ^ 2 + (Sigma_conc ^ 2)) * 300) * Total_prod)
        aff_perte.Text = Format((r_diam + r_long + r_conc), "0") & " €"
        Aff_CP.Text = Format(Cout, "0") & " €"
        TextBox_Euro.Text = Format((Cout + r_diam + r_long + r_conc), "0") & " €"
        Dim tableau As New Meta.Numerics.Statistics.Sample

        ' Each histogram receives a one-element Hist_A_donner array describing a single series,
        ' filled before affiche is called.
        Histo_20141.don = New Histogramme2014.Histo_2014.Hist_A_donner(0) {}
        Histo_20141.don(0) = New Histogramme2014.Histo_2014.Hist_A_donner
        With Histo_20141.don(0)

            ' tableau is cleared and refilled before each histogram so each one is given only its
            ' own column.
            tableau.Clear()
            For i = 1 To Total_prod
                tableau.Add(Tab_Val(i, 1))
            Next
            .Tableau = New Meta.Numerics.Statistics.Sample
            .Tableau = tableau
            .Nom = "Diamètre"
            .LSS = 10.02
            .LSI = 9.98
            ' IMax is one sixth of the two-sided tolerance, 0.04/6, and the target is the
            ' midpoint, (10.02 + 9.98)/2 = 10.
            .IMax = (.LSS - .LSI) / 6
            .type_de_cote = 1
            .cible = (.LSS + .LSI) / 2
        End With
        Histo_20141.affiche()

        Histo_20142.don = New Histogramme2014.Histo_2014.Hist_A_donner(0) {}
        Histo_20142.don(0) = New Histogramme2014.Histo_2014.Hist_A_donner
        With Histo_20142.don(0)
            tableau.Clear()
            For i = 1 To Total_prod
                tableau.Add(Tab_Val(i, 2))
            Next

            .Tableau = tableau
            .Nom = "Longueur"
            .LSS = 15.03
            .LSI = 14.97
            .IMax = (.LSS - .LSI) / 6
            .type_de_cote = 1
            .cible = (.LSS + .LSI) / 2
        End With
        Histo_20142.affiche()

        Histo_20143.don = New Histogramme2014.Histo_2014.Hist_A_donner(0) {}
        Histo_20143.don(0) = New Histogramme2014.Histo_2014.Hist_A_donner
        With Histo_20143.don(0)
            tableau.Clear()
            For i = 1 To Total_prod
                tableau.Add(Tab_Val(i, 3))
            Next

            .Tableau = tableau
            .Nom = "Concentricité"
            .LSS = 0.05
            .LSI = 0
            ' The concentricity range is one-sided, so IMax is a third of 0.05 and the target is
            ' zero.
            .IMax = (.LSS - .LSI) / 3
            .type_de_cote = 1
            .cible = 0
        End With
        Histo_20143.affiche()

    End Sub

    ''' <summary>
    ''' Show opens the production film window without blocking this form.
    ''' </summary>
    Private Sub butFilmProd_Click(sender As Object, e As EventArgs) Handles butFilmProd.Click
        FenFilmProd.Show()

    End Sub

    ''' <summary>
    ''' Builds a sample from column 1 and shows its capability summary in a new 1200 by 800 window,
    ''' with the limits and target used in Calcul_capa.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim don As New Meta.Numerics.Statistics.Sample
        Dim fenetre As New Form
        Dim capa_diam As Synth_capa2014.Synth_capa
        Dim i As Integer

        For i = 1 To Total_prod
            don.Add(Tab_Val(i, 1))
        Next
        capa_diam = New Synth_capa2014.Synth_capa(False)
        capa_diam.don.Tableau = don
        capa_diam.don.pas_de_perte = True
        capa_diam.don.LSI = 9.98
        capa_diam.don.LSS = 10.02
        capa_diam.don.cible = 10
        capa_diam.don.Nom = "Diamètre"
        capa_diam.don.Titre = "Diamètre"
        capa_diam.don.type_de_cote = Math_Stat_C.Capabilite.TCote.type_I
        capa_diam.don.pas_autre_transformation = True
        ' Affiche runs once every don field is set; the control is then docked to fill the window.
        capa_diam.Affiche()
        fenetre.Height = 800
        fenetre.Width = 1200
        fenetre.Text = "Statistiques pour le diamètre"
        fenetre.Controls.Add(capa_diam)
        fenetre.Icon = My.Resources.tour
        capa_diam.Dock = DockStyle.Fill
        fenetre.Show()

    End Sub

    ''' <summary>
    ''' Same as the diameter window with column 2, limits 14.97 and 15.03 and target 15.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim don As New Meta.Numerics.Statistics.Sample
        Dim fenetre As New Form
        Dim capa_long As Synth_capa2014.Synth_capa
        Dim i As Integer

        For i = 1 To Total_prod
            don.Add(Tab_Val(i, 2))
        Next
        capa_long = New Synth_capa2014.Synth_capa(False)
        capa_long.don.Tableau = don
        capa_long.don.pas_de_perte = True
        capa_long.don.LSI = 14.97
        capa_long.don.LSS = 15.03
        capa_long.don.cible = 15
        capa_long.don.Nom = "Longueur"
        capa_long.don.Titre = "Longueur"
        capa_long.don.type_de_cote = Math_Stat_C.Capabilite.TCote.type_I
        capa_long.don.pas_autre_transformation = True
        capa_long.Affiche()
        fenetre.Height = 800
        fenetre.Width = 1200
        fenetre.Text = "Statistiques pour la longueur"
        fenetre.Controls.Add(capa_long)
        fenetre.Icon = My.Resources.tour
        capa_long.Dock = DockStyle.Fill
        fenetre.Show()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim don As New Meta.Numerics.Statistics.Sample
        Dim fenetre As New Form
        Dim capa_conc As Synth_capa2014.Synth_capa
        Dim i As Integer

        For i = 1 To Total_prod
            don.Add(Tab_Val(i, 3))
        Next
        ' Concentricity uses type_III with only the limits 0 and 0.05; unlike the two other
        ' windows, no target is set.
        capa_conc = New Synth_capa2014.Synth_capa(False)
        capa_conc.don.Tableau = don
        capa_conc.don.pas_de_perte = True
        capa_conc.don.LSI = 0
        capa_conc.don.LSS = 0.05
        capa_conc.don.Nom = "Concentricité"
        capa_conc.don.Titre = "Concentricité"
        capa_conc.don.type_de_cote = Math_Stat_C.Capabilite.TCote.type_III
        capa_conc.don.pas_autre_transformation = True
        capa_conc.Affiche()
        fenetre.Height = 800
        fenetre.Width = 1200
        fenetre.Text = "Statistiques pour la concentricité"
        fenetre.Controls.Add(capa_conc)
        fenetre.Icon = My.Resources.tour
        capa_conc.Dock = DockStyle.Fill
        fenetre.Show()

    End Sub
End Class
