' Computes and displays descriptive statistics for the Galton board histograms H1, H2 and H3, and
' handles the board's buttons and keys. Each Stat click turns a 25-column histogram into values i
' - 3, stores the ball count in total and fills sd1 through statistiques_descriptives. It then
' sets courbe_gauss and repaints. Aff_stat1_Paint reads sd1 and total to draw a table with
' capability indices against the fixed limits 4 and 16. PictureBox2_Paint uses the same sd1 to
' draw a scaled normal curve at a height chosen by courbe_gauss. The bar click handlers map the
' cursor to a column, and the funnel moves in 18-pixel steps, stopping at x 176 on the left and x
' 464 on the right.
Partial Public Class plancheGalton
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Holds the results of statistiques_descriptives for one data set; sd1 is the instance both
  ''' paint handlers read.
  ''' </summary>
  Structure SD


    Dim Comp As Integer
        Dim Largeur As Double             'Largeur des classes
        Dim nb_classe As Integer          'nb de classe utilisée
        Dim nb_valeur As Integer          'nombre de valeurs différentes
        Dim Max As Double                 'valeur max
        Dim Min As Double                 'valeur min
        Dim Moy As Double
        Dim sig As Double
        Dim Sigi As Double
        ''' <summary>
        ''' Smallest step between distinct values, found by the gap search in
        ''' statistiques_descriptives.
        ''' </summary>
        Dim définition As Double
        Dim Q1, Q2, Q3 As Double

        Dim Test_Dixon As Boolean
        Dim Test_Grubb As Boolean
        Dim G As Double  ' Valeur de G pour Grubb Test
        ''' <summary>
        ''' Bounds mean ± G × sigma from the last Grubbs pass; values at or beyond them were
        ''' removed.
        ''' </summary>
        Dim maxGR As Double
        Dim MinGR As Double

        Dim Test_Anderson As Boolean
        ''' <summary>
        ''' Keeps its previous value when the adjusted Anderson-Darling statistic is 13 or more,
        ''' because no band of the Select Case matches.
        ''' </summary>
        Dim p_value_anderson As Double


    End Structure
    ''' <summary>
    ''' Draws labels at x 10 and values at x 150, both stepping down 20 pixels per row from y 20, so
    ''' each value lines up with its label only while both lists keep the same order and the same
    ''' gaps.
    ''' </summary>
    Private Sub Aff_stat1_Paint(sender As Object, e As PaintEventArgs) Handles Aff_stat1.Paint
        Dim G As Graphics = e.Graphics
        Dim MyFont As New Font("system", 10)
        Dim myfont3 As New Font("Arial", 10)
        Dim blacktextbrush As New SolidBrush(Color.Black)
        Dim couleurchiffre As New SolidBrush(Color.Green)
        Dim myformat3 As New StringFormat
        Dim st As String
        Dim ecart_type, ecart_type_calcule As Double
        Dim R As SD
        Dim Min1, Max1 As Double
        Dim Max_ref, Min_ref As Double
        ' The limits use the same units as the values i - 3, so the specification centre is 10 and
        ' its width is 12.
        Max_ref = 16 ' valeur max de la spécif
        Min_ref = 4   ' valeur min de la spec

        Dim i As Integer
        i = 20
        Dim n As Integer
        n = 20


        R = sd1
        G.DrawString("Nb de valeur", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Moyenne", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Ecart type", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Inertie", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Dispersion", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Moy + 3 sig", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Maxi", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Moy - 3 Sig", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Mini", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("% hors .max", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("% hors .min", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("z", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Cp", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Cpk", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Cpm", myfont3, blacktextbrush, 10, i)


        i = i + n * 2
        G.DrawString("Test de Grubb", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Min Grubb", myfont3, blacktextbrush, 10, i)
        i = i + n
        G.DrawString("Max Grubb", myfont3, blacktextbrush, 10, i)
        i = i + n

        ' Back to the top row to draw the value column beside the labels.
        i = 20
        G.DrawString(": " & Str(total), myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.Moy, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.sig, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        ' Inertia is sqrt(sig² + (Moy − 10)²); with Moy 9 and sig 2 it is sqrt(4 + 1) ≈ 2.24.
        st = Format(Math.Sqrt(R.sig ^ 2 + ((R.Moy - (Max_ref + Min_ref) / 2) ^ 2)), "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(6 * R.sig, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.Moy + 3 * R.sig, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.Max, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.Moy - 3 * R.sig, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.Min, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n

        'Ecart hors min max
        st = Format((1.0 - Math_stat.LoiNormalecum((Max_ref - R.Moy) / R.sig)) * 100, "0.00") & "%"
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format((1.0 - Math_stat.LoiNormalecum((R.Moy - Min_ref) / R.sig)) * 100, "0.00") & "%"
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n

        ' The z row is 3 × Cp, that is half the limit width over sigma: with sig 2, Cp = 12 / 12 =
        ' 1 and z = 3.
        st = Format(3 * (Max_ref - Min_ref) / (6 * R.sig), "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format((Max_ref - Min_ref) / (6 * R.sig), "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        ' Cpk keeps the smaller distance to a limit in 3-sigma units. Moy 9 and sig 2 give 7/6 ≈
        ' 1.17 and 5/6 ≈ 0.83, so 0.83 is shown.
        Min1 = (Max_ref - R.Moy) / (3 * R.sig)
        If ((Max_ref - R.Moy) / (3 * R.sig)) > ((R.Moy - Min_ref) / (3 * R.sig)) Then
            Min1 = (R.Moy - Min_ref) / (3 * R.sig)
        End If
        st = Format(Min1, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n

        'cpm
        Min1 = (Max_ref - Min_ref) / (6 * Math.Sqrt(R.sig ^ 2 + ((R.Moy - (Max_ref + Min_ref) / 2) ^ 2)))
        st = Format(Min1, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n * 2

        ' Test_Grubb is True when the Grubbs loop dropped at least one value and sigma was not
        ' zero.
        If R.Test_Grubb Then
            st = "Valeur aberrante"
        Else
            st = "OK"
            End If
            G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.MinGR, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        st = Format(R.maxGR, "0.00")
        G.DrawString(": " & st, myfont3, couleurchiffre, 150, i)
        i = i + n
        ' The fonts, brushes and format are created on every paint, so they are released here.
        MyFont.Dispose()
        myfont3.Dispose()
        blacktextbrush.Dispose()
        couleurchiffre.Dispose()
        myformat3.Dispose()

    End Sub
    ''' <summary>
    ''' Draws the normal curve for sd1 as joined one-pixel segments. It spans the wider of the data
    ''' range and Moy ± 3 sig.
    ''' </summary>
    Private Sub PictureBox2_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox2.Paint
        Dim G As Graphics
        G = e.Graphics
        Dim affichage As Pen = New Pen(Color.Blue)
        Dim P1, P2 As Point

        affichage.Width = 3
        ' A zero spread ends drawing before any scaling is attempted.
        If sd1.sig = 0 Then affichage.Dispose() : Exit Sub
        Dim Hauteur_pictbox2, largeur_pictbox As Integer
        Dim Nx_gauss As Integer
        Hauteur_pictbox2 = PictureBox2.Height
        largeur_pictbox = PictureBox2.Width
        Nx_gauss = 25
        Dim nb_c_G, nb_c_v, min_v, max_v, cx As Double
        Dim px1, py0, py1 As Double
        Dim px0, pxMax As Integer
        Dim i0 As Integer
        ' courbe_gauss picks the baseline row. 1 uses the bottom of the picture, and 2 and 3 sit
        ' 182 and 362 pixels higher. Stat3, Stat2 and Stat1 set 1, 2 and 3. 0 draws nothing, and
        ' any other value leaves the baseline at row 25.
        Select Case courbe_gauss
            Case 0
                affichage.Dispose()
                Exit Sub
            Case 1
                Nx_gauss = Hauteur_pictbox2 - 1
            Case 2
                Nx_gauss = Hauteur_pictbox2 - 182
            Case 3
                Nx_gauss = Hauteur_pictbox2 - 362
        End Select

        ' The share of values within ±0.5 of the mean, times total, estimates the count in the
        ' centre column. With sig 2 that share is about 0.198, so 100 balls give about 19.8.
        ' Dividing by the density peak gives the factor that turns densities into counts.
        min_v = -0.5 / sd1.sig
        py0 = Math_stat.LoiNormalecum(min_v)
        min_v = (1 - 2 * py0) * total  ' valeur en nb de points au centre de la courbe de gauss
        'calcul du facteur d'echelle
        nb_c_G = Math_stat.loi_normale(sd1.Moy, sd1.Moy, sd1.sig)

        nb_c_v = min_v / nb_c_G
        min_v = Math.Min(sd1.Min, sd1.Moy - 3 * sd1.sig)


        max_v = Math.Max(sd1.Max, sd1.Moy + 3 * sd1.sig)

        Dim pas_erreur_de_mesure, modif_echelle As Double
        pas_erreur_de_mesure = max_v - min_v
        ' Values map to pixels as (v + 1.5) × width / 23, so value −1.5 falls at x 0 and each
        ' value unit spans a 23rd of the picture.
        px0 = CInt((min_v + 1.5) * (largeur_pictbox / 23))

        pxMax = CInt((max_v + 1.5) * (largeur_pictbox / 23))
        modif_echelle = (pxMax - px0) / pas_erreur_de_mesure
        ' Counts become pixels through cx = 36 / height, so one count rises height / 36 pixels
        ' above the baseline.
        cx = 36 / Hauteur_pictbox2

        P1.X = px0
        P1.Y = Nx_gauss - Int(Math_stat.loi_normale(min_v, sd1.Moy, sd1.sig) * nb_c_v / cx)

        ' Each pixel column is converted back to a value through modif_echelle, the pixels per
        ' value unit, before the density is taken.
        For i0 = px0 + 1 To pxMax
            P2.Y = Nx_gauss - Int(Math_stat.loi_normale(min_v + (i0 - px0) / modif_echelle, sd1.Moy, sd1.sig) * nb_c_v / cx)
            P2.X = i0
            G.DrawLine(affichage, P1, P2)
            P1 = P2
        Next
        affichage.Dispose()
    End Sub
    ''' <summary>
    ''' Fills sd1 from tableau with the count, mean, sigma, extremes, smallest step, and the Dixon,
    ''' Grubbs and Anderson-Darling results. tableau(0) is read without a length check, and the
    ''' callers pass at least two values.
    ''' </summary>
    Public Sub statistiques_descriptives(ByVal tableau() As Double)
        '-------------------------------------------  Statistiques descriptives  -------------------------------------------
        Dim t, t1, t2 As Double
        Dim tableaubis(), tableauTRI() As Double
        Dim i, k, j, p As Integer
        Dim b As Boolean
        Dim autreintervalle As Boolean

        With sd1
            .nb_valeur = UBound(tableau) + 1
            ReDim tableauTRI(.nb_valeur - 1)
            ReDim tableaubis(.nb_valeur - 1)
        End With

        With sd1
            .Max = tableau(0)
            .Min = tableau(0)
            t = tableau(0)
            t1 = tableau(0) ^ 2
        End With

        'tri du tableau dans l'ordre croissant
        tableauTRI(0) = tableau(0)
        tableaubis(0) = tableau(0)
        ' tableauTRI keeps the sorted copy used by Dixon and Anderson-Darling; tableaubis starts
        ' as the same copy for the gap search.
        tableau.CopyTo(tableauTRI, 0)
        Array.Sort(tableauTRI)
        tableauTRI.CopyTo(tableaubis, 0)

        'calcul de la moyenne et d ecart type global
        Math_stat.stat_des(tableau, sd1.Moy, sd1.sig, sd1.Max, sd1.Min)

        'calcul de la définition
        i = 1
        ' Each of the five passes overwrites the front of tableaubis with the non-zero gaps
        ' between neighbours, then sorts it. Entries past the last gap written stay in place and
        ' are sorted with the new ones. A Double used as the If condition counts as True when it
        ' is non-zero.
        Do
            j = 0
            For k = 1 To sd1.nb_valeur - 1
                If Math.Abs(tableaubis(k) - tableaubis(k - 1)) Then
                    tableaubis(j) = Math.Abs(tableaubis(k) - tableaubis(k - 1))
                    j = j + 1
                End If
            Next
            Array.Sort(tableaubis)
            i = i + 1
        Loop Until (i > 5)

        ' The first entry above 1e-11 becomes définition. If none qualifies before k reaches
        ' nb_valeur − 1, définition keeps its earlier value.
        k = 0
        b = False
        Do
            If tableaubis(k) > 0.00000000001 Then
                b = True
                sd1.définition = tableaubis(k)
            End If
            k = k + 1
        Loop Until ((k = sd1.nb_valeur - 1) Or (b = True))
        'S'il y a moins de 30 valeurs : Test de Dixon
        Dim valeur_dixon() As Double
        ' Indexed directly by nb_valeur; the test below runs only for 3 to 30 values.
        valeur_dixon = New Double() {0, 0, 0, 0.941, 0.831, 0.717, 0.621, 0.57, 0.524, 0.492, 0.464, 0.447, 0.429, 0.413, 0.397, 0.387, 0.376, 0.365, 0.354, 0.347, 0.34, 0.334, 0.328, 0.321, 0.315, 0.316, 0.313, 0.31, 0.307, 0.304, 0.3}
        Dim r_dixon As Double
        ' r is the larger end gap over the full range. For sorted 1, 2, 3, 9 the top gap of 6 over
        ' a range of 8 gives 0.75. That is below the 0.941 stored for four values, so Test_Dixon
        ' is False. Outside 3 to 30 values, Test_Dixon is left unchanged.
        If sd1.nb_valeur > 2 And sd1.nb_valeur < 31 Then
            If Math.Abs(tableauTRI(1) - tableauTRI(0)) > Math.Abs(tableauTRI(sd1.nb_valeur - 1) - tableauTRI(sd1.nb_valeur - 2)) Then
                r_dixon = Math.Abs(tableauTRI(1) - tableauTRI(0)) / (tableauTRI(sd1.nb_valeur - 1) - tableauTRI(0))
            Else
                r_dixon = Math.Abs(tableauTRI(sd1.nb_valeur - 1) - tableauTRI(sd1.nb_valeur - 2)) / (tableauTRI(sd1.nb_valeur - 1) - tableauTRI(0))
            End If
            If r_dixon > valeur_dixon(sd1.nb_valeur) Then
                sd1.Test_Dixon = True
            Else
                sd1.Test_Dixon = False
            End If
        End If


        ' Test de Grubb pour éliminer les points aberrants
        Dim t_student, moy_provisoire As Double
        Dim tableauter() As Double
        Dim n_provisoire, sig_provisoire As Double
        ReDim tableaubis(sd1.nb_valeur - 1)
        ReDim tableauter(sd1.nb_valeur - 1)
        n_provisoire = sd1.nb_valeur
        sig_provisoire = sd1.sig
        moy_provisoire = sd1.Moy
        tableau.CopyTo(tableaubis, 0)
        sd1.Test_Grubb = False

        ' Each pass keeps the values strictly within G × sigma of the current mean and recomputes
        ' the mean and sigma on the survivors. It repeats until a pass drops nothing. G comes from
        ' the Student quantile at 0.05/(2n) with n − 2 degrees of freedom. With two or fewer
        ' values left, b stays True and the loop ends.
        Do
            b = True
            j = 0

            If n_provisoire > 2 Then
                t_student = Math_stat.loiStudent_inverse(0.05 / (2 * n_provisoire), n_provisoire - 2)
                sd1.G = ((n_provisoire - 1) / (n_provisoire ^ 0.5)) * (((t_student ^ 2) / ((n_provisoire - 2 + t_student ^ 2))) ^ 0.5)

                For k = 0 To n_provisoire - 1
                    If Math.Abs(moy_provisoire - tableaubis(k)) < (sd1.G * sig_provisoire) Then
                        tableauter(j) = tableaubis(k)
                        j = j + 1
                    Else b = False
                        sd1.Test_Grubb = True
                    End If

                Next k
                ReDim tableaubis(j - 1)
                For k = 0 To j - 1
                    tableaubis(k) = tableauter(k)
                Next
                ReDim tableauter(j - 1)
                Math_stat.stat_des(tableaubis, moy_provisoire, sig_provisoire, 0, 0)
                n_provisoire = j
            End If
        Loop Until (b = True)
        ' The bounds combine the final mean and sigma with G from the last pass that had more than
        ' two values.
        sd1.maxGR = moy_provisoire + sd1.G * sig_provisoire
        sd1.MinGR = moy_provisoire - sd1.G * sig_provisoire

        ' With zero sigma, no value is strictly inside G × 0, so every value was counted as an
        ' outlier; the flag is cleared here.
        If sd1.sig = 0 Then sd1.Test_Grubb = False

        ' Test de Anderson Darling
        Dim a, Aa As Double
        ReDim tableaubis(sd1.nb_valeur - 1)
        ' Anderson-Darling: the normal CDF of each sorted, standardised value feeds A² = −n −
        ' (1/n) Σ (2i − 1)[ln F(i) + ln(1 − F(n+1−i))]. A² is then scaled by 1 + 0.75/n + 2.25/n².
        If sd1.sig > 0 Then
            For k = 0 To sd1.nb_valeur - 1
                tableaubis(k) = Math_stat.LoiNormalecum((tableauTRI(k) - sd1.Moy) / (sd1.sig))
            Next
            For k = 0 To sd1.nb_valeur - 1
                a = a + (2 * (k + 1) - 1) * (Math.Log(tableaubis(k)) + Math.Log(1 - tableaubis(sd1.nb_valeur - 1 - k)))
            Next
            a = -a / sd1.nb_valeur - sd1.nb_valeur

            Aa = a * (1 + (0.75 / sd1.nb_valeur) + (2.25 / sd1.nb_valeur ^ 2))
            ' The band of the adjusted statistic picks the p-value formula; 0.3 falls in the
            ' second band and gives 1 − exp(−0.874) ≈ 0.58.
            Select Case Aa
                Case < 0.2
                    sd1.p_value_anderson = 1 - Math.Exp(-13.436 + 101.14 * Aa - 223.73 * (Aa ^ 2))
                Case < 0.34
                    sd1.p_value_anderson = 1 - Math.Exp(-8.318 + 42.796 * Aa - 59.938 * (Aa ^ 2))
                Case < 0.6
                    sd1.p_value_anderson = Math.Exp(0.9177 - 4.279 * Aa - 1.38 * (Aa ^ 2))
                Case < 13
                    sd1.p_value_anderson = Math.Exp(1.2937 - 5.709 * Aa + 0.0186 * (Aa ^ 2))
            End Select

            ' Integers assigned to the Boolean: above 0.752 Test_Anderson is False, otherwise
            ' True, and a zero sigma also gives False.
            If Aa > 0.752 Then
                sd1.Test_Anderson = 0
            Else
                sd1.Test_Anderson = 1
            End If
        Else
            sd1.Test_Anderson = 0
        End If


    End Sub
    ''' <summary>
    ''' Turns H2 into one value per ball, i − 3 for column i, analyses it and sets courbe_gauss to 2
    ''' for the middle baseline.
    ''' </summary>
    Private Sub Stat2_Click(sender As Object, e As EventArgs) Handles Stat2.Click
        Dim i As Short
        Dim k As Short
        Dim n As Integer
        Dim tableau() As Double

        total = 0
        ' The 25 columns become values i - 3, so column 1 is -2 and column 25 is 22.
        For i = 1 To 25
            total = total + H2(i)
        Next i
        ' ReDim comes before the count check; with total 0 it makes an empty array (upper bound
        ' −1), and the check below then exits.
        ReDim tableau(total - 1)
        k = 0
        For i = 1 To 25
            For n = 1 To H2(i)
                tableau(k) = i - 3
                k = k + 1
            Next n
        Next i
        If total < 2 Then
            MsgBox("Le nombre de pièces fabriquées est insuffisant", MsgBoxStyle.Information, "Statistiques descriptives")
            Exit Sub
        End If
        If UBound(tableau) = 0 Then Exit Sub
        statistiques_descriptives(tableau)
        Aff_stat1.Visible = True
        Aff_stat1.Refresh()
        courbe_gauss = 2
        PictureBox2.Refresh()

    End Sub
    ''' <summary>
    ''' Same steps as Stat2_Click for H1, with courbe_gauss 3 (baseline 362 pixels above the
    ''' bottom).
    ''' </summary>
    Private Sub Stat1_Click(sender As Object, e As EventArgs) Handles Stat1.Click
        Dim i As Short
        Dim k As Short
        Dim n As Integer
        Dim tableau() As Double

        total = 0
        For i = 1 To 25
            total = total + H1(i)
        Next i
        ReDim tableau(total - 1)
        k = 0
        For i = 1 To 25
            For n = 1 To H1(i)
                tableau(k) = i - 3
                k = k + 1
            Next n
        Next i

        If total < 2 Then
            MsgBox("Le nombre de pièces fabriquées est insuffisant", MsgBoxStyle.Information, "Statistiques descriptives")
            Exit Sub
        End If
        If UBound(tableau) = 0 Then Exit Sub

        statistiques_descriptives(tableau)
        Aff_stat1.Visible = True
        Aff_stat1.Refresh()
        courbe_gauss = 3
        PictureBox2.Refresh()

    End Sub

    ''' <summary>
    ''' Same steps for H3; courbe_gauss 1 puts the curve on the bottom row of PictureBox2.
    ''' </summary>
    Private Sub Stat3_Click(sender As Object, e As EventArgs) Handles Stat3.Click
        Dim i As Short
        Dim k As Short
        Dim n As Integer
        Dim tableau() As Double

        total = 0
        For i = 1 To 25
            total = total + H3(i)
        Next i
        ReDim tableau(total - 1)
        k = 0
        For i = 1 To 25
            For n = 1 To H3(i)
                tableau(k) = i - 3
                k = k + 1
            Next n
        Next i

        If total < 2 Then
            MsgBox("Le nombre de pièces fabriquées est insuffisant", MsgBoxStyle.Information, "Statistiques descriptives")
            Exit Sub
        End If
        If UBound(tableau) = 0 Then Exit Sub
        statistiques_descriptives(tableau)
        Aff_stat1.Visible = True
        Aff_stat1.Refresh()
        courbe_gauss = 1
        PictureBox2.Refresh()
    End Sub
    ''' <summary>
    ''' Maps the cursor's x, measured from the active form's left edge, to a column of 18 pixels,
    ''' with column 1 centred at 124. An x of 160 gives round(54 / 18) = 3. Only columns 1 to 25
    ''' update the labels, which show the H3 count and the value column − 3.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Dim l, h, x, y, ex, ey, ex_relatif, ey_relatif, classe As Integer
        l = Form.ActiveForm.Size.Width
        h = Form.ActiveForm.Size.Height
        x = Form.ActiveForm.Location.X
        y = Form.ActiveForm.Location.Y
        ex = Cursor.Position.X - x
        ey = Cursor.Position.Y - y
        classe = Math.Round((ex - 106) / 18, 0)

        If classe > 0 And classe < 26 Then
            nb3.Text = H3(classe)
            colonne.Text = classe - 3

        End If
    End Sub

    ''' <summary>
    ''' Same column mapping as PictureBox6_Click, reading H2.
    ''' </summary>
    Private Sub Barre2_Click(sender As Object, e As EventArgs) Handles Barre2.Click
        Dim l, h, x, y, ex, ey, ex_relatif, ey_relatif, classe As Integer
        l = Form.ActiveForm.Size.Width
        h = Form.ActiveForm.Size.Height
        x = Form.ActiveForm.Location.X
        y = Form.ActiveForm.Location.Y
        ex = Cursor.Position.X - x
        ey = Cursor.Position.Y - y
        classe = Math.Round((ex - 106) / 18, 0)

        If classe > 0 And classe < 26 Then
            nb2.Text = H2(classe)
            colonne2.Text = classe - 3
        End If
    End Sub

    ''' <summary>
    ''' Same column mapping, reading H1.
    ''' </summary>
    Private Sub Barre1_Click(sender As Object, e As EventArgs) Handles Barre1.Click
        Dim l, h, x, y, ex, ey, ex_relatif, ey_relatif, classe As Integer
        l = Form.ActiveForm.Size.Width
        h = Form.ActiveForm.Size.Height
        x = Form.ActiveForm.Location.X
        y = Form.ActiveForm.Location.Y
        ex = Cursor.Position.X - x
        ey = Cursor.Position.Y - y
        classe = Math.Round((ex - 106) / 18, 0)

        If classe > 0 And classe < 26 Then
            nb1.Text = H1(classe)
            colonne1.Text = classe - 3
        End If
    End Sub

    ''' <summary>
    ''' Moves the funnel right by RD steps of 18 pixels, stopping at x 464: from 428 with RD 3, 482
    ''' becomes 464. Unlike go_droite, it leaves the focus where it is.
    ''' </summary>
    Private Sub BtDroite_Click(sender As Object, e As EventArgs) Handles BtDroite.Click
        Dim position As Double
        Dim pas As Short

        pas = Val(RD.Text)
        position = Entonnoir.Location.X + 18 * pas
        If position > 464 Then
            position = 464
        End If
        Entonnoir.Location = New Point(position, 6)
    End Sub
    Private Sub go_droite()
        Dim position As Double
        Dim pas As Short

        pas = Val(RD.Text)
        position = Entonnoir.Location.X + 18 * pas
        If position > 464 Then
            position = 464
        End If
        Entonnoir.Location = New Point(position, 6)
        ' Focus returns to Button1 so its KeyUp handler keeps receiving the keyboard shortcuts.
        Button1.Focus()
    End Sub

    Private Sub BtGauche_Click(sender As Object, e As EventArgs) Handles BtGauche.Click
        go_gauche()
    End Sub
    ''' <summary>
    ''' Left counterpart with a floor at x 176: from 194 with RG 2, 194 − 36 = 158 is raised to 176.
    ''' </summary>
    Private Sub go_gauche()
        Dim position As Double
        Dim pas As Short

        ' Val gives 0 for non-numeric text, so the funnel stays put.
        pas = Val(RG.Text)
        position = Entonnoir.Location.X - 18 * pas
        If position < 176 Then
            position = 176
        End If
        Entonnoir.Location = New Point(position, 6)
        Button1.Focus()
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click

    End Sub

    ''' <summary>
    ''' A zero or non-numeric entry becomes 5, and in Demo mode anything above 15 is cut to 15.
    ''' Setting Text raises this handler again, which then finds a valid value.
    ''' </summary>
    Private Sub NbBalls_TextChanged(sender As Object, e As EventArgs) Handles NbBalls.TextChanged
        If Val(NbBalls.Text) = 0 Then
            NbBalls.Text = 5
            MessageBox.Show("Entrer un chiffre", "Simulateur Galton", MessageBoxButtons.OK)
        End If
        If Demo And Val(NbBalls.Text) > 15 Then
            NbBalls.Text = 15
            MessageBox.Show("Mode démonstration : Limité à 15 billes", "Simulateur Galton", MessageBoxButtons.OK)
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub SablierFixe_Click(sender As Object, e As EventArgs) Handles SablierFixe.Click
        Paramètre.ShowDialog() ' le sablier ouvre les réglages de vitesse
    End Sub

    ''' <summary>
    ''' Space, S, D, F and the digits 1–9 call lancer_balles with the argument shown, and X and C
    ''' move the funnel. S and D1 both pass 1, D and D3 both pass 3, and F and D5 both pass 5.
    ''' </summary>
    Private Sub Button1_KeyUp(sender As Object, e As KeyEventArgs) Handles Button1.KeyUp
        If e.KeyCode = Keys.Space Then lancer_balles(0)
        If e.KeyCode = Keys.S Then lancer_balles(1)
        If e.KeyCode = Keys.D Then lancer_balles(3)
        If e.KeyCode = Keys.F Then lancer_balles(5)
        If e.KeyCode = Keys.X Then go_gauche()
        If e.KeyCode = Keys.C Then go_droite()
        If e.KeyCode = Keys.D1 Then lancer_balles(1)
        If e.KeyCode = Keys.D2 Then lancer_balles(2)
        If e.KeyCode = Keys.D3 Then lancer_balles(3)
        If e.KeyCode = Keys.D4 Then lancer_balles(4)
        If e.KeyCode = Keys.D5 Then lancer_balles(5)
        If e.KeyCode = Keys.D6 Then lancer_balles(6)
        If e.KeyCode = Keys.D7 Then lancer_balles(7)
        If e.KeyCode = Keys.D8 Then lancer_balles(8)
        If e.KeyCode = Keys.D9 Then lancer_balles(9)

    End Sub
End Class
