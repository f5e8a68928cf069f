' Computes descriptive statistics for a set of measurements and shows them on a form as a
' three-part chart and a results grid. Input arrives through don. It comes either as groups in
' ech, which sigma_ct flattens into the Sample Tableau while pooling a within-group sigma, or
' directly as Tableau. Every step reads and writes the shared SD1 record. affiche drives the flow:
' it lays out the 4×19 grid on first use and places it, then runs statistique_descriptive for
' moments, bounds, resolution, classes and outlier tests. It then calls trace, which draws the
' histogram, box plot and normal probability plot, runs test_Chi2 and fills the grid through
' ecrit_tableau_resultat. trace depends on the classes and moments already in SD1, and the grid
' writers depend on the layout having been made first.
Imports Math_Stat_C.Function_stat
Imports ralredor_design
Imports Meta.Numerics.Statistics
Imports Meta.Numerics.Statistics.Distributions
Imports System.Windows.Forms.DataVisualization.Charting
Imports math_stat.Math_stat
Imports stat_descriptive_2015.DataGridView_MergeDemo
Imports System.Resources
Imports System.Windows.Forms
Imports GestionLangues
Imports Accord.Statistics
Imports Accord.Statistics.Analysis
Imports Accord.Statistics.Distributions
Imports Accord.Statistics.Distributions.Univariate

Public Class statdes_2015
    ''' <summary>
    ''' Supplies the palette, fonts and ok, warning and grey colours used by trace and by both grid
    ''' routines.
    ''' </summary>
    Private design_graph As New Design 'graphic design

    ''' <summary>
    ''' Input to analyse, set by the caller before affiche. Whenever ech is not Nothing, sigma_ct
    ''' rebuilds Tableau from it, so groups take priority over a Tableau given directly.
    ''' </summary>
    Public don As Hist_A_donner
    ''' <summary>
    ''' Every localized label, tooltip and verdict text is looked up by key from the traductions
    ''' resources.
    ''' </summary>
    Dim RM As New ResourceManager(GetType(traductions))

    ''' <summary>
    ''' Results filled in stages by sigma_ct, statistique_descriptive, trace (Anderson p value, ±3σ
    ''' values) and test_Chi2, then read by ecrit_tableau_resultat. It is never reset as a whole, so
    ''' a field a run skips keeps its previous value.
    ''' </summary>
    Private SD1 As SD
    Private parametre_loi(5) As Double ' paramètre de la loi test
    Dim ch As New CheckBox
    ''' <summary>
    ''' The grid is created in code rather than by the designer. init places it in the layout panel,
    ''' and init_tableau_resultat gives it rows, columns and labels.
    ''' </summary>
    Dim DataGridView1 As New DataGridView ' main datagridview

    ''' <summary>
    ''' lit_langue runs before InitializeComponent so that whatever it sets is already in place when
    ''' the designer code creates the controls.
    ''' </summary>
    Public Sub New()
        GestionLangues.GestionLangues.lit_langue()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' One group of measurements. sigma_ct reads only x and treats each group as a subgroup for the
    ''' within-group sigma.
    ''' </summary>
    Public Structure mes_pieces
        Dim dat As Date
        Dim x() As Double
        Dim num_pièces() As String
        Dim Reg() As String
    End Structure
    Public Enum TCote
        rien = 0
        cible = 1
        Max = 2
        Min = 3
    End Enum

    ''' <summary>
    ''' Input bundle: ech holds the optional groups, Tableau the flat sample every statistic uses,
    ''' Nom the histogram series name and Titre the chart title.
    ''' </summary>
    Public Structure Hist_A_donner
        Dim ech() As mes_pieces
        Dim Tableau As Sample
        Dim Nom As String
        Dim Titre As String
    End Structure
    ''' <summary>
    ''' One histogram class: Nb counts the values in the half-open interval of width Largeur centred
    ''' on Milieu.
    ''' </summary>
    Public Structure Don_hist
        Dim Nb As Integer
        Dim Milieu As Double
    End Structure
    ''' <summary>
    ''' Results of one analysis. His, Largeur and nb_classe describe the histogram, and Sigi with
    ''' ddl_sigi is the within-group sigma and its degrees of freedom. The Min and Max suffixed
    ''' pairs hold 95 % bounds. Double.MinValue in p_khi2 or MinGR and Double.MaxValue in maxGR mean
    ''' not computed, and the grid shows them as blanks.
    ''' </summary>
    Public Structure SD
        Dim His() As Don_hist
        Dim Comp As Integer
        Dim minClasse As Double
        Dim Largeur As Double
        Dim nb_classe As Integer
        Dim nb_valeur As Integer
        Dim Max As Double
        Dim Min As Double
        Dim Moy As Double
        Dim sig As Double
        Dim Sigi As Double
        Dim ddl_sigi As Integer 'ddl pour sigma I
        Dim résolution As Double
        Dim pas_de_perte As Boolean
        Dim Nech As Integer
        '****Intervale de confiance
        Dim MoyMax As Double
        Dim MoyMin As Double
        Dim sigMax As Double
        Dim SigMin As Double
        Dim SigiMax As Double
        Dim SigiMin As Double
        Dim Inertie As Double
        '****Proba max et minimale
        Dim p_H_Max As Double
        Dim p_H_Min As Double
        '*****Capabilité moyenne et min
        Dim Cp As Double 'Cmk moyen sur l'ensemble des pièces
        Dim MinCp As Double
        Dim Pp As Double 'Cmk long terme
        Dim minPp As Double
        Dim Ppk As Double 'Cmk long terme
        Dim minPpk As Double
        Dim Ppm As Double 'Cmk long terme
        Dim MinPpm As Double
        Dim Ppi As Double 'Cmk long terme
        Dim MinPpi As Double

        Dim Q1 As Double
        Dim Q2 As Double
        Dim Q3 As Double
        Dim Q99865 As Double
        Dim Q0013499 As Double
        Dim Dixon_théo As Double ' seuil calculatoir du test de Dixon
        Dim Dixon_Observ As Double ' seuil calculatoir du test de Dixon
        Dim Test_Dixon As Boolean ' exitence ou pas de valeurs aberrantes par le test de Dixon
        Dim Test_Grubb As Boolean ' exitence ou pas de valeurs aberrantes par le test de Grubbs
        Dim G As Double
        Dim maxGR As Double ' seuil de Grubbs au max
        Dim nbMaxGR As Integer
        Dim MinGR As Double 'seuil de Grubbs au min
        Dim nbMinGR As Integer
        Dim Test_Anderson As Boolean ' normalité par le test d'Anderson Darling
        Dim p_value_anderson As Double ' seuil calculatoir du test d'Anderson Darling

        Dim khi2 As Double
        Dim p_khi2 As Double

        Dim skewness As Double
        Dim Kurtosis As Double

    End Structure
    ''' <summary>
    ''' Docks the grid into column 1, row 0 of the layout panel, then recomputes the within-group
    ''' sigma. affiche calls this on every refresh, before the statistics.
    ''' </summary>
    Public Sub init()
        TableLayoutPanel1.Controls.Add(DataGridView1, 1, 0)
        DataGridView1.Dock = DockStyle.Fill
        sigma_ct()
    End Sub
    ''' <summary>
    ''' Estimates the short-term sigma Sigi. With groups, it pools the group variances weighted by
    ''' their degrees of freedom and rebuilds Tableau from all group values in order. Without
    ''' groups, it treats successive pairs of Tableau values as subgroups. ddl_sigi receives the
    ''' degrees of freedom, which statistique_descriptive needs for the chi-square bounds on Sigi.
    ''' </summary>
    Public Sub sigma_ct()
        Dim MyStat = New Sample
        Dim i As Integer
        Dim j As Integer

        If don.ech IsNot Nothing Then
            With SD1
                ' Nech is the upper index of ech, not its count, so the loop runs Nech + 1 times.
                .Nech = UBound(don.ech)
                Dim ech() As Double

                Dim sigma_ech As Double
                Dim moy As Double
                Dim Max As Double
                Dim min As Double
                Dim ddl As Integer = 0
                Dim olddf As Integer = 0
                Dim Sigsom As Double = 0
                Dim dsom As Double = 0
                Dim metaStat As Sample
                For i = 0 To .Nech
                    ' ech is resized for each group to hold only that group's values. ddl is the
                    ' group's upper index, which equals its degrees of freedom, n - 1.
                    ReDim ech(UBound(don.ech(i).x))
                    ddl = UBound(don.ech(i).x)
                    For j = 0 To ddl
                        dsom += don.ech(i).x(j)
                        MyStat.Add(don.ech(i).x(j))
                        ech(j) = don.ech(i).x(j)
                    Next
                    ' After the For loop, j equals ddl + 1, the group size, so this branch handles
                    ' groups of at least two values.
                    If j > 1 Then
                        moy = ech.Average()
                        sigma_ech = Measures.StandardDeviation(ech, True)
                        Max = ech.Max()
                        min = ech.Min()

                        ' The unbiased variance times n - 1 gives the group's sum of squared
                        ' deviations. Example: groups {1, 3} and {2, 4, 6} add 2·1 + 4·2 = 10 over
                        ' 3 degrees of freedom, so Sigi = √(10/3) ≈ 1.826.
                        Sigsom += sigma_ech ^ 2 * UBound(don.ech(i).x)
                        olddf += UBound(don.ech(i).x)
                    ElseIf i > 0 Then
                        ' A one-value group right after another one-value group is paired with it.
                        ' Two values a and b have variance (a - b)²/2 with 1 degree of freedom, so
                        ' 5 and 7 add 2. A lone one-value group after a larger group adds nothing,
                        ' and the first group never takes this branch.
                        If UBound(don.ech(i - 1).x) = 0 Then 'cas de 2 pièces
                            Sigsom += (don.ech(i).x(0) - don.ech(i - 1).x(0)) ^ 2 / 2
                            olddf += 1
                        End If
                    End If
                Next
                ' Tableau now holds every group value in group order, replacing any sample set
                ' before.
                don.Tableau = MyStat
                SD1.Sigi = (Sigsom / olddf) ^ 0.5
                SD1.nb_valeur = don.Tableau.Count
                SD1.ddl_sigi = olddf
            End With
        ElseIf don.Tableau IsNot Nothing Then
            ' Each consecutive pair counts as a two-value subgroup, because 2·(a - (a + b)/2)²
            ' equals (a - b)²/2. Example: 1, 3, 4 adds 2 + 0.5 = 2.5 over 2 degrees of freedom, so
            ' Sigi = √1.25 ≈ 1.118.
            SD1.Sigi = 0
            For i = 1 To don.Tableau.Count - 1
                SD1.Sigi += 2 * (don.Tableau(i - 1) - (don.Tableau(i - 1) + don.Tableau(i)) / 2) ^ 2
            Next
            SD1.Sigi = (SD1.Sigi / (don.Tableau.Count - 1)) ^ 0.5
            SD1.ddl_sigi = don.Tableau.Count - 1
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the whole display, and the order matters. The grid is laid out once, through
    ''' init_ok, before anything writes to it. init rebuilds Tableau from ech before the emptiness
    ''' checks. statistique_descriptive must fill SD1 before trace draws from it. Any runtime error
    ''' jumps to L0 and leaves the display as far as it got.
    ''' </summary>
    Public Sub affiche()

        On Error GoTo L0
        If init_ok = False Then init_tableau_resultat()
        init()
        ' With no data, the chart is emptied completely and the grid goes back to labels only.
        If don.Tableau Is Nothing Then
            chart1.Series.Clear()
            chart1.Legends.Clear()
            chart1.Titles.Clear()
            chart1.ChartAreas.Clear()
            chart1.Annotations.Clear()
            init_tableau_resultat()
        ElseIf don.Tableau.Count = 0 Then
            chart1.Series.Clear()
            chart1.Legends.Clear()
            chart1.Titles.Clear()
            chart1.Annotations.Clear()
            chart1.ChartAreas.Clear()
            init_tableau_resultat()

        Else
            statistique_descriptive()
            trace()
        End If
L0:
    End Sub


    ''' <summary>
    ''' If don was set before the form is shown, its results appear at once. Otherwise the empty
    ''' layout appears.
    ''' </summary>
    Private Sub statdes_2015_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        affiche()
    End Sub
    ''' <summary>
    ''' Fills SD1 from Tableau: mean, sigma, shape moments, 95 % bounds, quartiles, measurement
    ''' resolution, histogram classes and the Dixon and Grubbs results. An error jumps to L0 and
    ''' leaves SD1 partly updated.
    ''' </summary>
    Public Sub statistique_descriptive()
        On Error GoTo L0
        If don.Tableau IsNot Nothing Then
            Dim i As Integer
            Dim V(don.Tableau.Count - 1) As Double
            ' Allows at most 21 classes, indexes 0 to 20. ReDim also zeroes the counts left by the
            ' previous run.
            ReDim SD1.His(20)
            With SD1
                Dim MyStat(don.Tableau.Count - 1) As Double
                MyStat(0) = don.Tableau(0)
                For i = 1 To don.Tableau.Count - 1
                    MyStat(i) = don.Tableau(i)
                Next

                ' A single value takes itself as the mean and zero as sigma, without calling the
                ' sample estimators.
                If don.Tableau.Count = 1 Then
                    .Moy = don.Tableau(0)
                    .sig = 0
                Else
                    .Moy = don.Tableau.PopulationMean.Value
                    .sig = Math_Stat_C.Function_stat.STD(don.Tableau)
                End If
                .nb_valeur = don.Tableau.Count
                ' Skewness is m3/m2^1.5 and kurtosis is m4/m2², both from the sample's central
                ' moments. Kurtosis is not reduced by 3, so a normal sample gives values near 3.
                .skewness = don.Tableau.CentralMoment(3) / (don.Tableau.CentralMoment(2) ^ 3) ^ 0.5
                .Kurtosis = don.Tableau.CentralMoment(4) / (don.Tableau.CentralMoment(2)) ^ 2

                If .nb_valeur > 1 Then
                    ' Student's T distribution for number of degrees of freedom.
                    Dim distribution As TDistribution = New TDistribution(.nb_valeur - 1)
                    ' Chi2 distribution for number of degrees of freedom.
                    Dim distribution2 As ChiSquareDistribution = New ChiSquareDistribution(.nb_valeur - 1)
                    ' Two-sided 95 % interval for the mean: Moy ± t(0.975, n - 1)·sig/√n. Example:
                    ' n = 10, Moy = 5, sig = 1 and t ≈ 2.262 give 4.285 to 5.715.
                    .MoyMin = .Moy - distribution.InverseDistributionFunction(0.975) * .sig / .nb_valeur ^ 0.5
                    .MoyMax = .Moy + distribution.InverseDistributionFunction(0.975) * .sig / .nb_valeur ^ 0.5
                    '***
                    .SigMin = .sig * (((.nb_valeur - 1) / distribution2.InverseDistributionFunction(0.975)) ^ 0.5)
                    ' Chi-square interval for sigma: sig·√((n - 1)/χ²(p)). The 0.975 quantile
                    ' gives the lower bound on the line before and 0.025 gives the upper bound.
                    ' Example: n = 10, sig = 1 and quantiles 19.02 and 2.70 give 0.688 and 1.826.
                    .sigMax = .sig * (((.nb_valeur - 1) / distribution2.InverseDistributionFunction(0.025)) ^ 0.5)
                End If
                ' sigma_ct runs again so that Sigi and ddl_sigi match the current data. When ech
                ' is set, it also replaces Tableau.
                sigma_ct()


                ' Applies the same chi-square bounds to Sigi with ddl_sigi degrees of freedom. The
                ' step is skipped when either is zero, which leaves the earlier bounds in place.
                If .Sigi > 0 And .ddl_sigi > 0 Then
                    Dim Sigidistribution2 As ChiSquareDistribution = New ChiSquareDistribution(.ddl_sigi)
                    .SigiMin = .Sigi * ((.ddl_sigi / Sigidistribution2.InverseDistributionFunction(0.975)) ^ 0.5)
                    .SigiMax = .Sigi * ((.ddl_sigi / Sigidistribution2.InverseDistributionFunction(0.025)) ^ 0.5)
                    If .Sigi > 0 Then
                        ' Divides Cp by √(ddl/χ²(0.05)). That one-sided quantile lies below ddl,
                        ' so for a positive Cp the result is smaller than Cp.
                        .MinCp = .Cp / ((.ddl_sigi / Sigidistribution2.InverseDistributionFunction(0.05)) ^ 0.5)
                    End If
                End If
                .Min = don.Tableau.Min()
                .Max = don.Tableau.Max()
                .Q2 = don.Tableau.Median
                If .nb_valeur > 1 Then
                    ' Meta.Numerics returns the interquartile range as an interval whose endpoints
                    ' are Q1 and Q3. With one value, all three quartiles equal the median.
                    Dim interquartile As Meta.Numerics.Interval = don.Tableau.InterquartileRange
                    .Q1 = interquartile.LeftEndpoint
                    .Q3 = interquartile.RightEndpoint
                Else
                    .Q1 = .Q2 : .Q3 = .Q2
                End If
                ' V is a sorted copy used to find the resolution, the smallest step between
                ' distinct values.
                MyStat.CopyTo(V, 0)
                Array.Sort(V)
                .résolution = Double.MaxValue ' minimum.

                Dim j, n As Integer, val_min As Double
                Dim y() As Double
                n = 1
                ' Makes five passes. Each pass replaces V with the nonzero gaps between
                ' neighbours, rounded to 8 decimals to drop floating noise, pads the tail with the
                ' last gap, re-sorts and keeps the smallest gap. Example: 1.0, 1.2, 1.4, 1.8 gives
                ' gaps 0.2, 0.2, 0.4, so résolution = 0.2. Later passes take gaps between gaps and
                ' lower it only if those are smaller. If no gap is nonzero, V stays as it was and
                ' V(0) is its smallest element.
                While n <= 5
                    j = 0
                    For i = 0 To don.Tableau.Count - 2
                        If Math.Abs(V(i + 1) - V(i)) <> 0 Then
                            V(j) = Math.Round(Math.Abs(V(i + 1) - V(i)), 8)
                            j += 1
                        End If
                    Next
                    For i = j To don.Tableau.Count - 1
                        If j > 0 Then V(i) = V(j - 1)
                    Next
                    Array.Sort(V)
                    .résolution = Math.Min(.résolution, V(0))
                    n += 1
                End While

                ' The 1e-8 floor keeps the class width positive, so the class loop below always
                ' advances.
                .résolution = Math.Max(.résolution, 0.00000001)
                ' √n is converted to Integer by rounding (n = 30 gives 5) and capped at 15. It
                ' only sets the target width, because the actual class count is rebuilt below.
                .nb_classe = Math.Sqrt(.nb_valeur)
                If .nb_classe > 15 Then .nb_classe = 15
                Dim val1 As Double
                Dim t As Double
                If .résolution <> 0 Then
                    ' The width is a whole multiple of the resolution, so class edges fall between
                    ' possible measured values. When rounding gives 0, the width is one resolution
                    ' step.
                    val1 = Math.Round((.Max - .Min) / .nb_classe / .résolution)
                    If val1 > 0 Then
                        .Largeur = .résolution * val1
                    Else
                        .Largeur = .résolution
                    End If
                Else
                    .Largeur = (.Max - .Min) / 20
                End If
                Array.Clear(.His, 0, 20)

                .nb_classe = 0


                ' The first class starts half a resolution step below Min, and each centre lies
                ' one Largeur further. Classes are added until one ends above Max or 21 exist.
                ' Example: Min 10.0, Max 10.6, résolution 0.1 and n = 25 give 5 target classes and
                ' width 0.1, so there are 7 classes centred 10.0 to 10.6.
                t = .Min - .résolution / 2

                Do
                    val1 = t + .Largeur / 2 + .Largeur * (.nb_classe)
                    .His(.nb_classe).Milieu = val1
                    .nb_classe += 1
                Loop Until (.His(.nb_classe - 1).Milieu + .Largeur / 2) > .Max Or .nb_classe = 21
                Dim xmin, xmax As Double
                Dim nb As Integer

                ' Each value is counted in the class whose interval [centre - w/2, centre + w/2)
                ' contains it. When the 21-class cap is hit, values past the last class are not
                ' counted.
                For i = 0 To .nb_valeur - 1
                    val1 = don.Tableau(i)
                    For j = 0 To (.nb_classe - 1)

                        xmin = .His(j).Milieu - .Largeur / 2
                        xmax = .His(j).Milieu + .Largeur / 2
                        If val1 >= xmin And val1 < xmax Then

                            .His(j).Nb = .His(j).Nb + 1

                        End If

                    Next

                Next
                ' The Dixon result and the two ratio fields passed to it feed the Dixon rows of
                ' the grid. Grubb writes its limits and the counts beyond them into SD1.
                .Test_Dixon = Dixon(don.Tableau.ToArray, .Dixon_théo, .Dixon_Observ)

                .Test_Grubb = Grubb(don.Tableau.ToArray, .MinGR, .maxGR, .nbMaxGR, .nbMinGR)
            End With
        End If


L0:

    End Sub
    ''' <summary>
    ''' Chi-square goodness of fit of the histogram to a normal law with Moy and sig, stored in
    ''' p_khi2. The result is Double.MinValue when there are too few classes. Expected probabilities
    ''' come from the normal CDF at each class's upper edge, and the first and last classes absorb
    ''' the tails so the probabilities sum to 1.
    ''' </summary>
    Public Sub test_Chi2()

        Dim loi_ech As Double
        Dim P_theo As Double
        Dim P_Ech As Double
        Dim i As Integer
        With SD1
            If .nb_classe > 3 Then
                Dim z As Boolean
                Dim s As Double
                Dim d As Double
                Dim k As Double
                Dim pas As Double
                Dim minclasse As Double
                pas = 0.1
                i = 0
                ' p and N are local copies, so the merging below leaves His unchanged for the
                ' chart.
                Dim p(.nb_classe - 1) As Double
                Dim N(.nb_classe - 1) As Integer
                Dim z2 As Boolean
                For i = 0 To .nb_classe - 1
                    N(i) = .His(i).Nb
                Next
                loi_ech = .His(0).Milieu + (.Largeur / 2)
                p(0) = LoiNormalecum((loi_ech - .Moy) / .sig)
                P_Ech = p(0)
                For i = 1 To .nb_classe - 2
                    loi_ech = .His(i).Milieu + (.Largeur / 2)
                    P_theo = LoiNormalecum((loi_ech - .Moy) / .sig)
                    p(i) = P_theo - P_Ech
                    P_Ech = P_theo
                Next
                p(.nb_classe - 1) = 1 - P_Ech
                s = 0
                d = (.nb_classe - 1)
                z2 = False
                i = 0
                ' Merges from the left. While a class expects fewer than one value, its count and
                ' probability move into the next class and s counts the merged classes. It stops
                ' at the first adequate class or at half the classes. Example: with n = 20, p(0) =
                ' 0.03 expects 0.6 values and is merged.
                While z2 = False
                    If p(i) * .nb_valeur < 1 Then
                        N(i + 1) = N(i + 1) + N(i)
                        N(i) = 0
                        s += 1
                        p(i + 1) += p(i)
                    Else
                        z2 = True
                    End If
                    If i >= Int(.nb_classe / 2) Then z2 = True
                    i += 1
                End While
                z2 = False
                i = .nb_classe - 1
                ' Merges the same way from the right into the previous class. d, the index of the
                ' last kept class, drops by one per merge.
                While z2 = False
                    If p(i) * .nb_valeur < 1 Then
                        N(i - 1) = N(i - 1) + N(i)
                        N(i) = 0
                        p(i - 1) = p(i - 1) + p(i)
                        d -= 1
                    Else
                        z2 = True
                    End If
                    If i <= Int(.nb_classe / 2) Then z2 = True
                    i -= 1
                End While
                ' At least four classes must remain. Probabilities are recomputed from the CDF,
                ' the first kept class taking the whole left tail and the last the right tail.
                ' Each class adds (expected - observed)²/expected.
                If d - s > 2 Then
                    loi_ech = .His(s).Milieu + (.Largeur / 2)
                    P_theo = LoiNormalecum((loi_ech - .Moy) / .sig)
                    P_Ech = P_theo
                    .khi2 = ((P_theo * .nb_valeur - N(s)) ^ 2) / (P_theo * .nb_valeur)
                    For i = s + 1 To d - 1
                        loi_ech = .His(i).Milieu + (.Largeur / 2)
                        P_theo = LoiNormalecum((loi_ech - .Moy) / .sig)
                        .khi2 += (((P_theo - P_Ech) * .nb_valeur - N(i)) ^ 2) / ((P_theo - P_Ech) * .nb_valeur)
                        P_Ech = P_theo
                    Next
                    .khi2 += (((1 - P_Ech) * .nb_valeur - N(d)) ^ 2) / ((1 - P_Ech) * .nb_valeur)
                    ' Degrees of freedom are the kept classes minus 1, minus 2 for the estimated
                    ' mean and sigma, and p is the upper tail. Example: keeping classes 1 to 6
                    ' gives 6 - 3 = 3.
                    .p_khi2 = 1 - khi2(.khi2, CInt(d - s + 1) - 3)
                Else
                    .p_khi2 = Double.MinValue
                End If

            Else
                .p_khi2 = Double.MinValue
            End If
        End With
    End Sub
    ''' <summary>
    ''' Draws three aligned chart areas: the histogram with a fitted normal curve and mean line,
    ''' jittered points with a box plot, and a normal probability plot. It then runs test_Chi2 and
    ''' writes the grid. It reads classes and moments from SD1 and stores the Anderson p value and
    ''' the ±3σ values there. An error jumps to L2.
    ''' </summary>
    Public Sub trace()

        On Error GoTo L2
        Dim MyHisto As New Sample
        If don.Tableau Is Nothing Or don.Tableau.Count = 0 Then
            chart1.Series.Clear()
            chart1.Legends.Clear()
            chart1.Titles.Clear()
            chart1.ChartAreas.Clear()
            init_tableau_resultat()
        Else
            ' A blank title becomes " - ", so the chart title is never empty.
            If don.Titre = "" Then
                don.Titre = " - "
            End If

            Dim Nom_serie As String
            chart1.PaletteCustomColors = design_graph.palette_color
            Dim titre As Title
            titre = New Title(don.Titre)
            chart1.Series.Clear()
            chart1.Legends.Clear()
            chart1.Titles.Clear()
            chart1.ChartAreas.Clear()
            titre.Name = "TITLE_NAME"
            titre.Font = New Drawing.Font(design_graph.font, 15, Drawing.FontStyle.Italic Or Drawing.FontStyle.Bold)
            chart1.Titles.Add(titre)
            chart1.Legends.Add("legend")

            chart1.Legends(0).LegendStyle = LegendStyle.Row
            ' ElementPosition values are percentages of the chart. The legend takes the top 4 %,
            ' the histogram 8–58 %, the box plot 57–62 % and the probability plot 64–96 %.
            chart1.Legends(0).Position = New ElementPosition(1, 1, 97, 4)
            chart1.Legends(0).BackColor = Color.Transparent
            Dim t As New Font(design_graph.font, 10, FontStyle.Bold)
            chart1.Legends(0).Font = t

            Dim maxVal As Integer = Integer.MinValue
            chart1.ChartAreas.Add("Histo")
            chart1.ChartAreas("Histo").Position = New ElementPosition(1, 8, 97, 50)
            ' The histogram series uses the caller's name. Series added later with fixed names get
            ' a "1" appended when they would clash with it, because series names in a chart must
            ' be unique.
            Nom_serie = don.Nom
            chart1.Series.Add(Nom_serie)
            chart1.Series.Item(Nom_serie).ChartArea = "Histo"
            chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Column
            chart1.Series.Item(Nom_serie).Color = design_graph.getColor(0)

            Dim i, z, Card, var1, var2, max1, min1, val0, val1 As Double
            ' maxVal tracks the tallest bar, which sets the height of the mean line.
            For i = 0 To SD1.nb_classe - 1
                chart1.Series.Item(Nom_serie).Points.AddXY(SD1.His(i).Milieu, SD1.His(i).Nb)
                maxVal = Math.Max(maxVal, SD1.His(i).Nb)

            Next
            Nom_serie = "G"
            If don.Nom = "G" Then
                Nom_serie = "G1"
            End If
            chart1.Series.Add(Nom_serie)
            chart1.Series.Item(Nom_serie).ChartArea = "Histo"
            chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Line
            chart1.Series.Item(Nom_serie).BorderWidth = 3
            chart1.Series.Item(Nom_serie).Color = design_graph.getColor(1)
            chart1.Series.Item(Nom_serie).IsVisibleInLegend = False
            ' The fitted curve, box plot and probability plot need a nonzero sigma. Without one,
            ' only the bars remain and the grid is reset.
            If SD1.sig >= 0.0000000001 Then

                val0 = -SD1.Largeur / 2 / SD1.sig
                val1 = LoiNormalecum(val0)

                Anderson(don.Tableau, z)
                ' Card is the expected count of a class of width Largeur centred on the mean,
                ' n·P(|Z| < w/2σ). Dividing by the density at the mean makes the curve pass
                ' through that count there. Example: w = σ and n = 100 give 100·(1 - 2·0.3085) ≈
                ' 38.3.
                Card = (1 - 2 * val1) * SD1.nb_valeur
                Dim moy1 = loi_normale(SD1.Moy, SD1.Moy, SD1.sig)
                Card /= moy1
                ' Plots 31 points from Moy - 3σ to Moy + 3σ in steps of σ/5. i is a Double, so the
                ' loop accepts the fractional step.
                For i = SD1.Moy - 3 * SD1.sig To SD1.Moy + 3 * SD1.sig Step SD1.sig / 5
                    max1 = loi_normale(i, SD1.Moy, SD1.sig)
                    max1 = Card * max1
                    chart1.Series.Item(Nom_serie).Points.AddXY(i, max1)
                Next

                ' z, as left by the Anderson call, becomes the p value shown in the grid and in
                ' the annotation.
                SD1.p_value_anderson = z

                Nom_serie = "M"
                If don.Nom = "M" Then
                    Nom_serie = "M1"
                End If
                chart1.Series.Add(Nom_serie)
                chart1.Series.Item(Nom_serie).ChartArea = "Histo"
                chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Line
                chart1.Series.Item(Nom_serie).BorderWidth = 3
                chart1.Series.Item(Nom_serie).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.DashDotDot
                chart1.Series.Item(Nom_serie).Color = design_graph.getColor(1)
                ' The vertical mean line runs from 0 to one above the tallest bar.
                chart1.Series.Item(Nom_serie).Points.AddXY(SD1.Moy, 0)
                chart1.Series.Item(Nom_serie).Points.AddXY(SD1.Moy, maxVal + 1)
                chart1.Series.Item(Nom_serie).IsVisibleInLegend = False

                min1 = Double.MaxValue
                max1 = Double.MinValue
                ' The x range covers the data, ±3σ and half a class beyond the extremes, plus 10 %
                ' padding on each side. The other two areas copy it. Example: a span of 9.7 to
                ' 10.9 gives an axis of 9.58 to 11.02.
                min1 = Math.Min(min1, SD1.Min)
                min1 = Math.Min(min1, SD1.Moy - 3 * SD1.sig)
                min1 = Math.Min(min1, don.Tableau.Minimum - SD1.Largeur / 2)
                max1 = Math.Max(max1, SD1.Max)
                max1 = Math.Max(max1, SD1.Moy + 3 * SD1.sig)
                max1 = Math.Max(max1, don.Tableau.Maximum + SD1.Largeur / 2)
                chart1.ChartAreas("Histo").AxisX.Minimum = min1 - 0.1 * (max1 - min1)
                chart1.ChartAreas("Histo").AxisX.Maximum = max1 + 0.1 * (max1 - min1)

                chart1.ChartAreas("Histo").AxisX.LabelStyle.Format = "#.###"
                chart1.ChartAreas("Histo").AxisY.LabelStyle.Format = "00"
                chart1.ChartAreas("Histo").AxisY.MajorGrid.LineColor = design_graph.gris3
                chart1.ChartAreas("Histo").AxisX.MajorGrid.Enabled = False
                chart1.ChartAreas("Histo").AxisY.Minimum = 0

                chart1.ChartAreas.Add("Moustache")
                chart1.ChartAreas("Moustache").Position = New ElementPosition(1, 57, 97, 5)
                chart1.ChartAreas("Moustache").AxisY.Enabled = DataVisualization.Charting.AxisEnabled.False
                chart1.ChartAreas("Moustache").AxisX.Enabled = DataVisualization.Charting.AxisEnabled.False

                chart1.ChartAreas("Moustache").AxisX.Minimum = chart1.ChartAreas("Histo").AxisX.Minimum
                chart1.ChartAreas("Moustache").AxisX.Maximum = chart1.ChartAreas("Histo").AxisX.Maximum
                ' Aligning with Histo makes the three areas share one horizontal scale.
                chart1.ChartAreas("Moustache").AlignWithChartArea = "Histo"

                If don.Tableau IsNot Nothing Then
                    Dim TT_inf, TT_sup, Ntol As Double
                    Ntol = don.Tableau.Count
                    Dim v((Ntol) - 1) As Double
                    For i = 0 To don.Tableau.Count - 1
                        v(i) = don.Tableau(i)
                    Next
                    Dim Min_GR, max_GR As Double
                    Dim NbMin_GR, NbMax_GR As Integer
                    ' Grubb needs at least 3 values. With fewer, Min_GR and max_GR keep their
                    ' default of 0.
                    If Ntol > 2 Then
                        Grubb(v, Min_GR, max_GR, NbMax_GR, NbMin_GR)
                    End If
                    ' The vertical jitter spread grows with n up to 0.15 at 20 values (n = 10
                    ' gives 0.075), spreading out points with equal values.
                    val0 = Math.Min(0.15 * don.Tableau.Count / 20, 0.15)
                    Nom_serie = "points"
                    If don.Nom = "points" Then
                        Nom_serie = "points1"
                    End If

                    chart1.Series.Add(Nom_serie)
                    chart1.Series(Nom_serie).ChartArea = "Moustache"
                    chart1.Series(Nom_serie).IsVisibleInLegend = False
                    chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Point

                    ' Offsets are random, so the points move on each redraw.
                    Dim loi_dispersion As Accord.Statistics.Distributions.Univariate.NormalDistribution = New Accord.Statistics.Distributions.Univariate.NormalDistribution(0, val0)
                    For i = 0 To don.Tableau.Count - 1
                        var1 = loi_dispersion.Generate()
                        chart1.Series.Item(Nom_serie).Points.AddXY(v(i), var1)
                        ' Values outside the Grubbs limits take the warning colour.
                        If v(i) > max_GR Or v(i) < Min_GR Then
                            chart1.Series.Item(Nom_serie).Points.Item(chart1.Series.Item(Nom_serie).Points.Count - 1).Color = design_graph.warningCol
                        Else
                            chart1.Series.Item(Nom_serie).Points.Item(chart1.Series.Item(Nom_serie).Points.Count - 1).Color = design_graph.getColor(4)
                        End If
                    Next

                    chart1.Series.Item(Nom_serie).MarkerSize = 8
                    chart1.Series.Item(Nom_serie).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
                    Nom_serie = "boite"
                    If don.Nom = "boite" Then
                        Nom_serie = "boite1"
                    End If
                    chart1.Series.Add(Nom_serie)
                    chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    chart1.Series.Item(Nom_serie).ChartArea = "Moustache"

                    ' One polyline draws the box between heights -0.5 and 0.5. It goes up the
                    ' median bar, along the top to Q1, down the Q1 side, across the bottom, up the
                    ' Q3 side and back along the top to the median.
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.Median, -0.5)
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.Median, 0.5)
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.25), 0.5)
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.25), -0.5)
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.75), -0.5)
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.75), 0.5)
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.5), 0.5)

                    chart1.Series.Item(Nom_serie).MarkerSize = 8
                    chart1.Series.Item(Nom_serie).MarkerStyle = DataVisualization.Charting.MarkerStyle.None
                    chart1.Series.Item(Nom_serie).Color = design_graph.gris3
                    chart1.Series.Item(Nom_serie).BorderWidth = 3
                    chart1.Series(Nom_serie).IsVisibleInLegend = False
                    Dim val_min1, val_max1 As Double
                    val_max1 = don.Tableau.InverseLeftProbability(0.75)
                    val_min1 = don.Tableau.InverseLeftProbability(0.25)
                    ' Each whisker ends at the farthest value within 1.5 interquartile ranges of
                    ' the box. Both start at the quartiles, so a whisker has zero length when
                    ' nothing lies beyond. Example: Q1 = 2 and Q3 = 4 put the fences at -1 and 7.
                    For Each val As Double In don.Tableau
                        If val <= don.Tableau.InverseLeftProbability(0.75) + 1.5 * (don.Tableau.InverseLeftProbability(0.75) - don.Tableau.InverseLeftProbability(0.25)) Then
                            val_max1 = Math.Max(val, val_max1)
                        End If
                        If val >= don.Tableau.InverseLeftProbability(0.25) - 1.5 * (don.Tableau.InverseLeftProbability(0.75) - don.Tableau.InverseLeftProbability(0.25)) Then
                            val_min1 = Math.Min(val, val_min1)
                        End If
                    Next
                    Nom_serie = "MH"
                    If don.Nom = "MH" Then
                        Nom_serie = "MH1"
                    End If
                    chart1.Series.Add(Nom_serie)
                    chart1.Series.Item(Nom_serie).ChartArea = "Moustache"
                    chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    ' The upper whisker runs at height 0 from Q3 to val_max1, and the lower one
                    ' below mirrors it from Q1.
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.75), 0)
                    chart1.Series(Nom_serie).Points.AddXY(val_max1, 0)
                    chart1.Series.Item(Nom_serie).MarkerStyle = DataVisualization.Charting.MarkerStyle.None
                    chart1.Series.Item(Nom_serie).Color = design_graph.gris3
                    chart1.Series.Item(Nom_serie).BorderWidth = 3
                    chart1.Series(Nom_serie).IsVisibleInLegend = False
                    Nom_serie = "MB"
                    If don.Nom = "MB" Then
                        Nom_serie = "MB1"
                    End If
                    chart1.Series.Add(Nom_serie)
                    chart1.Series.Item(Nom_serie).ChartArea = "Moustache"
                    chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    chart1.Series(Nom_serie).Points.AddXY(don.Tableau.InverseLeftProbability(0.25), 0)
                    chart1.Series(Nom_serie).Points.AddXY(val_min1, 0)
                    chart1.Series.Item(Nom_serie).MarkerSize = 8
                    chart1.Series.Item(Nom_serie).MarkerStyle = DataVisualization.Charting.MarkerStyle.None
                    chart1.Series.Item(Nom_serie).Color = design_graph.gris3
                    chart1.Series.Item(Nom_serie).BorderWidth = 3
                    chart1.Series(Nom_serie).IsVisibleInLegend = False

                    ' The probability plot lies below the box plot and shares its x range, with no
                    ' x labels of its own.
                    chart1.ChartAreas.Add("Proba")
                    chart1.ChartAreas("Proba").Position = New ElementPosition(1, 64, 97, 32)
                    chart1.ChartAreas("Proba").AxisX.Minimum = chart1.ChartAreas("Histo").AxisX.Minimum
                    chart1.ChartAreas("Proba").AxisX.Maximum = chart1.ChartAreas("Histo").AxisX.Maximum
                    chart1.ChartAreas("Proba").AlignWithChartArea = "Histo"
                    chart1.ChartAreas("Proba").AxisX.LabelStyle.Enabled = False
                    chart1.ChartAreas("Proba").AxisX.MajorGrid.Enabled = False
                    chart1.ChartAreas("Proba").AxisY.MajorGrid.Enabled = False

                    Nom_serie = "PN"
                    If don.Nom = "PN" Then
                        Nom_serie = "PN1"
                    End If
                    chart1.Series.Add(Nom_serie)
                    chart1.Series.Item(Nom_serie).ChartArea = "Proba"
                    chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Point
                    chart1.Series.Item(Nom_serie).BorderWidth = 3
                    chart1.Series.Item(Nom_serie).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
                    chart1.Series.Item(Nom_serie).MarkerSize = 8
                    chart1.Series.Item(Nom_serie).Color = design_graph.getColor(0)
                    chart1.Series(Nom_serie).IsVisibleInLegend = False
                    Dim SampY As New Sample
                    Dim sampy2 As New Sample
                    Dim v2((Ntol) - 1) As Double

                    ' Plots sorted values against normal quantiles from the sample mean and STD,
                    ' at plotting positions (i + 0.5)/n. For n = 4 these are 0.125, 0.375, 0.625
                    ' and 0.875. A normal sample lies near the y = x line drawn next.
                    For i = 0 To don.Tableau.Count - 1
                        v2(i) = don.Tableau(i)
                    Next

                    Array.Sort(v2)
                    Dim loi_normale_ech As Meta.Numerics.Statistics.Distributions.NormalDistribution = New Meta.Numerics.Statistics.Distributions.NormalDistribution(don.Tableau.PopulationMean.Value, STD(don.Tableau))
                    For i = 0 To don.Tableau.Count - 1
                        var2 = (i + 0.5) / don.Tableau.Count
                        var2 = loi_normale_ech.InverseLeftProbability(var2)
                        sampy2.Add(var2)
                        SampY.Add(v2(i))
                        chart1.Series.Item(Nom_serie).Points.AddXY(v2(i), var2)
                    Next
                    ' Mean ± 3 STD are stored as the extreme quantiles of a normal law.
                    SD1.Q99865 = don.Tableau.PopulationMean.Value + 3 * STD(don.Tableau)
                    SD1.Q0013499 = don.Tableau.PopulationMean.Value - 3 * STD(don.Tableau)

                    Nom_serie = "ligne"
                    If don.Nom = "ligne" Then
                        Nom_serie = "ligne1"
                    End If
                    chart1.Series.Add(Nom_serie)
                    chart1.Series.Item(Nom_serie).ChartArea = "Proba"
                    chart1.Series.Item(Nom_serie).ChartType = DataVisualization.Charting.SeriesChartType.Line
                    chart1.Series.Item(Nom_serie).BorderWidth = 2
                    chart1.Series(Nom_serie).IsVisibleInLegend = False
                    chart1.Series.Item(Nom_serie).Color = design_graph.warningCol
                    ' The y = x reference line spans the smallest to largest of both value sets,
                    ' and the y axis is fixed to the same range.
                    min1 = Math.Min(SampY.Minimum, sampy2.Minimum)
                    chart1.Series(Nom_serie).Points.AddXY(min1, min1)
                    chart1.ChartAreas("Proba").AxisY.Minimum = min1
                    max1 = Math.Max(SampY.Maximum, sampy2.Maximum)
                    chart1.Series(Nom_serie).Points.AddXY(max1, max1)

                    chart1.ChartAreas("Proba").AxisY.Maximum = max1
                    chart1.ChartAreas("Proba").AxisY.LabelStyle.Enabled = False
                    ' test_Chi2 runs here, after the classes exist and before the grid reads
                    ' p_khi2.
                    test_Chi2()

                    ecrit_tableau_resultat()
                    Dim annot As New System.Windows.Forms.DataVisualization.Charting.RectangleAnnotation
                    ' The tooltip text depends on whether the Anderson p value exceeds 0.05.
                    If z > 0.05 Then
                        annot.ToolTip = RM.GetString("String01")
                    Else
                        annot.ToolTip = RM.GetString("String02")
                    End If
                    annot.BackColor = Color.White
                    annot.Alignment = ContentAlignment.MiddleLeft
                    annot.LineColor = Color.Transparent
                    annot.Width = 15
                    ' Position and width are in percent of the chart, which places the p value at
                    ' the top left of the probability area.
                    annot.X = 13
                    annot.Y = 65
                    chart1.Annotations.Add(annot)
                    annot.Text = "p value = " & z.ToString("0.000")
                    annot.ClipToChartArea = "Proba"
                End If
            Else
                init_tableau_resultat()
            End If
        End If
L2:
    End Sub

    ''' <summary>
    ''' Blends an RGB colour with white: each channel becomes alpha·c + (1 - alpha)·255, rounded by
    ''' CShort. Example: alpha 0.5 turns (0, 250, 150) into (128, 252, 202).
    ''' </summary>
    Public Sub couleuralpha(ByVal alpha As Double, ByRef R As Short, ByRef G As Short, ByRef B As Short)
        R = CShort(alpha * R + (1 - alpha) * 255)
        G = CShort(alpha * G + (1 - alpha) * 255)
        B = CShort(alpha * B + (1 - alpha) * 255)
    End Sub
    ''' <summary>
    ''' Writes SD1 into the grid laid out by init_tableau_resultat. Rows 1–7 get the count, median,
    ''' mean and sigmas with their bounds, and rows 9–18 get the normality and outlier results.
    ''' Verdict cells take the ok or warning colour. An error jumps to L0.
    ''' </summary>
    Public Sub ecrit_tableau_resultat()

        Dim okCol, warningCol As Color
        On Error GoTo L0
        Dim val As String
        Dim valn As Byte = 0, valm As Byte = 250, valp As Byte = 150
        couleuralpha(0.5, valn, valm, valp)
        okCol = Color.FromArgb(CInt(valn), CInt(valm), CInt(valp))
        valn = 200
        valm = 0
        valp = 0
        couleuralpha(0.4, valn, valm, valp)
        warningCol = Color.FromArgb(CInt(valn), CInt(valm), CInt(valp))
        ' The colours applied to cells come from design_graph and replace the blended values
        ' above.
        okCol = design_graph.okCol
        warningCol = design_graph.warningCol
        With SD1

            DataGridView1.Item(1, 1).Value = don.Tableau.Count
            '********Médiane et moyenne
            val = Format(don.Tableau.Median, "0.0000")
            DataGridView1.Item(1, 2).Value = val
            val = Format(.Moy, "0.0000")
            DataGridView1.Item(1, 3).Value = val
            val = Format(.MoyMin, "0.0000")
            DataGridView1.Item(2, 3).Value = val
            val = Format(.MoyMax, "0.0000")
            DataGridView1.Item(3, 3).Value = val
            '********Ecart-type et ecart-type intra
            val = Format(.sig, "0.0000")
            DataGridView1.Item(1, 4).Value = val
            val = Format(.SigMin, "0.0000")
            DataGridView1.Item(2, 4).Value = val
            val = Format(.sigMax, "0.0000")
            DataGridView1.Item(3, 4).Value = val
            val = Format(.Sigi, "0.0000")
            DataGridView1.Item(1, 5).Value = val
            val = Format(.SigiMin, "0.0000")
            DataGridView1.Item(2, 5).Value = val
            val = Format(.SigiMax, "0.0000")
            DataGridView1.Item(3, 5).Value = val
            '******long-terme-court terme
            val = Format(.sig * 6, "0.0000")
            DataGridView1.Item(1, 7).Value = val
            '******Min et max
            val = Format(.Min, "0.0000")
            DataGridView1.Item(2, 7).Value = val
            val = Format(.Max, "0.0000")
            DataGridView1.Item(3, 7).Value = val
            ' Normality cells are blanked first, so a verdict skipped below does not show the
            ' previous run.
            val = ""

            DataGridView1.Item(1, 9).Value = val
            DataGridView1.Item(1, 10).Value = val
            DataGridView1.Item(2, 10).Value = val
            DataGridView1.Item(1, 11).Value = val
            DataGridView1.Item(2, 11).Value = val
            DataGridView1.Item(1, 12).Value = val
            DataGridView1.Item(2, 12).Value = val
            DataGridView1.Item(1, 13).Value = val
            DataGridView1.Item(2, 13).Value = val
            DataGridView1.Item(1, 14).Value = val
            DataGridView1.Item(2, 14).Value = val

            ' When the class width equals one resolution step, chi-square is presented as the
            ' criterion and only its verdict is written. Otherwise Anderson-Darling is presented
            ' and only its verdict is written.
            If .résolution = .Largeur Then
                DataGridView1.Item(1, 9).Value = "Chi²"
            Else
                DataGridView1.Item(1, 9).Value = "Anderson"
            End If
            ' test_Chi2 sets Double.MinValue when too few classes remain, and it shows as a blank.
            If .p_khi2 = Double.MinValue Then val = "" Else val = Format(.p_khi2, "0.000")

            DataGridView1.Item(1, 10).Value = val
            If .résolution = .Largeur Then
                Select Case .p_khi2
                    Case Double.MinValue : DataGridView1.Item(2, 10).Value = RM.GetString("String09")
                    Case Is <= 0.05 : DataGridView1.Item(2, 10).Value = "" & " " & RM.GetString("String10") : DataGridView1.Item(1, 10).Style.BackColor = warningCol
                    Case Else : DataGridView1.Item(2, 10).Value = "" & " " & RM.GetString("String11") : DataGridView1.Item(1, 10).Style.BackColor = okCol
                End Select
            End If
            '
            If .p_value_anderson <> Double.MinValue Then
                val = Format(.p_value_anderson, "0.000")

                DataGridView1.Item(1, 11).Value = val
                If .résolution <> .Largeur Then
                    Select Case .p_value_anderson

                        Case Is <= 0.05 : DataGridView1.Item(2, 11).Value = "" & " " & RM.GetString("String10") : DataGridView1.Item(1, 11).Style.BackColor = warningCol
                        Case Else : DataGridView1.Item(2, 11).Value = "" & " " & RM.GetString("String11") : DataGridView1.Item(1, 11).Style.BackColor = okCol
                    End Select
                End If
            Else
                DataGridView1.Item(2, 11).Value = "" & " " & RM.GetString("String10")
            End If

            val = Format(.skewness, "0.00")
            DataGridView1.Item(1, 12).Value = val
            Dim n As Integer
            Dim skew_alpha As Double
            n = don.Tableau.Count
            ' Skewness is judged by its magnitude against Skewness_alpha for n at 0.05.
            skew_alpha = Skewness_alpha(n, 0.05)
            If Math.Abs(.skewness) < skew_alpha Then

                DataGridView1.Item(2, 12).Value = RM.GetString("String12")
                DataGridView1.Item(1, 12).Style.BackColor = okCol
            Else
                DataGridView1.Item(2, 12).Value = RM.GetString("String13")
                DataGridView1.Item(1, 12).Style.BackColor = warningCol
            End If
            val = Format(.Kurtosis, "0.00")
            DataGridView1.Item(1, 13).Value = val
            ' Kurtosis is flagged below the Kurtosis_alpha limit at 0.05 or above the one at 0.95.
            Select Case .Kurtosis
                Case Is < Kurtosis_alpha(n, 0.05)
                    DataGridView1.Item(2, 13).Value = RM.GetString("String14")
                    DataGridView1.Item(1, 13).Style.BackColor = warningCol
                Case Is > Kurtosis_alpha(n, 0.95)
                    DataGridView1.Item(2, 13).Value = RM.GetString("String15")
                    DataGridView1.Item(1, 13).Style.BackColor = warningCol

                Case Else
                    DataGridView1.Item(2, 13).Value = ""
                    DataGridView1.Item(1, 13).Style.BackColor = okCol
            End Select
            ' The summary row warns when either outlier test flagged a value.
            If .Test_Grubb Or .Test_Dixon Then
                val = RM.GetString("String16")
                DataGridView1.Item(1, 14).Style.BackColor = warningCol
            Else
                val = RM.GetString("String17")
                DataGridView1.Item(1, 14).Style.BackColor = okCol
            End If
            If .Test_Grubb Then

                DataGridView1.Item(1, 15).Style.BackColor = warningCol
                DataGridView1.Item(1, 16).Style.BackColor = warningCol
            Else
                DataGridView1.Item(1, 15).Style.BackColor = okCol
                DataGridView1.Item(1, 16).Style.BackColor = okCol
            End If

            DataGridView1.Item(1, 14).Value = val
            ' The sentinels Grubb returns for fewer than 3 values display as blanks.
            If .MinGR = Double.MinValue Then val = "" Else val = Format(.MinGR, "0.0000")
            DataGridView1.Item(1, 15).Value = val
            If .maxGR = Double.MaxValue Then val = "" Else val = Format(.maxGR, "0.0000")
            DataGridView1.Item(1, 16).Value = val
            '***
            If .Test_Grubb Then
                DataGridView1.Item(2, 15).Value = .nbMinGR & " " & RM.GetString("String18")
                DataGridView1.Item(2, 16).Value = .nbMaxGR & " " & RM.GetString("String18")

            Else
                DataGridView1.Item(2, 15).Value = RM.GetString("String19")
                DataGridView1.Item(2, 16).Value = RM.GetString("String19")
            End If
            '************Dixon
            If .nb_valeur < 31 And .nb_valeur > 2 Then
                If .Test_Dixon Then
                    DataGridView1.Item(1, 17).Style.BackColor = warningCol
                    DataGridView1.Item(1, 18).Style.BackColor = warningCol
                Else
                    DataGridView1.Item(1, 17).Style.BackColor = okCol
                    DataGridView1.Item(1, 18).Style.BackColor = okCol
                End If
                val = Format(.Dixon_théo * 100, "0.00") & " %"
                DataGridView1.Item(1, 17).Value = val
                val = Format(.Dixon_Observ * 100, "0.00") & " %"
                DataGridView1.Item(1, 18).Value = val
                If .Test_Dixon Then
                    DataGridView1.Item(2, 18).Value = RM.GetString("String20")
                Else
                    DataGridView1.Item(2, 18).Value = RM.GetString("String19")
                End If

            End If
        End With
        DataGridView1.Refresh()
L0:


    End Sub
    ''' <summary>
    ''' Set once init_tableau_resultat reaches its end. affiche uses it to lay out the grid only on
    ''' first use.
    ''' </summary>
    Dim init_ok As Boolean = False
    ''' <summary>
    ''' Lays out the 4-column, 19-row grid: merged section headers in rows 0 and 8, localized row
    ''' names and tooltips in column 0, headers over the bound columns, fixed widths and blank value
    ''' cells. It is also called to clear results when there is nothing to show. An error jumps to
    ''' L0 before init_ok is set.
    ''' </summary>
    Public Sub init_tableau_resultat()

        On Error GoTo L0

        Dim val1 As String
        Dim Color1 As Drawing.Color
        Dim Color_OK, Color_Warn As Drawing.Color
        Color1 = System.Drawing.Color.FromArgb(153, 221, 218)
        Color_OK = design_graph.gris0
        Color1 = design_graph.gris2
        DataGridView1.BackgroundColor = System.Drawing.Color.White
        With DataGridView1
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .BorderStyle = BorderStyle.Fixed3D
            .AllowUserToAddRows = False
            .ColumnCount = 4
            .RowCount = 19
            .ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .ClearSelection()

            For j As Integer = 0 To .ColumnCount - 1
                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns(j).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            Next

            '
            '***************ligne d'entete entete**********************
            fusionne_cellule(0, 0, 3)
            '************Statistique Base
            DataGridView1.Item(0, 0).Value = RM.GetString("String21")
            DataGridView1.Item(0, 0).Style.BackColor = Color1
            DataGridView1.Item(0, 0).Style.ForeColor = System.Drawing.Color.White
            ' Every cell below the first header row is centred.
            For i = 1 To .RowCount - 1

                For j = 0 To 3
                    DataGridView1(j, i).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Next
            Next
            '***********même couleur que le fond des lignes *******************
            For i As Integer = 1 To DataGridView1.RowCount - 1

                DataGridView1.Item(0, i).Style.BackColor = Color_OK

            Next
            '******************noms des lignes **************************
            DataGridView1.Item(0, 1).Value = RM.GetString("String22")
            DataGridView1.Item(0, 1).ToolTipText = RM.GetString("String23")

            DataGridView1.Item(1, 1).ToolTipText = DataGridView1.Item(0, 1).ToolTipText

            DataGridView1.Item(0, 2).Value = RM.GetString("String24")
            DataGridView1.Item(0, 2).ToolTipText = RM.GetString("String25")

            DataGridView1.Item(1, 2).ToolTipText = DataGridView1.Item(0, 2).ToolTipText
            '
            DataGridView1.Item(0, 3).Value = RM.GetString("String26")
            '
            DataGridView1.Item(0, 4).Value = RM.GetString("String27")
            DataGridView1.Item(0, 4).ToolTipText = RM.GetString("String28")

            DataGridView1.Item(1, 4).ToolTipText = DataGridView1.Item(0, 4).ToolTipText

            DataGridView1.Item(0, 5).Value = RM.GetString("String29")
            DataGridView1.Item(0, 5).ToolTipText = RM.GetString("String30")

            DataGridView1.Item(1, 5).ToolTipText = DataGridView1.Item(0, 5).ToolTipText
            DataGridView1.Item(1, 6).ToolTipText = DataGridView1.Item(0, 6).ToolTipText

            DataGridView1.Item(0, 7).Value = RM.GetString("String33")
            DataGridView1.Item(0, 7).ToolTipText = RM.GetString("String34")


            DataGridView1.Item(1, 7).ToolTipText = DataGridView1.Item(0, 7).ToolTipText
            '
            '*************colonnes valeurs*******************************************
            '
            fusionne_cellule(2, 1, 1)
            ' Columns 2 and 3 of row 1 merge into one header over the bound columns.
            DataGridView1.Item(2, 1).Style.BackColor = Color1
            DataGridView1.Item(2, 1).Style.ForeColor = System.Drawing.Color.White

            DataGridView1.Item(2, 1).Value = RM.GetString("String35")
            DataGridView1.Item(2, 1).ToolTipText = RM.GetString("String36")

            DataGridView1.Item(3, 1).ToolTipText = DataGridView1.Item(2, 1).ToolTipText

            DataGridView1.Item(2, 2).Value = RM.GetString("String37")
            DataGridView1.Item(2, 2).Style.BackColor = Color_OK

            DataGridView1.Item(3, 2).Value = RM.GetString("String38")
            DataGridView1.Item(3, 2).Style.BackColor = Color_OK

            DataGridView1.Item(2, 6).Value = RM.GetString("String39")

            DataGridView1.Item(2, 6).Style.BackColor = Color_OK

            DataGridView1.Item(2, 6).ToolTipText = RM.GetString("String40")


            DataGridView1.Item(2, 7).ToolTipText = DataGridView1.Item(2, 6).ToolTipText
            DataGridView1.Item(3, 6).Value = RM.GetString("String41")

            DataGridView1.Item(3, 6).Style.BackColor = Color_OK
            DataGridView1.Item(3, 6).ToolTipText = RM.GetString("String42")
            DataGridView1.Item(3, 7).ToolTipText = DataGridView1.Item(3, 6).ToolTipText

            '***************Normalitié*****************

            fusionne_cellule(0, 8, 3)
            DataGridView1.Item(0, 8).Value = RM.GetString("String58")
            DataGridView1.Item(0, 8).Style.BackColor = Color1
            DataGridView1.Item(0, 8).Style.ForeColor = System.Drawing.Color.White

            '******************noms des lignes **************************
            .Item(0, 9).Value = RM.GetString("String59")
            .Item(0, 9).ToolTipText = RM.GetString("String60")

            .Item(0, 10).Value = "p chi²"
            .Item(0, 10).ToolTipText = RM.GetString("String61")

            .Item(0, 11).Value = "p Anderson Dar."
            .Item(0, 11).ToolTipText = RM.GetString("String62")
            .Item(0, 12).Value = "Skewness"
            .Item(0, 12).ToolTipText = RM.GetString("String63")
            .Item(0, 13).Value = "Kurtosis"
            .Item(0, 13).ToolTipText = RM.GetString("String64")
            .Item(0, 14).Value = RM.GetString("String65")
            .Item(0, 14).ToolTipText = RM.GetString("String66")
            .Item(0, 15).Value = "Min Grubbs"
            .Item(0, 15).ToolTipText = RM.GetString("String67")
            .Item(0, 16).Value = "Max Grubbs"
            .Item(0, 16).ToolTipText = RM.GetString("String68")
            .Item(0, 17).Value = RM.GetString("String69")
            .Item(0, 17).ToolTipText = RM.GetString("String70")

            .Item(0, 18).Value = RM.GetString("String71")
            .Item(0, 18).ToolTipText = RM.GetString("String72")

            fusionne_cellule(2, 9, 1)
            .Item(2, 9).Value = RM.GetString("String73")
            .Item(2, 9).Style.BackColor = design_graph.gris0
            ' Columns 2 and 3 of rows 10–18 are merged, so verdict texts can span both.
            For k = 10 To 18
                fusionne_cellule(2, k, 1)
                .Item(2, k).Style.BackColor = Color.White
                .Item(3, k).Style.BackColor = Color.White
            Next

            .Columns(0).Width = 100
            .Columns(1).Width = 65
            .Columns(2).Width = 70
            .Columns(3).Width = 70

            ' Value cells start blank, and ecrit_tableau_resultat fills them.
            val1 = ""
            DataGridView1.Item(1, 1).Value = val1
            DataGridView1.Item(1, 2).Value = val1
            DataGridView1.Item(1, 3).Value = val1
            DataGridView1.Item(1, 4).Value = val1
            DataGridView1.Item(1, 5).Value = val1
            DataGridView1.Item(1, 7).Value = val1
            DataGridView1.Item(2, 3).Value = val1
            DataGridView1.Item(2, 4).Value = val1
            DataGridView1.Item(2, 5).Value = val1
            DataGridView1.Item(2, 7).Value = val1
            DataGridView1.Item(3, 3).Value = val1
            DataGridView1.Item(3, 4).Value = val1
            DataGridView1.Item(3, 5).Value = val1
            DataGridView1.Item(3, 7).Value = val1
            DataGridView1.Item(1, 9).Value = val1
            DataGridView1.Item(1, 10).Value = val1
            DataGridView1.Item(2, 10).Value = val1
            DataGridView1.Item(1, 11).Value = val1
            DataGridView1.Item(2, 11).Value = val1
            DataGridView1.Item(1, 12).Value = val1
            DataGridView1.Item(2, 12).Value = val1
            DataGridView1.Item(1, 13).Value = val1
            DataGridView1.Item(2, 13).Value = val1

            DataGridView1.Item(1, 14).Value = val1
            DataGridView1.Item(2, 14).Value = val1
            DataGridView1.Item(1, 14).Value = val1
            DataGridView1.Item(2, 14).Value = val1
            DataGridView1.Item(1, 15).Value = val1
            DataGridView1.Item(2, 15).Value = val1
            DataGridView1.Item(1, 16).Value = val1
            DataGridView1.Item(2, 16).Value = val1
            DataGridView1.Item(1, 17).Value = val1
            DataGridView1.Item(2, 17).Value = val1
            DataGridView1.Item(1, 18).Value = val1
            DataGridView1.Item(2, 18).Value = val1
        End With
        init_ok = True
L0:
    End Sub

    ''' <summary>
    ''' Replaces cells col to col + nb of row lig with mergecell objects that all record the same
    ''' column span. nb counts the extra columns, so nb = 3 covers four. The parameters have no
    ''' type, so they are Object and the arithmetic is late-bound.
    ''' </summary>
    Sub fusionne_cellule(ByVal col, ByVal lig, ByVal nb)
        For i = col To col + nb
            DataGridView1.Rows(lig).Cells(i) = New mergecell()
            With DirectCast(DataGridView1.Rows(lig).Cells(i), mergecell)
                .LeftColumn = col
                .RightColumn = col + nb
            End With
        Next
    End Sub
    ''' <summary>
    ''' Maps x to a + b·ln(x - c), which is finite only for x &gt; c. Transforme_N_LN reverses it:
    ''' with a = 0, b = 1 and c = 0, e maps to 1 and back.
    ''' </summary>
    Public Function Transforme_LN_N(x As Double, a As Double, b As Double, c As Double) As Double
        Transforme_LN_N = a + b * Math.Log((x - c))
    End Function
    Public Function Transforme_N_LN(x As Double, a As Double, b As Double, c As Double) As Double
        Transforme_N_LN = Math.Exp((x - a) / b) + c
    End Function
    ''' <summary>
    ''' Iterative Grubbs test. Each pass removes every value farther than G·sigma from the mean and
    ''' recomputes on what remains. Passes repeat while values are removed from more than 3 values.
    ''' Returns True if any pass removed a value. The limits are the final mean ± G·sigma, and the
    ''' counts are of original values beyond them.
    ''' </summary>
    Public Shared Function Grubb(tableau() As Double, ByRef minGrubb As Double, ByRef maxGrubb As Double, ByRef nb_maxGR As Integer, ByRef nb_minGR As Integer) As Boolean

        ' With fewer than 3 values, the limits are sentinels, the counts are zero and the function
        ' returns False.
        If UBound(tableau) + 1 < 3 Then
            minGrubb = Double.MinValue
            maxGrubb = Double.MaxValue
            nb_maxGR = 0
            nb_minGR = 0
            Exit Function
        End If
        Dim fin As Boolean
        Dim sig As Double
        Dim q As Double
        Grubb = False
        Dim i As Integer, j As Integer
        Dim n As Double

        Dim MyStat = New Sample
        Dim MyTab_Grub = New Sample
        Dim tab_grub1(UBound(tableau) - LBound(tableau)) As Double
        Dim Tab_Test_Grubb(UBound(tableau) - LBound(tableau)) As Double
        Dim nbJ As Double
        Dim miju, L_Grubb As Double
        nbJ = UBound(tableau) - LBound(tableau) + 1

        For i = 1 To UBound(tableau) - LBound(tableau) + 1
            MyStat.Add(tableau(i - 1))
        Next
        sig = STD(MyStat)
        miju = MyStat.Average()
        tableau.CopyTo(tab_grub1, 0)
        Grubb = False
        ' When all values are equal, the limits sit at ±10 % of the mean and nothing is counted.
        If sig = 0 Then
            minGrubb = 0.9 * miju
            maxGrubb = 1.1 * miju
            nb_maxGR = 0
            nb_minGR = 0
            Exit Function

        End If
        Do
            fin = True
            j = 0
            ' Two-sided 5 % critical value: q is the t quantile at 0.05/(2n) with n - 2 degrees of
            ' freedom, and G = (n - 1)/√n·√(q²/(n - 2 + q²)). Example: n = 10 gives q ≈ 3.833 and
            ' G ≈ 2.290.
            q = Math.Abs(loiStudent_inverse(0.05 / (2 * nbJ), nbJ - 2))
            L_Grubb = (nbJ - 1) / nbJ ^ 0.5 * (q ^ 2 / (nbJ - 2 + q ^ 2)) ^ 0.5
            For i = 0 To (nbJ - 1)
                If Math.Abs(miju - MyStat(i)) < L_Grubb * sig Then
                    MyTab_Grub.Add(MyStat(i))
                    j += 1
                Else
                    ' Another pass happens only when a value was removed from more than 3 values.
                    If nbJ > 3 Then fin = False
                    Grubb = True
                End If
            Next

            MyStat.Clear()
            ' The next pass works on the kept values only, with their own sigma and mean.
            MyStat = MyTab_Grub.Copy()
            sig = STD(MyStat)
            miju = MyStat.Average()
            MyTab_Grub.Clear()
            nbJ = j
            If sig = 0 Then fin = True
        Loop Until fin = True
        ' The final limits use G from the last pass, computed for the count before that pass.
        maxGrubb = miju + L_Grubb * sig
        minGrubb = miju - L_Grubb * sig
        nb_maxGR = 0
        nb_minGR = 0


        For i = 0 To UBound(tableau)
            If tableau(i) > maxGrubb Then
                nb_maxGR += 1
            End If
            If tableau(i) < minGrubb Then
                nb_minGR += 1
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns the quantile of Student's t with ddl degrees of freedom at left probability p. The
    ''' Double that Grubb passes is converted to Short.
    ''' </summary>
    Public Shared Function loiStudent_inverse(ByRef p As Double, ByRef ddl As Short) As Double

        Dim Loi_de_Student As New StudentDistribution(ddl)
        loiStudent_inverse = Loi_de_Student.InverseLeftProbability(p)
    End Function
    ''' <summary>
    ''' Returns the standard normal CDF, building a new distribution object on each call.
    ''' </summary>
    Public Shared Function LoiNormalecum(ByRef u As Double) As Double


        Dim LoiN As New Meta.Numerics.Statistics.Distributions.NormalDistribution()

        Return LoiN.LeftProbability(u)

    End Function

    ''' <summary>
    ''' Gives the normal density shape exp(-z²/2)/(2.51·sig). trace divides by its value at the
    ''' mean, so the constant factor cancels there.
    ''' </summary>
    Public Shared Function loi_normale(x As Double, moy As Double, sig As Double) As Double
        loi_normale = 1 / (sig * (2.51)) * Math.Exp(-1 / 2 * ((x - moy) / (sig)) ^ 2)
    End Function


    ''' <summary>
    ''' Returns the left-tail chi-square probability. test_Chi2 subtracts it from 1 to get the p
    ''' value.
    ''' </summary>
    Public Shared Function khi2(khi As Double, ddl As Integer) As Double
        Dim Loi_de_khi2 As New ChiSquaredDistribution(ddl)
        Return Loi_de_khi2.LeftProbability(khi)
    End Function
End Class
