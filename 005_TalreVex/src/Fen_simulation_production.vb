' Simulates a production line. A 100 ms timer animates a batch through transfer tables and a
' copper bath. It then computes each part's profondeur from two bath pH values, which drift
' upward, and updates the totals, cost and calendar. A control button runs a second 400 ms timer
' that animates an operator measurement, shows both pH readings and adds them to two EWMA charts
' (a smoothed mean and a moving range). Bath adjustments shift the base pH, tag the current part
' and the next chart point, and restart that point's smoothing. Both timers step the shared
' counter t. Calcul_pieces must run before Total_prod grows, because it numbers the new parts from
' the old total.
Imports math_stat

Public Class Fen_simulation_production
    ''' <summary>Production button state before a pH check, given back when the check ends.</summary>
    Dim production_permise As Boolean = True

    Private Sub butProduction_CheckedChanged(sender As Object, e As EventArgs) Handles butProduction.CheckedChanged
        ' Toggling butProduction only calls efface on FenPrincipale; its checked state is not read
        ' here.
        FenPrincipale.efface()
    End Sub

    Private Sub Production_Click(sender As Object, e As EventArgs) Handles Production.Click
        Production.Enabled = False
        ' At 100 ms per step the 31-step run lasts about 3.1 seconds; t restarts at 0, so the
        ' first tick gives 1.
        Horloge.Interval = 100
        Horloge.Enabled = True
        Horloge.Start()
        t = 0
    End Sub

    Sub Affiche_cout()
        ' Cout is shown rounded to whole euros, and Aff_pt gets the running total of parts.
        aff_cout.Text = Format(Cout, "0") & " €"
        Aff_pt.Text = Total_prod
    End Sub

    Sub Affiche_Date()
        ' When numjour Mod 7 reaches 6, both counters jump two more days and Listjour(1) is shown;
        ' for example, numjour 5 becomes 8.
        numjour += 1
        Jour += 1
        Dim num_j As Integer = numjour Mod 7
        If num_j = 6 Then
            num_j = 1
            Jour += 2
            numjour += 2
        End If
        ' Mois\2 = Mois/2 holds for even Mois. In an odd month day 31 becomes 1 and Mois advances;
        ' in an even month 31 is kept, and only 32 or more wraps by 31 and advances Mois.
        If Jour >= 31 Then
            If Mois \ 2 = Mois / 2 And Jour > 31 Then Jour = Jour - 31
            If Mois \ 2 <> Mois / 2 Then Jour = Jour - 30

            If Jour <> 31 Then Mois += 1
        End If
        ' Shows the weekday, the two-digit day and the simulated day count Nb_Jour; Mois is
        ' updated but not displayed.
        Affdate.Text = Listjour(num_j) & " " & Format(Jour, "00") & "  (" & Format(Nb_Jour, "00") & ")"
    End Sub

    Sub Calcul()
        Dim moy As Double
        Dim sigma As Double
        ' Each mean rises with days run and parts made: Ph1init 4.5, Nb_Jour 10 and Total_prod
        ' 1000 give 4.5 + 0.1 + 0.009 = 4.609, before the gauss term is added.
        moy = Ph1init + Nb_Jour * 0.01 + Total_prod * 0.000009
        sigma = 0.09
        Ph1 = moy + gauss(sigma)
        moy = ph2init + Nb_Jour * 0.015 + Total_prod * 0.00001
        sigma = 0.1
        PH2 = moy + gauss(sigma)
    End Sub

    Sub Calcul_pieces()
        ' Tab_val gets Total_prod + Prod_Jour slots, so part j sits at index j - 1. Tab_regl gets
        ' one more slot, so index Total_prod, used by OK_regl_Click, exists after the total is
        ' updated.
        ReDim Preserve Tab_val(Total_prod + Prod_Jour - 1)
        ReDim Preserve Tab_regl(Total_prod + Prod_Jour)
        ' The loop covers only today's new parts, and Calcul runs once per part, so each part gets
        ' fresh pH values.
        For j As Int16 = Total_prod + 1 To Total_prod + Prod_Jour
            Dim moy As Double
            Calcul()
            ' Depth starts at 7.2 when Ph1 = 4.5 and PH2 = 6, and it loses 1.5 for each unit above
            ' those values.
            moy = 7.2 - (Ph1 - 4.5) * 1.5 - (PH2 - 6) * 1.5
            Dim sigma As Double = 0.25
            profondeur = moy + gauss(sigma)
            ' Past 4.75 and 6.25 a further loss of 3 per unit over 4.7 and 6.2 applies; for
            ' example, Ph1 4.9 removes another 0.6.
            If Ph1 > 4.75 Then profondeur = profondeur - (Ph1 - 4.7) * 3
            If PH2 > 6.25 Then profondeur = profondeur - (PH2 - 6.2) * 3
            ' Values below 4 are pulled toward zero, so 3 becomes 3.42 and -2 becomes 0.57;
            ' anything still negative becomes 0.
            If profondeur < 4 Then profondeur = (profondeur + 3) * 0.57
            If profondeur < 0 Then profondeur = 0
            ' Assigning to Integer rounds to the nearest whole number, so ent / 10 keeps one
            ' decimal: 7.26 gives 73, stored as 7.3.
            Dim ent As Integer = 10 * profondeur
            Tab_val(j - 1) = ent / 10
        Next
    End Sub

    Private Sub Horloge_Tick(sender As Object, e As EventArgs) Handles Horloge.Tick
        ' Each step hides one pos image and shows the next. Production and Controle are disabled
        ' here at t = 2, and in Contrôle_Click before Horloge2 starts, because both timers step
        ' the same t.
        t += 1
        ' --- TABLE DE TRANSFERT 1 ----
        If t = 2 Then
            pos1.Visible = False
            pos2.Visible = True
            Production.Enabled = False
            Controle.Enabled = False
        End If
        If t = 3 Then
            pos2.Visible = False
            pos3.Visible = True
        End If
        If t = 4 Then
            pos3.Visible = False
            pos4.Visible = True
        End If
        ' --- TABLE DE TRANSFERT 2 ----
        If t = 5 Then
            pos4.Visible = False
            Pos5.Visible = True
        End If
        If t = 6 Then
            Pos5.Visible = False
            Pos6.Visible = True
        End If
        ' Ticks 7 and 8 change nothing, which holds the part at Pos6; the bath likewise holds at
        ' pos13 from tick 18 to 22.
        If t = 9 Then
            Pos6.Visible = False
            Pos5.Visible = True
        End If
        ' --- TABLE ALLER ----
        If t = 10 Then
            Pos5.Visible = False
            pos4.Visible = True
        End If
        If t = 11 Then
            pos4.Visible = False
            pos3.Visible = True
        End If
        If t = 12 Then
            pos3.Visible = False
            pos7.Visible = True
        End If
        If t = 13 Then
            pos7.Visible = False
            pos8.Visible = True
        End If
        If t = 14 Then
            pos8.Visible = False
            pos9.Visible = True
        End If
        If t = 15 Then
            pos9.Visible = False
            pos10.Visible = True
        End If
        If t = 16 Then
            pos10.Visible = False
            Pos11.Visible = True
        End If
        ' --- BAIN DE CUIVRE ----
        If t = 17 Then
            Pos11.Visible = False
            pos12.Visible = True
        End If
        If t = 18 Then
            pos12.Visible = False
            pos13.Visible = True
        End If
        If t = 23 Then
            pos13.Visible = False
            pos12.Visible = True
        End If
        If t = 24 Then
            pos12.Visible = False
            Pos11.Visible = True
        End If
        ' --- TABLE RETOUR ---
        If t = 25 Then
            Pos11.Visible = False
            pos10.Visible = True
        End If
        If t = 26 Then
            pos10.Visible = False
            pos9.Visible = True
        End If
        If t = 27 Then
            pos9.Visible = False
            pos8.Visible = True
        End If
        If t = 28 Then
            pos8.Visible = False
            pos7.Visible = True
        End If
        If t = 29 Then
            pos7.Visible = False
            pos3.Visible = True
        End If
        If t = 30 Then
            pos3.Visible = False
            pos2.Visible = True
        End If
        If t = 31 Then
            pos2.Visible = False
            pos1.Visible = True
        End If
        '==================================================================================================================
        '==================================================================================================================
        ' --- FIN ---
        If t = 31 Then
            ' Parts are computed before Total_prod is increased below.
            Calcul_pieces()
            ' Later lines can override this. Production is enabled again below 29000 parts outside
            ' demo mode, and it is disabled once Nb_Jour reaches the last List_Prod index.
            If Demo = False Or numjour < 5 Then
                Production.Enabled = True
            Else
                MsgBox("Limité à 5 jours", MsgBoxStyle.Information, "Mode démonstration")
            End If

            Fen_simulation.Mesure.Enabled = True
            Fen_simulation.Capabilité.Enabled = True
            OK_regl.Enabled = True
            Fen_simulation.aff_film.Enabled = True
            If Total_prod < 29000 And Demo = False Then Production.Enabled = True
            If Nb_Jour >= UBound(List_Prod) Then Production.Enabled = False

            ' Each part adds 0.6 to Cout. Nb_Jour advances before the date display and before the
            ' next quantity is read, which is 0 past the end of List_Prod.
            Total_prod += Prod_Jour
            Cout += Prod_Jour * 0.6
            Affiche_cout()
            Nb_Jour += 1
            Affiche_Date()
            Prod_Jour = If(Nb_Jour <= UBound(List_Prod), List_Prod(Nb_Jour), 0)
            Aff_pt.Text = Total_prod
            Aff_pj.Text = Prod_Jour
            Horloge.Stop()
            Controle.Enabled = True
            Fen_simulation_mesure.Nouv_ech.Visible = False
            ' Each production run resets the sample count and hides Nouv_ech.
            Nb_ds_ech = 0
            On Error Resume Next
            productionfaites = True
        End If
    End Sub

    Private Sub Horloge2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Horloge2.Tick
        t += 1
        Dim i As Integer

        ' Contrôle_Click starts t at 1, so ticks 2 to 8 take about 2.8 seconds: walk out, measure
        ' from t = 5, return.
        If t = 2 Then
            Production.Enabled = False
            Controle.Enabled = False
            Homme1.Visible = True  'aller
        End If

        If t = 3 Then
            Homme1.Visible = False
            Homme2.Visible = True
        End If
        If t = 5 Then
            Homme2.Visible = False
            Homme3.Visible = True  'mesure
        End If
        If t = 7 Then
            Homme3.Visible = False
            Homme1.Visible = True  'retour
        End If
        If t = 8 Then
            Homme1.Visible = False
            If Not Demo Then Production.Enabled = True
            Controle.Enabled = True
            ' Shows the values Calcul drew when the check was clicked.
            Aff_ph1.Text = Format(Ph1, "0.00")
            Aff_ph2.Text = Format(PH2, "0.00")
            Nb_ds_ewma += 1
            CarteEWMA(1).X(Nb_ds_ewma) = Ph1
            CarteEWMA(2).X(Nb_ds_ewma) = PH2
            For i = 1 To 2
                CarteEWMA(i).NumPiece(Nb_ds_ewma) = Total_prod
                If CarteEWMA(i).CalcMi(Nb_ds_ewma) Then
                    ' EWMA mean: M = previous M * (1 - Lambda) + X * Lambda; Lambda 0.2, previous
                    ' 4.6 and X 4.8 give 4.64.
                    CarteEWMA(i).M(Nb_ds_ewma) = CarteEWMA(i).M(Nb_ds_ewma - 1) * (1 - Lambda) + CarteEWMA(i).X(Nb_ds_ewma) * Lambda
                Else
                    ' When CalcMi is False for this point, as OK_regl_Click sets after an
                    ' adjustment, smoothing starts from Tab_X(i + 1) instead of the previous M.
                    CarteEWMA(i).M(Nb_ds_ewma) = Tab_X(i + 1) * (1 - Lambda) + CarteEWMA(i).X(Nb_ds_ewma) * Lambda
                End If
                If CarteEWMA(i).CalcRi(Nb_ds_ewma) Then
                    ' Moving range of consecutive readings, skipped for the first point after an
                    ' adjustment.
                    CarteEWMA(i).R(Nb_ds_ewma) = Math.Abs(CarteEWMA(i).X(Nb_ds_ewma) - CarteEWMA(i).X(Nb_ds_ewma - 1))
                End If
            Next
            Fen_simulation.Aff_cartes.Enabled = Not (Masque_carte)
            Horloge2.Stop()
            ' Restores the Production state saved in Contrôle_Click, replacing the demo-based
            ' value set above.
            Production.Enabled = production_permise
            Controle.Enabled = True
        End If
    End Sub

    Private Sub Contrôle_Click(sender As Object, e As EventArgs) Handles Controle.Click
        ' Saved so that a check cannot re-enable production that the end-of-run rules had blocked.
        production_permise = Production.Enabled
        Production.Enabled = False
        Controle.Enabled = False
        Horloge2.Interval = 400
        Horloge2.Start()
        Homme1.Visible = True
        t = 1
        ' The pH is drawn at the click and shown at the end of the check; each check costs 10.
        Calcul()
        Cout += 10
        Affiche_cout()
    End Sub

    Private Sub OK_regl_Click(sender As Object, e As EventArgs) Handles OK_regl.Click
        Dim ajou As Double
        'REGLAGE BAIN 1 -----------------------------------------------------------------------------------------------
        If Cmd_bain1.Value <> 0 Then
            ' A nonzero command tags the current part index and the next chart point with R1,
            ' turns off mean and range chaining for that point and presets its M to Tab_X(2). Each
            ' adjustment costs 20.
            Tab_regl(Total_prod) += "R1"
            CarteEWMA(1).CalcMi(Nb_ds_ewma + 1) = False
            CarteEWMA(1).CalcRi(Nb_ds_ewma + 1) = False
            CarteEWMA(1).M(Nb_ds_ewma + 1) = Tab_X(2)
            CarteEWMA(1).Intervention(Nb_ds_ewma + 1) = "R1"
            Cout += 20
            Affiche_cout()
        End If
        ' The command value is added to Ph1init even when it is zero, then the control is reset;
        ' the base pH is capped at 8.
        ajou = Cmd_bain1.Value
        Cmd_bain1.Value = 0
        Ph1init += ajou

        If Ph1init > 8 Then Ph1init = 8
        '-------------------------------------------------------------------------------------------------
        If Cmd_bain2.Value <> 0 Then
            ' Bath 2 works the same way with chart 2 and Tab_X(3). Adjusting both baths on one
            ' part adds both tags to that Tab_regl entry.
            Tab_regl(Total_prod) += "R2"
            CarteEWMA(2).Intervention(Nb_ds_ewma + 1) = "R2"
            CarteEWMA(2).CalcMi(Nb_ds_ewma + 1) = False
            CarteEWMA(2).CalcRi(Nb_ds_ewma + 1) = False
            CarteEWMA(2).M(Nb_ds_ewma + 1) = Tab_X(3)
            Cout += 20
            Affiche_cout()
        End If
        ajou = Cmd_bain2.Value
        Cmd_bain2.Value = 0
        ph2init += ajou
        If ph2init > 8 Then ph2init = 8
    End Sub

End Class
