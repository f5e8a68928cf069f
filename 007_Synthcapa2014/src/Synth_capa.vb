' Shows a process-capability summary for one set of measurements as a WinForms user control. It
' draws a histogram with tolerance lines and a fitted curve, a strip and box plot and a
' probability plot, and fills a 29-row results grid that is also copied into a key/value
' dictionary. The host fills the shared structure don, and Load calls Affiche: it builds the grid
' once, init flattens the subgroups and pools short-term sigma, and statistique_descriptive fills
' SD1. trace then fits the chosen law through Capabilite, draws the chart, runs test_Chi2 and
' writes the grid. Radio buttons change the law, redraw and notify the host, and the toggle
' rewrites the grid for short- or long-term capability.
Imports JCS
Imports Meta.Numerics.Statistics.Distributions
Imports System.Windows.Forms.DataVisualization.Charting
Imports GraphRender
Imports System.Resources ' gestion multi langue
Imports GestionGraphique
Imports Meta.Numerics.Statistics
Imports math_stat.Math_stat

Public Class Synth_capa
    Inherits UserControl

    ''' <summary>
    ''' Source of the palette, the font name and the named colours (warning, ok and several greys)
    ''' used by both the chart series and the background colours of the results grid.
    ''' </summary>
    Dim design As New elli_design.Design
    ''' <summary>
    ''' Recomputed by trace on every call. It is False when LSI equals LSS or the tolerance type is
    ''' rien. When False, no limit lines are drawn and Ecrit_tableau_resultat skips the whole
    ''' out-of-tolerance and capability block, so those rows keep the blanks written earlier in the
    ''' same pass.
    ''' </summary>
    Public dessine_limites As Boolean = True
    ''' <summary>
    ''' Selects the short-term layout. init_tableau_resultat relabels rows 10 to 14 and hides the
    ''' short-term sigma row, and Ecrit_tableau_resultat computes Z and the one-sided figures
    ''' differently. It is set by the constructor and changed later only through the toggle switch
    ''' handler.
    ''' </summary>
    Public capabite_court_term As Boolean = False

    ''' <summary>
    ''' Raised only when Button_transform is clicked. The control applies no transformation itself,
    ''' so whatever happens next is up to the host's handler, which may reload don and call Affiche
    ''' again.
    ''' </summary>
    Public Event transformations_non_normale()

    ' evenement scindé en deux, pour différencier les cas ou les données viennent de se charger du cas ou les données sont modifiées
    Public Event changement_capa()
    ''' <summary>
    ''' Raised by ThrowDistribEvent after a radio-button click whose law was accepted. It carries
    ''' the new don.type_de_distrib and colonne. changement_capa, declared above, is raised only by
    ''' the short/long-term toggle.
    ''' </summary>
    Public Event DistribEventHandler As EventHandler(Of Math_Stat_C.Capabilite.DistribEventArgs)

    Public histoBySelector As GraphSelector
    ''' <summary>
    ''' Copied into every DistribEventArgs, so a host that shows several of these controls side by
    ''' side can tell which data column changed law.
    ''' </summary>
    Public colonne As Integer
    Public lang As langues = GestionLangues.GestionLangues.lit_langue() ' gestion multilangue
    ''' <summary>
    ''' Input and working data shared by every method: the subgroups (ech), the flattened values
    ''' (Tableau), the limits LSI and LSS, the target, IMax and the tolerance type. Several methods
    ''' write back into it, including Tableau, sigma_CT, ddl_Sigma_CT, type_de_distrib, LSI, LSS and
    ''' IMax, so after a redraw its content can differ from what the host supplied.
    ''' </summary>
    Public don As Math_Stat_C.Capabilite.Hist_A_donner
    ''' <summary>
    ''' Backs getString, which resolves the resource keys used for grid labels, tooltips, the check
    ''' box text and message boxes.
    ''' </summary>
    Private RM As New ResourceManager(GetType(traductions)) ' gestion multilangue
    ''' <summary>
    ''' Carries every computed statistic from statistique_descriptive to trace, test_Chi2 and
    ''' Ecrit_tableau_resultat. SD is a structure held in a field, so the With SD1 blocks change the
    ''' field itself. Copying it into a local variable first would make those writes disappear.
    ''' </summary>
    Private SD1 As SD
    ''' <summary>
    ''' Fitted law parameters, of which indices 0 to 2 are read. For Weibull they are scale, shape
    ''' and, for 3P, location; for the 3-parameter lognormal they are a, b and c; for the folded
    ''' normal they are mean and sigma. trace replaces the whole array with resultat.parametre_loi.
    ''' test_Chi2 and CalculQuartileSansSigma read it, so they must run after trace or
    ''' InitParametreLoi.
    ''' </summary>
    Private parametre_loi(5) As Double

#Region "Declare la structure de données pour le tracé de l'histogramme et du diagramme de Pareto et des zones denses"

    ''' <summary>
    ''' One histogram class: the number of values that fell into it, and its centre, which is the X
    ''' position of the column drawn in trace.
    ''' </summary>
    Public Structure Don_hist
        Dim Nb As Integer
        Dim Milieu As Double
    End Structure

    ''' <summary>
    ''' Summary of one data set. Fields that end in Min or Max after another name (MoyMin, SigMax,
    ''' MedMin and so on) are 95 % confidence bounds of that value. Min and Max alone are the
    ''' smallest and largest data values. MinCp, minPp, minPpk, MinPpm and MinPpi are one-sided
    ''' lower bounds of the capability index they follow.
    ''' </summary>
    Public Structure SD
        ''' <summary>
        ''' Resized to 201 zeroed entries by statistique_descriptive. Only the first nb_classe
        ''' entries are filled and read.
        ''' </summary>
        Dim His() As Don_hist
        Dim Comp As Integer
        Dim minClasse As Double
        Dim Largeur As Double
        ''' <summary>
        ''' Declared as Double, not Integer. statistique_descriptive first stores the target class
        ''' count here (the square root of n, capped at 20), then resets it to 0 and counts the
        ''' classes actually built. test_Chi2 and trace use that final count.
        ''' </summary>
        Dim nb_classe As Double
        Dim nb_valeur As Integer
        Dim Max As Double
        Dim Min As Double
        Dim Moy As Double
        Dim sig As Double
        Dim Sigi As Double      ' Sigma C.T.
        ''' <summary>
        ''' Smallest step between values, as reported by Math_Stat_C.Histogramme. Class widths are
        ''' whole multiples of it. When the class width equals it, the grid names chi-square as the
        ''' relevant fit test instead of Anderson.
        ''' </summary>
        Dim résolution As Double
        Dim pas_de_perte As Boolean
        ''' <summary>
        ''' Number of subgroups in don.ech, set by init. It is 0 when the data came without
        ''' subgroups.
        ''' </summary>
        Dim Nech As Integer
        Dim MoyMax As Double
        Dim MoyMin As Double
        Dim MedMax As Double
        Dim MedMin As Double
        Dim sigMax As Double
        Dim SigMin As Double
        Dim SigiMax As Double
        Dim SigiMin As Double
        Dim Inertie As Double
        ''' <summary>
        ''' Shares of the population beyond the lower and upper limits, computed by Capabilite from
        ''' the fitted law and shown multiplied by 100 in row 17. The _ech pair below holds the
        ''' sample shares shown in row 16.
        ''' </summary>
        Dim p_H_Max As Double
        Dim p_H_Min As Double
        Dim p_H_Max_ech As Double
        Dim p_H_Min_ech As Double
        ''' <summary>
        ''' Cp is built from short-term sigma, and MinCp is its one-sided lower bound. Both stay
        ''' unchanged when there are no short-term degrees of freedom or short-term sigma is 0.
        ''' </summary>
        Dim Cp As Double
        Dim MinCp As Double
        Dim Pp As Double
        Dim minPp As Double
        Dim Ppk As Double
        Dim minPpk As Double
        Dim Ppm As Double
        Dim MinPpm As Double
        Dim Ppi As Double       ' Ppi et MinPpi
        Dim MinPpi As Double
        Dim Q1 As Double
        Dim Q2 As Double
        Dim Q3 As Double
        Dim Q50 As Double
        ''' <summary>
        ''' Values copied from Capabilite. The distance between Q0013499 and Q99865 replaces six
        ''' sigma in Pp, and Q50 is the centre point used by Ppk on each side.
        ''' </summary>
        Dim Q99865 As Double
        Dim Q0013499 As Double
        ''' <summary>
        ''' Dixon results: the theoretical value, the observed value and the verdict, all filled by
        ''' Dixon. The grid shows them as percentages only when there are 3 to 30 values.
        ''' </summary>
        Dim Dixon_théo As Double
        Dim Dixon_Observ As Double
        Dim Test_Dixon As Boolean
        Dim Test_Grubb As Boolean
        Dim G As Double
        ''' <summary>
        ''' Grubbs results filled by grubb: a lower and an upper bound with the number of values
        ''' beyond each. A bound left at Double.MinValue or Double.MaxValue is shown as a blank
        ''' cell.
        ''' </summary>
        Dim maxGR As Double
        Dim nbMaxGR As Integer
        Dim MinGR As Double
        Dim nbMinGR As Integer
        Dim Test_Anderson As Boolean
        ''' <summary>
        ''' Holds whatever fit p-value Capabilite returned for the selected law; the grid labels it
        ''' Kolmogorov for the folded normal and the kernel. Double.MinValue means no value.
        ''' </summary>
        Dim p_value_anderson As Double
        Dim khi2 As Double      ' valeur du chi2
        Dim p_khi2 As Double    ' probabilité associé au chi2
        ''' <summary>
        ''' Sample skewness and kurtosis from Accord with the unbiased option. The grid compares
        ''' kurtosis with Kurtosis_alpha minus 3, so it is treated as excess kurtosis.
        ''' </summary>
        Dim skewness As Double
        Dim Kurtosis As Double

        Dim Kol_critique As Double


    End Structure

#End Region

    ''' <summary>
    ''' Check box laid over the chart. Its state decides whether trace draws the inertia bar, and
    ''' clicking it redraws the chart. Affiche checks it unless don.pas_de_cible is set.
    ''' </summary>
    Private ch As New CheckBox
    ''' <summary>
    ''' Created in code rather than in the designer and placed in the layout panel by the
    ''' constructor. init_tableau_resultat gives it 4 columns and 29 rows, and
    ''' Ecrit_tableau_resultat addresses those cells by fixed index.
    ''' </summary>
    Private DataGridView1 As New DataGridView


    ''' <summary>
    ''' Constructeur
    ''' </summary>
    ''' <param name="_capabite_court_term">Si True, le calcul sera fait de façon à donner la capabilité court terme</param>
    Sub New(Optional ByRef _capabite_court_term As Boolean = False)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        capabite_court_term = _capabite_court_term ' children ne comprend pas encore tous les controles, avec le chargement traditionnel, donc utilisation de l'evenement load qui eventuellement redéfinit après l'init
        ' The grid goes into column 1, row 0 of TableLayoutPanel1, beside the chart.
        TableLayoutPanel1.Controls.Add(DataGridView1, 1, 0)

        ' Bouton long terme/ court terme
        ToggleSwitch1.OnText = GestionLangues.GestionLangues.getString("Capabilité court terme")
        ToggleSwitch1.OffText = GestionLangues.GestionLangues.getString("Capabilité long terme")
        ' Setting Checked here raises CheckedChanged, but init_ok is still False, so the toggle
        ' handler does nothing during construction.
        ToggleSwitch1.Checked = capabite_court_term


        RadioButton1_gauss.Text = GestionLangues.GestionLangues.getString("Normale")
        RadioButton5_Kernel.Text = GestionLangues.GestionLangues.getString("Noyaux")
        RadioButton2_Weibull2.Text = GestionLangues.GestionLangues.getString("Weibull 2P")
        RadioButton3_Weibull3.Text = GestionLangues.GestionLangues.getString("Weibull 3P")
        RadioButtonForme.Text = GestionLangues.GestionLangues.getString("Défaut de forme")
        RadioButtonRayleigt.Text = GestionLangues.GestionLangues.getString("Rayleigh")
        RadioButton_log3.Text = GestionLangues.GestionLangues.getString("LogNormal 3P")
        Button_transform.Text = GestionLangues.GestionLangues.getString("Autres transformations")

        ' DoubleBuffered is a protected property of DataGridView, so it is set through reflection.
        ' This reduces flicker, because every redraw rewrites most of the grid's cells.
        DataGridView1.GetType().InvokeMember(
        "DoubleBuffered", Reflection.BindingFlags.NonPublic Or
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.SetProperty, Nothing,
        DataGridView1, New Object() {True})

        histoBySelector = New GraphSelector()

    End Sub

    ''' <summary>
    ''' Initialisation et Récupération des données, après passage par le constructeur paramétré
    ''' </summary>
    Sub init()

        Dim tot As Double, somme_sigma_courtT As Double
        Dim c As Integer, l As Integer, sig_court_term As Double
        Dim mmTemp As Math_Stat_C.Capabilite.mes_pieces

        ' The grid fills its layout cell. Setting it here on each init has no further effect after
        ' the first call.
        DataGridView1.Dock = DockStyle.Fill
        ' verifier si la structure a des données
        If don.type_de_distrib = 0 Then
            don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss
            RadioButton1_gauss.Checked = True
        End If
        If don.pas_autre_transformation Then Me.Button_transform.Visible = False
        ' Flattens don.ech into don.Tableau and pools a short-term variance. A subgroup of n > 1
        ' values adds (n − 1)·variance and n − 1 degrees of freedom. A single-value subgroup adds
        ' half its squared gap to the first value of the last non-empty subgroup, plus one degree
        ' of freedom. Example: {10, 12} then {11} gives 2·1 + (11 − 10)²/2 = 2.5 over 2 dof, so
        ' sigma = √1.25 ≈ 1.118. Without ech, Tableau and sigma_CT are left as they are.
        If Not IsNothing(don.ech) Then
            SD1.Nech = don.ech.Count
            l = 0
            Dim tabTemp As New List(Of Double)
            ' Starting from an empty sample means that a leading single-value subgroup has no
            ' predecessor, so it adds neither variance nor degrees of freedom.
            mmTemp.x = New Sample
            For Each mm In don.ech
                c = 0
                For Each k In mm.x
                    tot += k
                    tabTemp.Add(k)
                    c += 1
                Next
                If c > 1 Then
                    ' If VAR throws, that subgroup adds no variance, but its n − 1 still counts
                    ' toward the degrees of freedom.
                    Try
                        sig_court_term += Math_Stat_C.Function_stat.VAR(mm.x) * (mm.x.Count - 1)
                    Catch ex As Exception

                    End Try
                    somme_sigma_courtT += mm.x.Count - 1
                ElseIf mmTemp.x.Count > 0 AndAlso mm.x.Count = 1 Then
                    sig_court_term += (mm.x(0) - mmTemp.x(0)) ^ 2 / 2
                    somme_sigma_courtT += 1
                End If
                ' Empty subgroups do not replace the reference value used by the next single-value
                ' subgroup.
                If mm.x.Count > 0 Then
                    mmTemp = mm
                End If
                l += 1
            Next
            ' Rebuilt from scratch on each call, so calling init again (from Affiche or
            ' InitParametreLoi) does not duplicate values.
            don.Tableau = New Sample
            don.Tableau.Add(tabTemp)

            ' With zero degrees of freedom, for example one single-value subgroup in total, this
            ' is 0/0 and gives NaN.
            SD1.Sigi = (sig_court_term / somme_sigma_courtT) ^ 0.5
            ' Stored so that statistique_descriptive can build the chi-square bounds on short-term
            ' sigma and the lower bound of Cp.
            don.ddl_Sigma_CT = somme_sigma_courtT
            don.sigma_CT = SD1.Sigi
            SD1.nb_valeur = don.Tableau.Count
        End If


    End Sub

    ''' <summary>
    ''' utilisé pour traduire les chaines de caractères utilisé dans les cellules du tableau des résultats et donné dans
    ''' outils\traduction
    ''' </summary>
    ''' <param name="s">adresse de transmission de la chaine de caractère</param>
    ''' <returns>Retourne la chaine de caractère traduite, ainsi que la chaine entrée modifiée par traduction</returns>
    Public Function getString(ByRef s As String) As String ' gestion traduction
        Try
            ' Lookup rules. A key that is not in the resources gives an empty string, and a
            ' resource that exists but is empty gives the literal "test". Otherwise the
            ' translation is returned. Only when the ResourceManager throws, for example on a
            ' Nothing key, is the key itself returned. As a result, a literal French key that is
            ' not a resource name shows as blank. s is never changed even though it is passed
            ' ByRef.
            Dim ss As String = RM.GetString(s)
            If ss Is Nothing Or s Is Nothing Then
                getString = ""
            ElseIf ss = "" Then
                getString = "test"
            Else
                getString = ss
            End If
        Catch x As Exception

            getString = s
        End Try
    End Function


    ''' <summary>
    ''' Affiche le tableau de résultat et rafraichit le graphique
    ''' </summary>
    Public Sub Affiche()

        ' The check box sits in the chart's top-left corner, with its text taken from a resource.
        ' It is checked unless don.pas_de_cible is set.
        With ch
            .Text = getString("String75")
        End With
        chart1.Controls.Add(ch)

        ch.Top = 2
        ch.Left = 3
        ch.Width = 150
        ch.Checked = Not don.pas_de_cible

        ' Each click then redraws the whole chart through MaSubcheck_click.
        AddHandler ch.Click, AddressOf MaSubcheck_click

        ' The grid layout is built only the first time. Later calls reuse the cells and only
        ' rewrite their values.
        If Not init_ok Then
            init_tableau_resultat()
        End If

        ' The order matters. init produces don.Tableau and sigma_CT, EnabledDistribAllowed needs
        ' Tableau, statistique_descriptive needs both, and trace draws from the SD1 values that
        ' statistique_descriptive computed.
        init()

        EnabledDistribAllowed()
        statistique_descriptive()
        trace()

    End Sub

    ''' <summary>
    ''' Redraws everything so that the inertia bar appears or disappears with the check box.
    ''' </summary>
    Private Sub MaSubcheck_click(ByVal sender As Object, ByVal e As System.EventArgs)
        trace()
    End Sub

    ''' <summary>
    ''' Load clears pas_de_cible before the first display, so the check box starts checked whatever
    ''' the host set.
    ''' </summary>
    Private Sub Synth_capa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        don.pas_de_cible = False
        Affiche()
    End Sub

    ''' <summary>
    ''' Importe les méthodes en recherchant quelles sont disponibles suvant les données entrées
    ''' </summary>
    Private Sub EnabledDistribAllowed()

        Dim lesDistribs As List(Of String)
        ' GetDistribAllowed returns translated law names. Each one is compared with the
        ' translation of an enum member name, so a radio button is enabled only when its law
        ' appears in the list. Without Tableau the buttons keep their current state.
        If Not IsNothing(don.Tableau) Then
            lesDistribs = Math_Stat_C.Capabilite.GetDistribAllowed(don.Tableau)
            Dim normal As Boolean = False, weibull2 As Boolean = False, weibull3 As Boolean = False
            Dim kernel As Boolean = False, folded As Boolean = False, rayleigh As Boolean = False, lognorm As Boolean = False
            For Each distrib As String In lesDistribs
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.loi_gauss.ToString) Then normal = True
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.loi_weibull2.ToString) Then weibull2 = True
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.loi_weibull3.ToString) Then weibull3 = True
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.Kernel.ToString) Then kernel = True
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal.ToString) Then folded = True
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.loi_rayleigh.ToString) Then rayleigh = True
                If distrib = GestionLangues.GestionLangues.getString(Math_Stat_C.Capabilite.type_distrib.loi_lognormal3.ToString) Then lognorm = True
            Next
            RadioButton1_gauss.Enabled = normal
            RadioButton2_Weibull2.Enabled = weibull2
            RadioButton3_Weibull3.Enabled = weibull3
            RadioButton5_Kernel.Enabled = kernel
            RadioButtonForme.Enabled = folded
            RadioButtonRayleigt.Enabled = rayleigh
            RadioButton_log3.Enabled = lognorm
        End If

    End Sub

    ''' <summary>
    ''' Calcule un certain nombre de valeurs statistiques
    ''' </summary>
    Public Sub statistique_descriptive()

        ' Without Tableau nothing happens here, and SD1 keeps its previous values.
        If Not IsNothing(don.Tableau) Then
            Dim tableTemp As New List(Of Double)

            ' Makes 201 histogram slots, all reset to zero, before any class is built.
            ReDim SD1.His(200)

            With SD1

                ' Any non-zero count counts as True. An empty Tableau leaves SD1 as it was, apart
                ' from the cleared histogram.
                If don.Tableau.Count Then
                    tableTemp.AddRange(don.Tableau)
                    ' A single value has no spread, so sigma is set to 0. The blocks below that
                    ' need two values are then skipped, and trace later draws neither the curve
                    ' nor the grid.
                    If don.Tableau.Count = 1 Then
                        .Moy = don.Tableau(0)
                        .sig = 0
                    Else
                        .Moy = don.Tableau.PopulationMean.Value
                        .sig = Math_Stat_C.Function_stat.STD(don.Tableau)
                    End If
                    ' Short-term sigma comes from init through don.sigma_CT, so init must have run
                    ' first.
                    .Sigi = don.sigma_CT
                    .nb_valeur = don.Tableau.Count
                    .skewness = Accord.Statistics.Measures.Skewness(don.Tableau.ToArray, True)
                    .Kurtosis = Accord.Statistics.Measures.Kurtosis(don.Tableau.ToArray, True)

                    ' Inertia is the root-mean-square distance to a target. For a bilateral
                    ' tolerance the target is the midpoint: sigma 1, mean 10.5 and limits 8 and 12
                    ' give √(1 + 0.25) ≈ 1.118. For a maximum-only tolerance the target is 0.
                    ' Minimum-only tolerances and no tolerance give 0.
                    Select Case don.type_de_cote
                        Case Math_Stat_C.Capabilite.TCote.Bilat
                            .Inertie = (.sig ^ 2 + (.Moy - (don.LSI + don.LSS) / 2) ^ 2) ^ 0.5
                        Case Math_Stat_C.Capabilite.TCote.Max
                            .Inertie = (.sig ^ 2 + (.Moy) ^ 2) ^ 0.5
                        Case Math_Stat_C.Capabilite.TCote.Min
                            .Inertie = 0
                        Case Math_Stat_C.Capabilite.TCote.rien
                            .Inertie = 0
                    End Select
                    ' Everything below needs at least two values. That includes the confidence
                    ' bounds, the histogram classes and the outlier tests.
                    If .nb_valeur >= 2 Then
                        ' Two-sided 95 % interval for the mean, using Student's t with n − 1
                        ' degrees of freedom. For n = 25, t ≈ 2.064, so with sigma 1 the bounds
                        ' are the mean ± 0.413.
                        Dim coeff As Double = math_stat.Math_stat.loiStudent_inverse(0.975, .nb_valeur - 1)
                        .MoyMin = .Moy - coeff * .sig / (.nb_valeur) ^ 0.5
                        .MoyMax = .Moy + coeff * .sig / (.nb_valeur) ^ 0.5
                        ' Chi-square interval for sigma. Dividing n − 1 by the larger quantile
                        ' gives the lower bound, and by the smaller quantile the upper bound. With
                        ' n = 25, √(24/39.36) ≈ 0.78 and √(24/12.40) ≈ 1.39 times sigma.
                        .SigMin = .sig * ((.nb_valeur - 1) / khi2Inv(0.975, .nb_valeur - 1)) ^ 0.5
                        .sigMax = .sig * ((.nb_valeur - 1) / khi2Inv(0.025, .nb_valeur - 1)) ^ 0.5
                        ' The short-term bounds, Cp and MinCp exist only when init found degrees
                        ' of freedom.
                        If don.ddl_Sigma_CT > 0 Then
                            .SigiMin = .Sigi * ((don.ddl_Sigma_CT) / khi2Inv(0.975, don.ddl_Sigma_CT)) ^ 0.5
                            .SigiMax = .Sigi * ((don.ddl_Sigma_CT) / khi2Inv(0.025, don.ddl_Sigma_CT)) ^ 0.5
                            If .Sigi > 0 Then
                                ' Cp uses short-term sigma: limits 8 and 12 with sigma 0.5 give
                                ' 4/3 ≈ 1.33. MinCp divides it by √(dof / lower 5 % chi-square
                                ' quantile), which is a one-sided 95 % lower bound below Cp.
                                .Cp = (don.LSS - don.LSI) / (6 * .Sigi)
                                .MinCp = (.Cp) / CDbl((don.ddl_Sigma_CT) / khi2Inv(0.05, don.ddl_Sigma_CT)) ^ 0.5
                            End If
                        End If
                        .Min = don.Tableau.Min
                        .Max = don.Tableau.Max
                        .Q2 = don.Tableau.Median

                        Dim table() As Double = tableTemp.ToArray

                        ' Quartiles use Accord's R6 quantile definition on the unsorted copy. The
                        ' median interval is computed at 5 % risk.
                        .Q1 = Accord.Statistics.Measures.Quantile(table, 0.25, False, Accord.Statistics.QuantileMethod.R6, False)
                        .Q3 = Accord.Statistics.Measures.Quantile(table, 0.75, False, Accord.Statistics.QuantileMethod.R6, False)
                        Dim IC() As Double = Math_Stat_C.Function_stat.intervalle_median(table, 0.05)
                        .MedMin = IC(0)
                        .MedMax = IC(1)

                        ' Sorted before Histogramme is built; the resolution Histogramme reports
                        ' then sets the class grid.
                        tableTemp.Sort()

                        Dim histo As New Math_Stat_C.Histogramme(tableTemp)

                        Dim nb_trou As Double
                        .résolution = histo.resolution
                        ' The target class count is √n, capped at 20: 100 values give 10 classes,
                        ' and 900 values give 20.
                        .nb_classe = Math.Sqrt(CDbl(.nb_valeur))
                        If .nb_classe > 20 Then .nb_classe = 20
                        ' The class width is a whole number of resolution steps. Example: Min 8,
                        ' Max 12, 10 classes and resolution 0.1 give round(0.4/0.1) = 4 steps, so
                        ' the width is 0.4. If rounding gives 0, the width is one step. With
                        ' resolution 0 it is a twentieth of the tolerance width.
                        If .résolution <> 0 Then
                            nb_trou = Math.Round((.Max - .Min) / (.nb_classe) / .résolution)
                            If nb_trou > 0 Then
                                .Largeur = (.résolution * nb_trou)
                            Else
                                .Largeur = .résolution
                            End If
                        Else
                            .Largeur = ((don.LSS - don.LSI) / 20)
                        End If

                        Array.Clear(.His, 0, 200)
                        ' From here on nb_classe counts the classes actually built, not the
                        ' target.
                        .nb_classe = 0
                        Dim minClasse As Double
                        ' The grid starts half a resolution step below Min, so values that sit on
                        ' the resolution grid fall inside classes rather than on their edges.
                        minClasse = .Min - .résolution / 2
                        Dim sortie As Boolean = False
                        ' Adds classes until the last upper edge passes Max. It then compares the
                        ' overhang on the right (t1) with the margin on the left (t2). If the
                        ' right overhang is larger by two resolution steps or more, the start
                        ' moves left by half the difference, trimmed to whole steps, and the
                        ' classes are rebuilt. Example: Min 8, Max 12, width 0.4, step 0.1, start
                        ' 7.95 gives 11 classes up to 12.35, with t1 0.35 and t2 0.05. The shift
                        ' is 0.1, the new start 7.85 and the last edge 12.25, with t1 0.25 and t2
                        ' 0.15, so the loop stops.
                        Do
                            nb_trou = minClasse + .Largeur / 2 + .Largeur * .nb_classe
                            .His(.nb_classe).Milieu = nb_trou
                            .nb_classe += 1
                            If .His(.nb_classe - 1).Milieu + .Largeur / 2 > .Max Then
                                Dim t1, t2, t3 As Double
                                t1 = .His(.nb_classe - 1).Milieu + .Largeur / 2 - .Max
                                t2 = .Min - (.His(0).Milieu - .Largeur / 2)
                                If t1 - t2 >= 2 * .résolution Then
                                    t3 = (t1 - t2) / 2
                                    t3 -= t3 Mod .résolution
                                    minClasse -= t3
                                    .nb_classe = 0
                                Else
                                    sortie = True
                                End If
                                If sortie Then Exit Do
                            End If
                        Loop
                        Dim l As Integer
                        For Each k In don.Tableau
                            ' The class index is the floored offset from the grid start. The value
                            ' 8 with start 7.85 and width 0.4 gives (0.15/0.4) → 0. Values below
                            ' the start are clamped into class 0.
                            l = Int((k - minClasse) / .Largeur)
                            If l < 0 Then l = 0
                            .His(l).Nb += 1
                        Next

                        ' Dixon and grubb return their verdicts and fill the remaining SD1 fields
                        ' through by-reference arguments.
                        .Test_Dixon = Dixon(don.Tableau, .Dixon_théo, .Dixon_Observ)

                        .Test_Grubb = grubb(don.Tableau, .MinGR, .maxGR, .nbMaxGR, .nbMinGR)

                    End If
                End If

            End With

        End If

    End Sub

    ''' <summary>
    ''' Procédure de test du Chi²
    ''' </summary>
    Public Sub test_Chi2()

        ' Pearson chi-square test of the selected law against the histogram in SD1. The histogram
        ' must come from statistique_descriptive, and parametre_loi must have been set by trace.
        ' p_khi2 = Double.MinValue means "not computed" and shows as a blank cell. Kernel fits on
        ' more than 1000 values are skipped at once.
        With SD1
            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.Kernel And don.Tableau.Count > 1000 Then
                .p_khi2 = Double.MinValue
                Exit Sub
            End If

            ' At least four classes are needed; otherwise there is no p-value.
            If Not .nb_classe > 3 Then
                .p_khi2 = Double.MinValue
                Exit Sub
            Else
                Dim fond As Double, nouveau As Double
                Dim cl1 As Integer
                Dim diff As Double
                Dim table_proba_theo() As Double
                Dim table_p_classe() As Integer
                Dim c1 As Integer
                Dim noyau As Kernel = Nothing

                cl1 = 0
                ReDim table_proba_theo(0 To .nb_classe - 1)
                ReDim table_p_classe(0 To .nb_classe - 1)

                ' Observed counts per class, copied so they can be pooled without touching
                ' SD1.His.
                For cl1 = 0 To .nb_classe - 1
                    table_p_classe(cl1) = .His(cl1).Nb
                Next

                ' Class 0 takes all the probability below its upper edge, so the open left tail is
                ' counted in the first class.
                nouveau = .His(0).Milieu + .Largeur / 2
                Select Case don.type_de_distrib
                    Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                        ' The normal law uses the standard normal CDF of the edge's z-score,
                        ' computed from the sample mean and sigma.
                        table_proba_theo(0) = math_stat.Math_stat.LoiNormalecum((nouveau - .Moy) / .sig)
                    Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                        Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                        table_proba_theo(0) = w.LeftProbability(nouveau)
                    Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                        Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                        ' The location parameter shifts the edge, and a two-parameter Weibull is
                        ' then read at the shifted point.
                        table_proba_theo(0) = w.LeftProbability(nouveau - parametre_loi(2))
                    Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                        Dim s As New NormalDistribution
                        ' The edge is mapped to the normal scale by transforme_LN_N and read on a
                        ' standard normal.
                        table_proba_theo(0) = s.LeftProbability(transforme_LN_N(nouveau, parametre_loi(0), parametre_loi(1), parametre_loi(2)))
                    Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                        Dim w As New NormalDistribution(parametre_loi(0), parametre_loi(1))
                        ' Folded-normal CDF taken as F(x) − F(−x) for the underlying normal.
                        table_proba_theo(0) = w.LeftProbability(nouveau) - w.LeftProbability(-nouveau)
                    Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                        ' The Rayleigh law is fitted from the data each time it is needed.
                        Dim w As New math_stat.Math_stat.Rayleight(don.Tableau)
                        table_proba_theo(0) = w.LeftProbability(nouveau)
                    Case Math_Stat_C.Capabilite.type_distrib.Kernel
                        ' The kernel estimate is built once here and reused for every later edge,
                        ' including in the pooled pass below.
                        noyau = New Kernel(don.Tableau.ToArray)
                        table_proba_theo(0) = noyau.leftprobability(nouveau)
                End Select
                fond = table_proba_theo(0)

                ' Middle classes get the CDF difference between their upper edge and the previous
                ' edge. fond carries the previous CDF value.
                For cl1 = 1 To .nb_classe - 2
                    nouveau = .His(cl1).Milieu + .Largeur / 2
                    Select Case don.type_de_distrib
                        Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                            diff = math_stat.Math_stat.LoiNormalecum((nouveau - .Moy) / .sig)
                        Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                            Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                            diff = w.LeftProbability(nouveau)
                        Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                            Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                            diff = w.LeftProbability(nouveau - parametre_loi(2))
                        Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                            Dim s As New NormalDistribution
                            diff = s.LeftProbability(transforme_LN_N(nouveau, parametre_loi(0), parametre_loi(1), parametre_loi(2)))
                        Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                            Dim w As New NormalDistribution(parametre_loi(0), parametre_loi(1))
                            diff = w.LeftProbability((nouveau)) - w.LeftProbability(-(nouveau))
                        Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                            Dim w As New math_stat.Math_stat.Rayleight(don.Tableau)
                            diff = w.LeftProbability(nouveau)
                        Case Math_Stat_C.Capabilite.type_distrib.Kernel
                            diff = noyau.leftprobability(nouveau)
                    End Select
                    table_proba_theo(cl1) = diff - fond
                    fond = diff
                Next
                ' The last class takes the open right tail, so the probabilities add up to 1.
                table_proba_theo(.nb_classe - 1) = 1 - fond
                ' Pooling. Working from each end toward the middle, a class whose expected count
                ' n·p is below 1 is merged into its inner neighbour, carrying both its observed
                ' count and its probability. teteClasse and corClasse end as the first and last
                ' kept classes. Example: n = 50 and p = 0.01 for class 0 give 0.5 expected, so
                ' class 0 joins class 1 and teteClasse becomes 1.
                Dim teteClasse As Double, corClasse As Double
                teteClasse = 0
                corClasse = .nb_classe - 1
                Dim encore As Boolean = False
                cl1 = 0
                Do Until encore = True
                    If table_proba_theo(cl1) * .nb_valeur < 1 Then
                        table_p_classe(cl1 + 1) += table_p_classe(cl1)
                        table_p_classe(cl1) = 0
                        teteClasse += 1
                        table_proba_theo(cl1 + 1) += table_proba_theo(cl1)
                    Else
                        encore = True
                    End If
                    ' Pooling from the left stops at the middle class at the latest, so the two
                    ' passes cannot cross.
                    If cl1 >= Int(.nb_classe / 2) Then encore = True
                    cl1 = cl1 + 1
                Loop
                encore = False
                cl1 = .nb_classe - 1
                Do Until encore = True
                    If table_proba_theo(cl1) * .nb_valeur < 1 Then
                        table_p_classe(cl1 - 1) += table_p_classe(cl1)
                        table_p_classe(cl1) = 0
                        table_proba_theo(cl1 - 1) += table_proba_theo(cl1)
                        corClasse -= 1
                    Else
                        encore = True
                    End If
                    ' Pooling from the right also stops at the middle class.
                    If cl1 <= Int(.nb_classe / 2) Then encore = True
                    cl1 = cl1 - 1
                Loop
                ' The first and last kept classes must be more than two apart, which means at
                ' least four kept classes. Otherwise no p-value is given.
                If corClasse - teteClasse > 2 Then
                    ' Expected probabilities are recomputed from the CDF instead of taken from the
                    ' pooled table. The first kept class takes everything below its upper edge,
                    ' which covers the classes merged into it from the left.
                    nouveau = .His(teteClasse).Milieu + .Largeur / 2
                    Select Case don.type_de_distrib
                        Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                            fond = math_stat.Math_stat.LoiNormalecum((nouveau - .Moy) / .sig)
                        Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                            Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                            fond = w.LeftProbability(nouveau)
                        Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                            Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                            fond = w.LeftProbability(nouveau - parametre_loi(2))
                        Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                            Dim s As New NormalDistribution
                            fond = s.LeftProbability(transforme_LN_N(nouveau, parametre_loi(0), parametre_loi(1), parametre_loi(2)))
                        Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                            Dim w As New NormalDistribution(parametre_loi(0), parametre_loi(1))
                            fond = w.LeftProbability((nouveau)) - w.LeftProbability(-(nouveau))
                        Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                            Dim w As New math_stat.Math_stat.Rayleight(don.Tableau)
                            fond = w.LeftProbability(nouveau)
                        Case Math_Stat_C.Capabilite.type_distrib.Kernel
                            fond = noyau.leftprobability(nouveau)
                    End Select
                    ' Pearson term (expected − observed)² / expected for the first kept class.
                    .khi2 = (fond * .nb_valeur - table_p_classe(teteClasse)) ^ 2 / (fond * .nb_valeur)

                    For c1 = teteClasse + 1 To corClasse - 1
                        nouveau = .His(c1).Milieu + .Largeur / 2

                        Select Case don.type_de_distrib
                            Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                                diff = math_stat.Math_stat.LoiNormalecum((nouveau - .Moy) / .sig)
                            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                                Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                                diff = w.LeftProbability(nouveau)
                            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                                Dim w As New WeibullDistribution(parametre_loi(0), parametre_loi(1))
                                diff = w.LeftProbability(nouveau - parametre_loi(2))
                            Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                                Dim s As New NormalDistribution
                                diff = s.LeftProbability(transforme_LN_N(nouveau, parametre_loi(0), parametre_loi(1), parametre_loi(2)))
                            Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                                Dim w As New NormalDistribution(parametre_loi(0), parametre_loi(1))
                                diff = w.LeftProbability((nouveau)) - w.LeftProbability(-(nouveau))
                            Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                                Dim w As New math_stat.Math_stat.Rayleight(don.Tableau)
                                diff = w.LeftProbability(nouveau)
                            Case Math_Stat_C.Capabilite.type_distrib.Kernel
                                diff = noyau.leftprobability(nouveau)
                        End Select
                        ' The same term for each inner kept class, using the CDF difference
                        ' between consecutive edges.
                        .khi2 += ((diff - fond) * .nb_valeur - table_p_classe(c1)) ^ 2 / ((diff - fond) * .nb_valeur)
                        fond = diff
                    Next

                    'dernier terme
                    .khi2 += ((1 - fond) * .nb_valeur - table_p_classe(corClasse)) ^ 2 / ((1 - fond) * .nb_valeur)

                    ' A NaN or infinite statistic, for example from a zero expected count, gives p
                    ' = 1.
                    If HasValue(.khi2) Then
                        ' Degrees of freedom are the number of kept classes minus 3, so 8 kept
                        ' classes give 5. khi2 is used as a CDF, which makes p the upper-tail
                        ' probability.
                        .p_khi2 = 1 - khi2(.khi2, CInt(corClasse - teteClasse + 1 - 3))
                    Else
                        .p_khi2 = 1

                    End If
                Else
                    .p_khi2 = Double.MinValue
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' True only for finite numbers, that is neither NaN nor positive or negative infinity.
    ''' </summary>
    Public Shared Function HasValue(ByVal value As Double) As Boolean
        Return Not Double.IsNaN(value) AndAlso Not Double.IsInfinity(value)
    End Function


    ''' <summary>
    ''' traitement du tableau de donnée et affichage des résultats
    ''' </summary>
    Public Sub trace()

        ' Rebuilds the whole chart from don and SD1. When sigma is non-zero it also runs test_Chi2
        ' and writes the grid. SD1 must already hold the statistique_descriptive results. p_p3
        ' receives the fit p-value from Capabilite, which is drawn in the annotation and stored
        ' into SD1.
        Dim p_p3 As Double
        If IsNothing(don.Tableau) Then Exit Sub

        ' Without subgroups, each value becomes its own one-value subgroup before Capabilite is
        ' built.
        If don.ech Is Nothing Then don.ech = New List(Of Math_Stat_C.Capabilite.mes_pieces)
        If don.ech.Count = 0 Then
            For Each mes In don.Tableau
                Dim mp As New Math_Stat_C.Capabilite.mes_pieces
                mp.x = New Sample
                mp.x.Add(mes)
                don.ech.Add(mp)
            Next
        End If


        ' When the lognormal law cannot be used, the Gauss button is clicked in code. Its Click
        ' handler runs trace again and raises the distribution event, so this call just returns.
        If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_lognormal3 AndAlso Not (New math_stat.Math_stat.lognormal3(don.Tableau)).transformation_OK Then
            don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss
            RadioButton1_gauss.PerformClick()
            MessageBox.Show(getString("La transformation Lognormale ne convient pas"), "Ixsato")
            Exit Sub
        End If
        ' Weibull 2P and Rayleigh need non-negative values, and use the same fallback to the
        ' normal law.
        If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_weibull2 _
        Or don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_rayleigh Then
            If don.Tableau.Min < 0 Then
                don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss
                RadioButton1_gauss.PerformClick()
                MessageBox.Show(getString("Les valeurs doivent être toutes positives"), "Ixsato")
                Exit Sub
            End If
        End If


        ' All capability results come from one Capabilite built on don. The values copied into SD1
        ' here are printed later by Ecrit_tableau_resultat.
        Dim resultat As New Math_Stat_C.Capabilite(don, True, True, True)

        SD1.p_H_Max_ech = resultat.p_H_Max_ech
        SD1.p_H_Min_ech = resultat.p_H_Min_ech
        SD1.p_H_Max = resultat.p_H_Max
        SD1.p_H_Min = resultat.p_H_Min
        SD1.Q0013499 = resultat.Q0013499
        SD1.Q50 = resultat.Q50
        SD1.Q99865 = resultat.Q99865

        Dim ZtheoMax As Double = resultat.ZtheoMax
        Dim ZtheoMin As Double = resultat.ZtheoMin
        Dim ZrealMax As Double = resultat.ZrealMax
        Dim ZrealMin As Double = resultat.ZrealMin
        ' From here on, test_Chi2 and CalculQuartileSansSigma use the parameters fitted by
        ' Capabilite.
        parametre_loi = resultat.parametre_loi

        With chart1
            .PaletteCustomColors = design.palette_color
            .BorderSkin.SkinStyle = BorderSkinStyle.None

            ' Everything is cleared, so repeated calls rebuild the chart from scratch rather than
            ' adding series.
            .Series.Clear()
            .Legends.Clear()
            .Titles.Clear()
            .ChartAreas.Clear()
            .Annotations.Clear()

            '-------------------------------------
            ' mise en place de la légende                                    
            '-------------------------------------

            .Legends.Add("legend")
            .Legends(0).LegendStyle = LegendStyle.Row
            ' ElementPosition values are percentages of the chart, so the legend takes the top 4 %
            ' across almost the full width.
            .Legends(0).Position = New ElementPosition(1, 1, 97, 4)    ' Bordure Graphique
            .Legends(0).BackColor = Color.Transparent
            Dim fntl As Font = New Font(design.font, 10, FontStyle.Bold)
            .Legends(0).Font = fntl

            Dim tot, tot2 As Double
            Dim valeurlue As String, texte_parametres As String
            Dim algo As Double
            ' Ends as the tallest class count. Vertical markers are drawn up to h_max + 1 so they
            ' rise above the columns.
            Dim h_max As Integer = Int32.MinValue
            ' ----------------------------------------------
            ' mise en place des espaces de travail
            ' ----------------------------------------------
            .ChartAreas.Add("Histo")
            ' The histogram takes 8 % to 58 % of the chart's height; the strip plot and the
            ' probability plot sit below it.
            .ChartAreas("Histo").Position = New ElementPosition(1, 8, 97, 50)

            ' ----------------------------------------------------
            ' tracé de l'histogramme des données
            ' ----------------------------------------------------

            valeurlue = don.Nom
            ' The histogram series is named after the data. A missing or empty name becomes
            ' "Name".
            If valeurlue Is Nothing Then valeurlue = "Name"

            If valeurlue = "" Then valeurlue = "Name"
            .Series.Add(valeurlue)
            .Series(valeurlue).ChartArea = "Histo"
            .Series(valeurlue).ToolTip = "#VALX"
            .Series(valeurlue).Color = design.palette_color(0)
            .Series(valeurlue).ChartType = SeriesChartType.Column
            ' One column per class built, placed at the class centre.
            For t = 0 To SD1.nb_classe - 1

                .Series(valeurlue).Points.AddXY(SD1.His(t).Milieu, SD1.His(t).Nb)
                h_max = Math.Max(h_max, SD1.His(t).Nb)

            Next t
            ' Without a usable tolerance, the data range is copied into don.LSI and don.LSS so
            ' later arithmetic has finite limits. No limit lines and no capability rows are shown
            ' in that case.
            If don.LSI = don.LSS Or don.type_de_cote = Math_Stat_C.Capabilite.TCote.rien Then
                don.LSI = SD1.Min
                don.LSS = SD1.Max
                dessine_limites = False
            Else
                dessine_limites = True
            End If

            If dessine_limites Then

                ' Bilateral tolerances draw the lower and upper limit lines plus a dashed target
                ' line at the midpoint. One-sided tolerances draw only the limit that exists.
                Select Case don.type_de_cote
                    Case Math_Stat_C.Capabilite.TCote.Bilat

                        ' --------------------
                        ' 3 - dessine les Tis
                        ' --------------------
                        valeurlue = "TI"
                        ' Series names must be unique within a Chart, so a fixed name equal to the
                        ' data name gets a "1" suffix. The same rule is applied to every series
                        ' below.
                        If don.Nom = "TI" Then valeurlue = "TI1"
                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Histo"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).BorderWidth = 4
                        .Series(valeurlue).IsVisibleInLegend = False
                        .Series(valeurlue).Color = design.warningCol

                        .Series(valeurlue).Points.AddXY(don.LSI, 0.0)
                        .Series(valeurlue).Points.AddXY(don.LSI, h_max + 1)

                        ' ------------------------------------------
                        ' 3.6 - dessine les Tss
                        ' ------------------------------------------
                        valeurlue = "TS"
                        If don.Nom = "TS" Then valeurlue = "TS1"
                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Histo"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).BorderWidth = 4
                        .Series(valeurlue).IsVisibleInLegend = False
                        .Series(valeurlue).Color = design.warningCol

                        .Series(valeurlue).Points.AddXY(don.LSS, 0.0)
                        .Series(valeurlue).Points.AddXY(don.LSS, h_max + 1)

                        ' ------------------------------------------
                        ' 3.4 - dessine l'Objectif
                        ' ------------------------------------------
                        valeurlue = "cible"
                        If don.Nom = "cible" Then valeurlue = "cible1"
                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Histo"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).BorderWidth = 2
                        .Series(valeurlue).IsVisibleInLegend = False
                        .Series(valeurlue).Color = design.getColor(4)
                        .Series(valeurlue).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dash
                        .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2, 0.0)
                        .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2, h_max + 1)
                    Case Math_Stat_C.Capabilite.TCote.Max

                        ' ------------------------------------------
                        ' 3.6 - dessine les Tss
                        ' ------------------------------------------
                        valeurlue = "TS"
                        If don.Nom = "TS" Then valeurlue = "TS1"

                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Histo"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).BorderWidth = 4
                        .Series(valeurlue).IsVisibleInLegend = False
                        .Series(valeurlue).Color = design.warningCol

                        .Series(valeurlue).Points.AddXY(don.LSS, 0.0)
                        .Series(valeurlue).Points.AddXY(don.LSS, h_max + 1)

                    Case Math_Stat_C.Capabilite.TCote.Min
                        ' --------------------
                        ' 3 - dessine les Tis
                        ' --------------------
                        valeurlue = "TI"
                        If don.Nom = "TI" Then valeurlue = "TI1"

                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Histo"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).BorderWidth = 4
                        .Series(valeurlue).IsVisibleInLegend = False
                        .Series(valeurlue).Color = design.warningCol

                        .Series(valeurlue).Points.AddXY(don.LSI, 0.0)
                        .Series(valeurlue).Points.AddXY(don.LSI, h_max + 1)

                End Select

            End If


            ' -------------------------------
            ' Tracage de la gaussienne theorique
            ' -------------------------------
            valeurlue = "G"
            If don.Nom = "G" Then valeurlue = "G1"
            .Series.Add(valeurlue)
            .Series(valeurlue).ChartArea = "Histo"
            .Series(valeurlue).ChartType = SeriesChartType.Line
            .Series(valeurlue).BorderWidth = 3
            .Series(valeurlue).Color = design.getColor(1)
            .Series(valeurlue).IsVisibleInLegend = False

            ' Everything else needs a spread. With sigma 0 the chart keeps only the histogram and
            ' the limits, and the grid is not written.
            If SD1.sig <> 0 Then
                Dim X As New List(Of Double)
                Dim Y As New List(Of Double)

                ' Fallbacks applied after Capabilite has run: Weibull 3P with a minimum of exactly
                ' 0 becomes 2P, and 2P with a negative median becomes the normal law.
                If don.Tableau.Minimum = 0 And don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_weibull3 Then
                    don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                End If
                If don.Tableau.Median < 0 And don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_weibull2 Then
                    don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss
                End If
                ' The label font is reset before each law is chosen. The normal case switches to
                ' the Symbol font, which draws the letters m and s as the Greek mu and sigma.
                Label_parametres.Font = New Font("c", 8.25!)
                If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then RadioButton1_gauss.Checked = True

                Select Case don.type_de_distrib
                    Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                        p_p3 = resultat.p_value
                        ' Scales the density to counts per class. With 100 values and width 0.4, a
                        ' density of 0.5 becomes 20 per class.
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur

                        ' Capabilite fills CX and CY with the scaled curve of the selected law,
                        ' and they are bound to the series.
                        resultat.tableau_trace_courbe(pas)
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)
                        texte_parametres = "m = " & SD1.Moy.ToString("G4") & "  s = " & SD1.sig.ToString("G4")
                        Label_parametres.Font = New Font("Symbol", 8.25!)
                    Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                        resultat.tableau_trace_courbe(pas)
                        p_p3 = resultat.p_value
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)
                        texte_parametres = "p1 =" & parametre_loi(0).ToString("G4") & "  p2 = " & parametre_loi(1).ToString("G4")
                    Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                        p_p3 = resultat.p_value
                        resultat.tableau_trace_courbe(pas)
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)
                        texte_parametres = "p1 =" & parametre_loi(0).ToString("G4") & "  p2 = " & parametre_loi(1).ToString("G4") & "  p3 = " & parametre_loi(2).ToString("G4")
                    ' The kernel has no parameter text, so the label is left empty.
                    Case Math_Stat_C.Capabilite.type_distrib.Kernel
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                        p_p3 = resultat.p_value
                        resultat.tableau_trace_courbe(pas)
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)

                    Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                        p_p3 = resultat.p_value
                        resultat.tableau_trace_courbe(pas)
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)
                        texte_parametres = "p1 =" & parametre_loi(0).ToString("G4") & "  p2 = " & parametre_loi(1).ToString("G4") & "  p3 = " & parametre_loi(2).ToString("G4")
                    Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                        p_p3 = resultat.p_value
                        resultat.tableau_trace_courbe(pas)
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)
                        texte_parametres = "p1 =" & parametre_loi(0).ToString("G4") & "  p2 = " & parametre_loi(1).ToString("G4")
                    Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                        Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                        p_p3 = resultat.p_value
                        resultat.tableau_trace_courbe(pas)
                        X = resultat.CX
                        Y = resultat.CY
                        .Series(valeurlue).Points.DataBindXY(X, Y)
                End Select

                ' Dotted empirical density from Accord, sampled from the mean − 4 sigma to the
                ' mean + 4 sigma in steps of sigma/10 (about 81 points) and scaled like the fitted
                ' curve. It is left out when the fitted law is already the kernel.
                If don.type_de_distrib <> Math_Stat_C.Capabilite.type_distrib.Kernel Then
                    ' --------------------------------
                    ' tracé de la courbe empirique
                    ' --------------------------------
                    valeurlue = "NOY"
                    If don.Nom = "NOY" Then valeurlue = "NOY1"
                    .Series.Add(valeurlue)
                    .Series(valeurlue).ChartArea = "Histo"
                    .Series(valeurlue).ChartType = SeriesChartType.Line
                    .Series(valeurlue).BorderWidth = 2
                    .Series(valeurlue).IsVisibleInLegend = False
                    .Series(valeurlue).Color = design.gris1
                    .Series(valeurlue).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
                    Dim w As New Accord.Statistics.Distributions.Univariate.EmpiricalDistribution(don.Tableau.ToArray)
                    Dim pas As Double = SD1.nb_valeur * SD1.Largeur
                    tot = SD1.Moy - 4 * SD1.sig
                    tot2 = SD1.Moy + 4 * SD1.sig
                    X.Clear()
                    Y.Clear()
                    For j As Double = tot To tot2 Step SD1.sig / 10
                        tot = w.ProbabilityDensityFunction(j)
                        tot *= pas
                        X.Add(j)
                        Y.Add(tot)
                    Next
                    .Series(valeurlue).Points.DataBindXY(X, Y)
                    X.Clear()
                    Y.Clear()
                End If

                Label_parametres.Text = texte_parametres

                ' --------------------------------------
                ' on affiche pas Z(process) pour la loi de Rayleigh et le défaut de forme
                ' --------------------------------------
                Select Case don.type_de_distrib
                    ' A vertical line at zero is drawn only for the folded-normal and Rayleigh
                    ' laws.
                    Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal, Math_Stat_C.Capabilite.type_distrib.loi_rayleigh


                        valeurlue = "Z"

                        If don.Nom = "Z" Then valeurlue = "Z1"
                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Histo"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).BorderWidth = 3
                        .Series(valeurlue).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid
                        .Series(valeurlue).Color = design.getColor(1)

                        .Series(valeurlue).Points.AddXY(0.0, 0.0)
                        .Series(valeurlue).Points.AddXY(0.0, h_max + 1)
                        .Series(valeurlue).IsVisibleInLegend = False
                End Select
                ' Stored for the grid, whichever test produced the p-value.
                SD1.p_value_anderson = p_p3
                ' --------------------
                ' 3 - dessine M
                ' --------------------
                valeurlue = "M"
                If don.Nom = "M" Then valeurlue = "M1"
                .Series.Add(valeurlue)
                .Series(valeurlue).ChartArea = "Histo"
                .Series(valeurlue).ChartType = SeriesChartType.Line
                .Series(valeurlue).BorderWidth = 3
                .Series(valeurlue).BorderDashStyle = DataVisualization.Charting.ChartDashStyle.DashDotDot
                .Series(valeurlue).Color = design.getColor(1)

                ' A vertical line at the sample mean, as high as the limit lines.
                .Series(valeurlue).Points.AddXY(SD1.Moy, 0.0)
                .Series(valeurlue).Points.AddXY(SD1.Moy, h_max + 1)
                .Series(valeurlue).IsVisibleInLegend = False

                ' --------------------------------
                ' On n'affiche pas l'inertie  pour une Cote Min ou Max
                ' --------------------------------

                If ch.Checked And don.type_de_cote = Math_Stat_C.Capabilite.TCote.Bilat Then

                    ' An IMax of 0 is replaced in don by a sixth of the tolerance, and
                    ' Double.MaxValue uses the same value here without storing it. The bar's
                    ' half-width √max(IMax² − sigma², 0) is how far the mean may move from the
                    ' midpoint before the inertia exceeds IMax. Example: limits 8 and 12 give IMax
                    ' ≈ 0.667, and sigma 0.5 then gives ≈ 0.441, so the bar runs from about 9.56
                    ' to 10.44.
                    If don.IMax = 0 Then don.IMax = ((don.LSS - don.LSI) / 6)
                    valeurlue = "BEM"
                    If don.Nom = "BEM" Then valeurlue = "BEM1"
                    .Series.Add(valeurlue)
                    .Series(valeurlue).ChartArea = "Histo"
                    .Series(valeurlue).ChartType = SeriesChartType.Line
                    .Series(valeurlue).BorderWidth = 4
                    .Series(valeurlue).IsVisibleInLegend = False
                    .Series(valeurlue).Color = design.getColor(4)
                    Dim coeff, coeff2 As Double
                    If don.IMax = Double.MaxValue Then
                        coeff2 = (don.LSS - don.LSI) / 6
                    Else
                        coeff2 = don.IMax
                    End If

                    coeff = Math.Max(coeff2 ^ 2 - SD1.sig ^ 2, 0)
                    ' The points trace the bar with end ticks and a taller tick at the midpoint,
                    ' just above the tallest column.
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2 - coeff ^ 0.5, h_max + 1.2)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2 - coeff ^ 0.5, h_max + 0.8)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2 - coeff ^ 0.5, h_max + 1)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2, h_max + 1)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2, h_max + 1.3)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2, h_max + 0.7)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2, h_max + 1)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2 + coeff ^ 0.5, h_max + 1)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2 + coeff ^ 0.5, h_max + 1.2)
                    .Series(valeurlue).Points.AddXY((don.LSS + don.LSI) / 2 + coeff ^ 0.5, h_max + 0.8)
                End If

                ' The axis range covers the data, any finite limits, the mean ± 3 sigma and half a
                ' class beyond the extreme values. format_graphique then derives the axis minimum,
                ' maximum and interval from it.
                Dim qdtMin As Double = Double.MaxValue
                Dim QdtMax As Double = Double.MinValue
                qdtMin = Math.Min(qdtMin, SD1.Min)

                If don.LSI <> Double.MaxValue Then qdtMin = Math.Min(qdtMin, don.LSI)
                qdtMin = Math.Min(qdtMin, SD1.Moy - 3 * SD1.sig)
                qdtMin = Math.Min(qdtMin, don.Tableau.Minimum - SD1.Largeur / 2)
                QdtMax = Math.Max(QdtMax, SD1.Max)

                If don.LSS <> Double.MaxValue Then QdtMax = Math.Max(QdtMax, don.LSS)
                QdtMax = Math.Max(QdtMax, SD1.Moy + 3 * SD1.sig)
                QdtMax = Math.Max(QdtMax, don.Tableau.Maximum + SD1.Largeur / 2)
                Dim min As Double
                Dim max As Double
                Dim interval As Double
                format_graphique(qdtMin, QdtMax, min, max, interval, 10)

                .ChartAreas("Histo").AxisX.Minimum = min
                ' For a maximum-only tolerance with positive data, the axis never starts below 0.
                If don.type_de_cote = Math_Stat_C.Capabilite.TCote.Max And don.Tableau.Min > 0 Then
                    .ChartAreas("Histo").AxisX.Minimum = Math.Max(.ChartAreas("Histo").AxisX.Minimum, 0.0)
                End If
                .ChartAreas("Histo").AxisX.Maximum = max
                .ChartAreas("Histo").AxisX.Interval = interval
                .ChartAreas("Histo").AxisX.LabelStyle.Format = "#.###"
                .ChartAreas("Histo").AxisY.LabelStyle.Format = "00"
                .ChartAreas("Histo").AxisY.MajorGrid.LineColor = design.gris3
                .ChartAreas("Histo").AxisX.MajorGrid.Enabled = False
                .ChartAreas("Histo").AxisY.Minimum = 0
                If don.type_de_cote = Math_Stat_C.Capabilite.TCote.Max And don.Tableau.Minimum > 0 Then
                    .ChartAreas("Histo").AxisX.Minimum = Math.Max(0, .ChartAreas("Histo").AxisX.Minimum)
                End If

                If Not IsNothing(don.Tableau) Then
                    Dim taille As Double = don.Tableau.Count
                    Dim a As Integer
                    Dim ecart_type, moyenne As Double, aberrant As Integer, nbG As Integer

                    ' The strip and box plot is drawn only for fewer than 500 values.
                    If taille < 500 Then
                        ' --------------------------------
                        ' on fait un deuxieme graphique
                        ' --------------------------------
                        .ChartAreas.Add("Moustache")

                        ' This area takes 57 % to 62 % of the height and is aligned with the
                        ' histogram, so both share one X scale.
                        .ChartAreas("Moustache").Position = New ElementPosition(1, 57, 97, 5)

                        .ChartAreas("Moustache").AxisY.Enabled = AxisEnabled.False

                        .ChartAreas("Moustache").AxisX.Enabled = AxisEnabled.False

                        .ChartAreas("Moustache").AxisX.Minimum = .ChartAreas("Histo").AxisX.Minimum
                        .ChartAreas("Moustache").AxisX.Maximum = .ChartAreas("Histo").AxisX.Maximum

                        .ChartAreas("Moustache").AlignWithChartArea = "Histo"
                        '-------------------------------------
                        ' on cherche les donnée aberantes
                        '-------------------------------------
                        If taille > 4 Then grubb(don.Tableau, moyenne, ecart_type, aberrant, nbG)

                        ' The spread passed to gauss for each point's height is 0.15·n/20, capped
                        ' at 0.15, so 10 values give 0.075.
                        algo = Math.Min((0.15 * don.Tableau.Count) / 20, 0.15)

                        valeurlue = "points"
                        If don.Nom = "points" Then valeurlue = "points1"

                        .Series.Add(valeurlue)

                        .Series(valeurlue).ChartArea = "Moustache"
                        .Series(valeurlue).IsVisibleInLegend = False
                        .Series(valeurlue).ChartType = SeriesChartType.Point
                        .Series(valeurlue).Color = design.getColor(3)
                        .Series(valeurlue).ToolTip = "#VALX"
                        ' Values beyond the Grubbs bounds use the warning colour. All others use
                        ' the palette colour, since this branch only runs with fewer than 500
                        ' values.
                        For Each k In don.Tableau
                            If k > ecart_type Or k < moyenne Then

                                a = .Series(valeurlue).Points.AddXY(k, gauss(algo))
                                .Series(valeurlue).Points(a).Color = design.warningCol
                            ElseIf taille < 1000 Then

                                a = .Series(valeurlue).Points.AddXY(k, gauss(algo))
                                .Series(valeurlue).Points(a).Color = design.palette_color(2)
                            End If
                        Next
                        .Series(valeurlue).MarkerSize = 8

                        .Series(valeurlue).MarkerStyle = MarkerStyle.Circle
                        valeurlue = "boite"
                        If don.Nom = "boite" Then valeurlue = "boite1"

                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).ChartArea = "Moustache"
                        ' The outline runs up the median line, across to Q1, down, across to Q3,
                        ' up and back to the median. This draws the box between −0.5 and 0.5.
                        .Series(valeurlue).Points.AddXY(don.Tableau.Median, -0.5)
                        .Series(valeurlue).Points.AddXY(don.Tableau.Median, 0.5)
                        .Series(valeurlue).Points.AddXY(SD1.Q1, 0.5)
                        .Series(valeurlue).Points.AddXY(SD1.Q1, -0.5)
                        .Series(valeurlue).Points.AddXY(SD1.Q3, -0.5)
                        .Series(valeurlue).Points.AddXY(SD1.Q3, 0.5)
                        .Series(valeurlue).Points.AddXY(SD1.Q2, 0.5)

                        .Series(valeurlue).MarkerSize = 8
                        .Series(valeurlue).MarkerStyle = MarkerStyle.None
                        .Series(valeurlue).Color = design.gris5
                        .Series(valeurlue).BorderWidth = 3
                        .Series(valeurlue).IsVisibleInLegend = False

                        ' --------------------------------------
                        ' on cherche le max sans valeur abberrante : Ics
                        ' cela va former la moustache gauche
                        ' --------------------------------------
                        Dim icsS, icsI As Double
                        ' The whiskers reach the most extreme values within 1.5 interquartile
                        ' ranges of the box. With Q1 9 and Q3 11 the fences are 6 and 14.
                        icsS = SD1.Q3
                        icsI = SD1.Q1
                        For Each k In don.Tableau
                            If k <= SD1.Q3 + 1.5 * (SD1.Q3 - SD1.Q1) Then icsS = Math.Max(k, icsS)
                            If k >= SD1.Q1 - 1.5 * (SD1.Q3 - SD1.Q1) Then icsI = Math.Min(k, icsI)
                        Next k

                        valeurlue = "MH"
                        If don.Nom = "MH" Then valeurlue = "MH1"

                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Moustache"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).Points.AddXY(SD1.Q3, 0.0)
                        .Series(valeurlue).Points.AddXY(icsS, 0.0) ' 0.15
                        .Series(valeurlue).MarkerStyle = MarkerStyle.None
                        .Series(valeurlue).Color = design.gris5
                        .Series(valeurlue).BorderWidth = 3
                        .Series(valeurlue).IsVisibleInLegend = False

                        valeurlue = "MB"
                        If don.Nom = "MB" Then valeurlue = "MB1"

                        .Series.Add(valeurlue)
                        .Series(valeurlue).ChartArea = "Moustache"
                        .Series(valeurlue).ChartType = SeriesChartType.Line
                        .Series(valeurlue).Points.AddXY(SD1.Q1, 0.0)
                        .Series(valeurlue).Points.AddXY(icsI, 0.0) '-0.15
                        .Series(valeurlue).MarkerSize = 8
                        .Series(valeurlue).MarkerStyle = MarkerStyle.None
                        .Series(valeurlue).Color = design.gris5
                        .Series(valeurlue).BorderWidth = 3
                        .Series(valeurlue).IsVisibleInLegend = False

                    End If
                    ' --------------------------------
                    ' on fait un deuxieme graphique
                    ' --------------------------------
                    .ChartAreas.Add("Proba")

                    ' The probability plot takes 64 % to 96 % of the height, aligned with the
                    ' histogram's X axis and using the same interval.
                    .ChartAreas("Proba").Position = New ElementPosition(1, 64, 97, 32)
                    .ChartAreas("Proba").AxisX.Minimum = .ChartAreas("Histo").AxisX.Minimum
                    .ChartAreas("Proba").AxisX.Maximum = .ChartAreas("Histo").AxisX.Maximum
                    .ChartAreas("Proba").AlignWithChartArea = "Histo"
                    .ChartAreas("Proba").AxisX.Interval = interval
                    .ChartAreas("Proba").AxisX.LabelStyle.Format = "#.###"
                    .ChartAreas("Proba").AxisX.MajorGrid.Enabled = False

                    .ChartAreas("Proba").AxisY.LabelStyle.Format = "#.###"
                    .ChartAreas("Proba").AxisY.MajorGrid.LineColor = design.gris3
                    .ChartAreas("Proba").AxisY.IntervalAutoMode = CType(-1, DataVisualization.Charting.IntervalAutoMode)

                    ' -------------------
                    ' on fait le point
                    ' ----------------------
                    valeurlue = "PN"
                    If don.Nom = "PN" Then valeurlue = "PN1"
                    .Series.Add(valeurlue)
                    .Series(valeurlue).ChartArea = "Proba"
                    .Series(valeurlue).ToolTip = "#VALX"

                    .Series(valeurlue).ChartType = SeriesChartType.Point
                    .Series(valeurlue).BorderWidth = 3
                    .Series(valeurlue).MarkerStyle = MarkerStyle.Circle
                    .Series(valeurlue).MarkerSize = 8
                    .Series(valeurlue).Color = design.getColor(0)
                    .Series(valeurlue).IsVisibleInLegend = False
                    ' Each henry item is an (X, Y) pair supplied by Capabilite.
                    For Each item In resultat.henry
                        .Series(valeurlue).Points.AddXY(item(0), item(1))
                    Next

                    valeurlue = "ligne"
                    If don.Nom = "ligne" Then valeurlue = "ligne1"
                    .Series.Add(valeurlue)
                    .Series(valeurlue).ChartArea = "Proba"
                    .Series(valeurlue).ChartType = SeriesChartType.Line
                    .Series(valeurlue).BorderWidth = 2
                    .Series(valeurlue).IsVisibleInLegend = False
                    .Series(valeurlue).Color = design.warningCol

                    ' The diagonal y = x spans both the theoretical and the observed ranges. The Y
                    ' axis is pinned to the same range so the diagonal runs corner to corner.
                    tot = Math.Min(ZtheoMin, ZrealMin)
                    .Series(valeurlue).Points.AddXY(tot, tot)
                    .ChartAreas("Proba").AxisY.Minimum = tot

                    tot = Math.Max(ZtheoMax, ZrealMax)
                    .Series(valeurlue).Points.AddXY(tot, tot)
                    .ChartAreas("Proba").AxisY.Maximum = tot
                    '-------------------------------------
                    ' ecriture du tableau resultat
                    '-------------------------------------

                    test_Chi2()

                    ' test_Chi2 must run before this, because the grid prints its p_khi2. It also
                    ' needs the parametre_loi assigned above.
                    Ecrit_tableau_resultat()

                    ' --------------------------
                    ' p-value du test de Ka
                    ' --------------------------
                    Dim txt As New RectangleAnnotation
                    ' The tooltip picks one of two resource texts depending on whether p exceeds
                    ' 0.05. Positions are percentages of the chart.
                    If p_p3 > 0.05 Then txt.ToolTip = getString("String01") Else txt.ToolTip = getString("String02")
                    txt.BackColor = Color.White
                    txt.Alignment = ContentAlignment.MiddleLeft
                    txt.LineColor = Color.Transparent
                    txt.Width = 15
                    txt.X = 13
                    txt.Y = 65
                    .Annotations.Add(txt)
                    txt.Text = "p value = " & p_p3.ToString("0.000")
                    txt.ClipToChartArea = "Proba"

                    ' Valider_graphique is the last step, applied to the finished chart.
                    Valider_graphique(chart1)
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Permet de récupérer les données du critère 6M affichées dans le tableau du CONTROL sous forme de dictionnaire [clé:valeur]
    ''' </summary>
    ''' <returns>méthode retournant le tableau de données sous forme de dictionnaire [clé:valeur]</returns>
    Public Function RetrieveData() As Dictionary(Of String, String)
        ' Returns the control's own dictionary. Ecrit_tableau_resultat clears and refills it on
        ' each write, and only keys for cells written in the last pass are present.
        Return tabValues
    End Function

    ''' <summary>
    ''' Permet de récupérer le graphe généré par le CONTROL
    ''' </summary>
    ''' <returns>[Chart] control de type Chart.</returns>
    Public Function RetrieveChart() As DataVisualization.Charting.Chart
        ' The same Chart instance that trace clears and rebuilds on each redraw.
        Return Me.chart1
    End Function

    ''' <summary>
    ''' Calcule la couleur transparente
    ''' </summary>
    ''' <param name="alpha">coeff de transparence</param>
    ''' <param name="R">variable rouge passée par adresse de transmission</param>
    ''' <param name="G">variable verte passée par adresse de transmission</param>
    ''' <param name="B">variable bleu passée par adresse de transmission</param>
    Public Sub Couleuralpha(ByVal alpha As Double, ByRef R As Short, ByRef G As Short, ByRef B As Short)
        ' Blends each channel with white: alpha·c + (1 − alpha)·255. With alpha 0.5, 250 gives
        ' 252.5, which CShort rounds to the even value 252.
        R = CShort(alpha * R + (1 - alpha) * 255)
        G = CShort(alpha * G + (1 - alpha) * 255)
        B = CShort(alpha * B + (1 - alpha) * 255)
    End Sub

    ''' <summary>
    ''' Keyed results for RetrieveData, with values already formatted as text the same way as in the
    ''' grid.
    ''' </summary>
    Dim tabValues As New Dictionary(Of String, String)
    Public Sub Ecrit_tableau_resultat()

        ' Writes SD1 and don into fixed grid rows: 1 count, 2 median, 3 mean, 4 sigma, 5
        ' short-term sigma, 6 inertia, 7 six sigma, 9–14 capability, 16–17 out-of-tolerance
        ' shares, 19–23 fit tests and shape, 24–28 outliers. Column 1 holds values and columns 2–3
        ' hold bounds or comments. Green and red backgrounds mark a pass or a fail.
        Dim fondVert, fondrouge As Color
        Dim valeur As String
        Dim a, b, c As Byte
        Dim alpha As Double
        With SD1
            alpha = 0.5
            a = 0
            b = 250
            c = 150
            Couleuralpha(alpha, a, b, c)
            fondVert = Color.FromArgb(a, b, c)
            fondVert = design.okCol

            alpha = 0.4
            a = 200
            b = 0
            c = 0
            Couleuralpha(alpha, a, b, c)
            fondrouge = Color.FromArgb(a, b, c)
            fondrouge = design.warningCol

            DataGridView1.BackgroundColor = Color.White
            ' Cleared so the dictionary reflects only this pass.
            tabValues.Clear()

            DataGridView1(1, 1).Value = don.Tableau.Count
            ' The Integer count is converted to text implicitly when stored.
            tabValues("nombre") = don.Tableau.Count
            ' --------------------------------------------------------
            ' ecriture de la moyenne, sigma et leur intervalle de confiance
            ' --------------------------------------------------------

            valeur = Format(don.Tableau.Median, "0.0000")
            DataGridView1(1, 2).Value = valeur
            tabValues("median") = valeur
            valeur = Format(.MedMin, "0.0000")
            DataGridView1(2, 2).Value = valeur
            tabValues("median-min") = valeur
            valeur = Format(.MedMax, "0.0000")
            DataGridView1(3, 2).Value = valeur
            tabValues("median-max") = valeur

            valeur = Format(.Moy, "0.0000")
            DataGridView1(1, 3).Value = valeur
            tabValues("average") = valeur
            valeur = Format(.MoyMin, "0.0000")
            DataGridView1(2, 3).Value = valeur
            tabValues("average-min") = valeur
            valeur = Format(.MoyMax, "0.0000")
            DataGridView1(3, 3).Value = valeur
            tabValues("average-max") = valeur

            valeur = Format(.sig, "0.0000")
            DataGridView1(1, 4).Value = valeur
            tabValues("sigma") = valeur
            valeur = Format(.SigMin, "0.0000")
            DataGridView1(2, 4).Value = valeur
            tabValues("sigma-min") = valeur
            valeur = Format(.sigMax, "0.0000")
            DataGridView1(3, 4).Value = valeur
            tabValues("sigma-max") = valeur

            ' The short-term sigma row is filled only in long-term mode, together with its
            ' confidence bounds.
            If Not capabite_court_term Then
                valeur = Format(.Sigi, "0.0000")
                DataGridView1(1, 5).Value = valeur
                tabValues("sigma-short") = valeur
                valeur = Format(.SigiMin, "0.0000")
                DataGridView1(2, 5).Value = valeur
                tabValues("sigma-short-min") = valeur
                valeur = Format(.SigiMax, "0.0000")
                DataGridView1(3, 5).Value = valeur
                tabValues("sigma-short-max") = valeur
            Else
                DataGridView1(1, 5).Value = ""
                DataGridView1(2, 5).Value = ""
                DataGridView1(3, 5).Value = ""
            End If

            ' Unlike SD1.Inertie, this inertia uses don.cible as its target. Sigma 0.5 and mean
            ' 10.2 with target 10 give √(0.25 + 0.04) ≈ 0.5385.
            valeur = Format(Math.Sqrt(.sig ^ 2 + (.Moy - don.cible) ^ 2), "0.0000")
            DataGridView1(1, 6).Value = valeur
            tabValues("inertia") = valeur
            ' Row 7 shows six sigma beside the data minimum and maximum.
            valeur = Format(.sig * 6, "0.0000")
            DataGridView1(1, 7).Value = valeur
            tabValues("variation") = valeur
            valeur = Format(.Min, "0.0000")
            DataGridView1(2, 7).Value = valeur
            tabValues("variation-min") = valeur
            valeur = Format(.Max, "0.0000")
            DataGridView1(3, 7).Value = valeur
            tabValues("variation-max") = valeur

            ' Clears the capability and out-of-tolerance cells, which later branches fill only in
            ' some cases.
            valeur = ""
            DataGridView1(1, 9).Value = valeur
            DataGridView1(1, 10).Value = valeur
            DataGridView1(2, 10).Value = valeur

            DataGridView1(1, 11).Value = valeur
            DataGridView1(2, 11).Value = valeur

            DataGridView1(1, 12).Value = valeur
            DataGridView1(2, 12).Value = valeur

            DataGridView1(1, 13).Value = valeur
            DataGridView1(2, 13).Value = valeur

            DataGridView1(1, 14).Value = valeur
            DataGridView1(3, 14).Value = valeur

            DataGridView1(1, 16).Value = valeur
            DataGridView1(3, 16).Value = valeur
            DataGridView1(1, 17).Value = valeur
            DataGridView1(3, 17).Value = valeur

            DataGridView1(2, 20).Value = valeur
            DataGridView1(2, 21).Value = valeur

            ' colorie en vert ou rouge les pourcentages
            DataGridView1(1, 17).Value = valeur
            DataGridView1(3, 17).Value = valeur

            Dim EDC As String
            EDC = ""

            ' --------------------------------------------
            ' On affiche le titre du test d'ajustement
            ' --------------------------------------------
            Select Case don.type_de_distrib
                ' EDC is a resource text for the selected law, placed before each fit verdict.
                Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                    EDC = getString("String03")
                Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                    EDC = getString("String03")
                Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                    EDC = getString("String04")
                Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                    EDC = getString("String05")
                Case Math_Stat_C.Capabilite.type_distrib.Kernel
                    EDC = getString("String06")
                Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                    EDC = getString("String07")
                Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                    EDC = getString("String08")
            End Select
            ' Chi-square is named the relevant test when the classes are exactly one resolution
            ' step wide; otherwise Anderson is named.
            If .résolution = .Largeur Then
                DataGridView1(1, 19).Value = "Chi²"
                tabValues("relevant-test") = "Chi²"
            Else
                DataGridView1(1, 19).Value = "Anderson"
                tabValues("relevant-test") = "Anderson"
            End If
            If .p_khi2 = Double.MinValue Then
                valeur = ""
            Else
                valeur = Format(.p_khi2, "0.000")
            End If
            ' ----------------------------------------------------
            ' pour la loi de Rayleigh ou le défaut de forme 
            ' on affiche pas I'analyse du Chi², plus adapté
            ' ----------------------------------------------------

            DataGridView1(1, 20).Value = valeur
            tabValues("p-chi2") = valeur
            ' Only the relevant test's cell is coloured: red with one resource text when p ≤ 0.05,
            ' green with another otherwise.
            If .résolution = .Largeur Then
                Select Case .p_khi2
                    Case Double.MinValue
                        DataGridView1(2, 20).Value = getString("String09")
                        tabValues("p-chi2-anal") = valeur
                        DataGridView1(1, 20).Style.BackColor = Color.White
                    Case Is <= 0.05
                        DataGridView1(2, 20).Value = EDC & " " & getString("String10") ' gestion multilangue
                        tabValues("p-chi2-anal") = EDC & " " & getString("String10")
                        DataGridView1(1, 20).Style.BackColor = fondrouge
                    Case Else
                        DataGridView1(2, 20).Value = EDC & " " & getString("String11") ' gestion multilangue
                        tabValues("p-chi2-anal") = EDC & " " & getString("String11")
                        DataGridView1(1, 20).Style.BackColor = fondVert
                End Select
            Else
                DataGridView1(1, 20).Style.BackColor = Color.White
            End If
            DataGridView1(0, 21).Value = "p Anderson Dar."

            ' The p-value label reads Kolmogorov for the folded normal and for the kernel.
            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal Then
                DataGridView1(0, 21).Value = "p Kolmogorov"
            End If
            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.Kernel Then
                DataGridView1(0, 21).Value = "p Kolmogorov"
            End If

            ' Double.MinValue means there is no fit p-value. The comment cell then shows the same
            ' text as a p ≤ 0.05 result.
            If .p_value_anderson <> Double.MinValue Then
                valeur = Format(.p_value_anderson, "0.000")
                DataGridView1(1, 21).Value = valeur
                tabValues("p-law") = valeur
                If .résolution <> .Largeur Then
                    If .p_value_anderson <= 0.05 Then
                        DataGridView1(2, 21).Value = EDC & " " & getString("String10") ' gestion multilangue 
                        tabValues("p-law-anal") = EDC & " " & getString("String10")
                        DataGridView1(1, 21).Style.BackColor = fondrouge
                    Else
                        DataGridView1(2, 21).Value = EDC & " " & getString("String11") ' gestion multilangue
                        tabValues("p-law-anal") = EDC & " " & getString("String11")
                        DataGridView1(1, 21).Style.BackColor = fondVert
                    End If
                Else
                    DataGridView1(1, 21).Style.BackColor = Color.White
                End If
            Else
                DataGridView1(2, 21).Value = EDC & " " & getString("String10")
                tabValues("p-law-anal") = EDC & " " & getString("String10")

            End If

            ' ----------------------
            ' Asymétrie
            ' ----------------------
            valeur = Format(.skewness, "0.00")
            DataGridView1(1, 22).Value = valeur
            tabValues("skewness") = valeur
            Dim n As Integer = don.Tableau.Count
            ' Skewness is judged against Skewness_alpha at 5 %, and the colours apply only to the
            ' normal law.
            Dim alphaKurtosis As Double = Skewness_alpha(n, 0.05)
            If Math.Abs(.skewness) < alphaKurtosis Then
                DataGridView1(2, 22).Value = getString("String12")
                tabValues("skewness-anal") = getString("String12")
                If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                    DataGridView1(1, 22).Style.BackColor = fondVert
                Else
                    DataGridView1(1, 22).Style.BackColor = Color.White
                End If
            Else
                DataGridView1(2, 22).Value = getString("String13")
                tabValues("skewness-anal") = getString("String13")
                If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                    DataGridView1(1, 22).Style.BackColor = fondrouge
                Else
                    DataGridView1(1, 22).Style.BackColor = Color.White
                End If
            End If
            ' ----------------------
            ' Aplatissement
            ' ----------------------
            valeur = Format(.Kurtosis, "0.00")
            DataGridView1(1, 23).Value = valeur
            tabValues("kurtosis") = valeur
            ' Kurtosis is judged against the 5 % and 95 % Kurtosis_alpha values minus 3. A value
            ' between them gets an empty comment.
            Select Case .Kurtosis
                Case Is < Kurtosis_alpha(n, 0.05) - 3
                    DataGridView1(2, 23).Value = getString("String14")
                    tabValues("kurtosis-anal") = getString("String14")
                    If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                        DataGridView1(1, 23).Style.BackColor = fondrouge
                    Else
                        DataGridView1(1, 23).Style.BackColor = Color.White
                    End If
                Case Is > Kurtosis_alpha(n, 0.95) - 3
                    DataGridView1(2, 23).Value = getString("String15")
                    tabValues("kurtosis-anal") = getString("String15")
                    If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                        DataGridView1(1, 23).Style.BackColor = fondrouge
                    Else
                        DataGridView1(1, 23).Style.BackColor = Color.White
                    End If
                Case Else
                    DataGridView1(2, 23).Value = ""
                    tabValues("kurtosis-anal") = ""
                    If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                        DataGridView1(1, 23).Style.BackColor = fondVert
                    Else
                        DataGridView1(1, 23).Style.BackColor = Color.White
                    End If
            End Select
            ' The outlier rows apply only to the normal law. Other laws blank all of them.
            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                ' --------------------------------------------------------------------------------
                ' on affiche la rubrique concernant la recherche des donnée aberrante
                ' cad le test de Grubbs et le test de Dixon
                ' --------------------------------------------------------------------------------

                If .Test_Grubb Or .Test_Dixon Then
                    valeur = getString("String16")
                    DataGridView1(1, 24).Style.BackColor = fondrouge
                Else
                    valeur = getString("String17")
                    DataGridView1(1, 24).Style.BackColor = fondVert
                End If
                ' Both Grubbs rows take the Grubbs verdict's colour.
                If .Test_Grubb Then
                    DataGridView1(1, 25).Style.BackColor = fondrouge
                    DataGridView1(1, 26).Style.BackColor = fondrouge
                Else
                    DataGridView1(1, 25).Style.BackColor = fondVert
                    DataGridView1(1, 26).Style.BackColor = fondVert

                End If

                DataGridView1(1, 24).Value = valeur
                tabValues("outliers") = valeur

                ' --------------------------------------------------------------------------------
                ' On affiche le résultat du test de grubbs
                ' --------------------------------------------------------------------------------
                If .MinGR = Double.MinValue Then valeur = "" Else valeur = Format(.MinGR, "0.0000")
                DataGridView1(1, 25).Value = valeur
                tabValues("grubbs-min") = valeur

                If .maxGR = Double.MaxValue Then valeur = "" Else valeur = Format(.maxGR, "0.0000")
                DataGridView1(1, 26).Value = valeur
                tabValues("grubbs-max") = valeur


                If .Test_Grubb Then

                    DataGridView1(2, 25).Value = .nbMinGR & " " & getString("String18")
                    tabValues("grubbs-min-anal") = .nbMinGR & " " & getString("String18")
                    DataGridView1(2, 26).Value = .nbMaxGR & " " & getString("String18")
                    tabValues("grubbs-max-anal") = .nbMaxGR & " " & getString("String18")
                Else

                    DataGridView1(2, 25).Value = getString("String19")
                    tabValues("grubbs-min-anal") = getString("String19")
                    DataGridView1(2, 26).Value = getString("String19")
                    tabValues("grubbs-max-anal") = getString("String19")

                End If

                ' --------------------------------------------------------------------------------
                ' On affiche le résultat du test de dixon
                ' --------------------------------------------------------------------------------
                DataGridView1(1, 27).Style.BackColor = Color.White
                DataGridView1(1, 28).Style.BackColor = Color.White
                DataGridView1(1, 27).Value = ""
                DataGridView1(1, 28).Value = ""
                DataGridView1(2, 27).Value = ""
                DataGridView1(2, 28).Value = ""


                ' Dixon is shown only for 3 to 30 values, as percentages.
                If .nb_valeur < 31 And .nb_valeur > 2 Then
                    If .Test_Dixon Then
                        DataGridView1(1, 27).Style.BackColor = fondrouge
                        DataGridView1(1, 28).Style.BackColor = fondrouge
                    Else
                        DataGridView1(1, 27).Style.BackColor = fondVert
                        DataGridView1(1, 28).Style.BackColor = fondVert

                    End If
                    valeur = Format(.Dixon_théo * 100, "0.00") & " %"
                    DataGridView1(1, 27).Value = valeur
                    tabValues("dixon-t") = valeur

                    valeur = Format(.Dixon_Observ * 100, "0.00") & " %"
                    DataGridView1(1, 28).Value = valeur
                    tabValues("dixon-o") = valeur

                    If .Test_Dixon Then

                        DataGridView1(2, 27).Value = getString("String20")
                        tabValues("dixon-t-anal") = getString("String20")
                    Else

                        DataGridView1(2, 27).Value = getString("String19")
                        tabValues("dixon-t-anal") = getString("String19")
                    End If
                End If

            Else
                valeur = ""
                DataGridView1(1, 24).Style.BackColor = Color.White
                DataGridView1(1, 24).Value = valeur
                DataGridView1(1, 25).Style.BackColor = Color.White
                DataGridView1(1, 25).Value = valeur
                DataGridView1(1, 26).Style.BackColor = Color.White
                DataGridView1(1, 26).Value = valeur
                DataGridView1(1, 27).Style.BackColor = Color.White
                DataGridView1(1, 27).Value = valeur
                DataGridView1(1, 28).Style.BackColor = Color.White
                DataGridView1(1, 28).Value = valeur

                DataGridView1(2, 24).Value = valeur
                DataGridView1(2, 25).Value = valeur

                DataGridView1(2, 26).Value = valeur
                DataGridView1(2, 27).Value = valeur
                DataGridView1(2, 28).Value = valeur
            End If

            ' --------------------------------------------------------------------------------
            ' zone d'intervalle de tolerance prévisionelle
            ' --------------------------------------------------------------------------------

            If dessine_limites Then
                ' ---------------------------
                ' reste hors intervalle pour la population
                '----------------------------
                If .p_value_anderson = Double.MinValue Then
                    DataGridView1(1, 16).Value = " ?"
                    tabValues("sample-LSL") = " ?"
                    DataGridView1(3, 16).Value = " ?"
                    tabValues("sample-USL") = " ?"
                Else
                    Dim vedette1, vedette2 As String
                    ' Population shares come from the fitted law, multiplied by 100 with four
                    ' decimals, so 0.00135 shows as 0.1350. The " %" suffix is used when either
                    ' fit test has p > 0.05, and " ?" otherwise. The side without a limit is
                    ' blanked.
                    vedette1 = Format(.p_H_Min * 100, "0.0000")
                    vedette2 = Format(.p_H_Max * 100, "0.0000")
                    If .p_khi2 > 0.05 Or .p_value_anderson > 0.05 Then
                        vedette1 = vedette1 & " %"
                        vedette2 = vedette2 & " %"
                    Else
                        vedette1 = vedette1 & " ?"
                        vedette2 = vedette2 & " ?"
                    End If
                    Select Case don.type_de_cote
                        Case Math_Stat_C.Capabilite.TCote.Max
                            vedette1 = ""
                        Case Math_Stat_C.Capabilite.TCote.Min
                            vedette2 = ""
                    End Select

                    DataGridView1(1, 17).Value = vedette1
                    tabValues("population-LSL") = vedette1
                    DataGridView1(3, 17).Value = vedette2
                    tabValues("population-USL") = vedette2
                End If

                ' ---------------------------
                ' reste hors intervalle pour l'echantillon
                '----------------------------
                Dim vedette1Str As String = SD1.p_H_Min_ech
                Dim vedette2Str As String = SD1.p_H_Max_ech
                Select Case don.type_de_cote
                    Case Math_Stat_C.Capabilite.TCote.Max
                        vedette1Str = ""
                    Case Math_Stat_C.Capabilite.TCote.Min
                        vedette2Str = ""
                End Select
                DataGridView1(1, 16).Value = vedette1Str
                tabValues("sample-LSL") = vedette1Str
                DataGridView1(3, 16).Value = vedette2Str
                tabValues("sample-USL") = vedette2Str


                ' --------------------------------------------------------------------------------
                ' zone d'intervalle de données disponible
                ' --------------------------------------------------------------------------------
                If .sig > 0 Then
                    ' Pp uses the spread between the fitted law's outer quantiles in place of six
                    ' sigma, so one formula serves every law: tolerance 4 and spread 3 give 1.33.
                    ' minPp is its one-sided lower bound on n − 1 degrees of freedom.
                    .Pp = (don.LSS - don.LSI) / (.Q99865 - .Q0013499)
                    .minPp = .Pp / ((.nb_valeur - 1) / khi2Inv(0.05, .nb_valeur - 1)) ^ 0.5

                    Select Case don.type_de_cote
                        Case Math_Stat_C.Capabilite.TCote.Bilat
                            ' Ppk takes the worse side around the fitted median. Q50 10.2, upper
                            ' quantile 11.6 and LSS 12 give 1.8/1.4 ≈ 1.29. Lower quantile 8.8 and
                            ' LSI 8 give 2.2/1.4 ≈ 1.57. So Ppk ≈ 1.29.
                            .Ppk = Math.Min((don.LSS - .Q50) / (.Q99865 - .Q50), (.Q50 - don.LSI) / (.Q50 - .Q0013499))
                        Case Math_Stat_C.Capabilite.TCote.Max
                            .Ppk = (don.LSS - .Q50) / (.Q99865 - .Q50)
                        Case Math_Stat_C.Capabilite.TCote.Min
                            .Ppk = (.Q50 - don.LSI) / (.Q50 - .Q0013499)

                    End Select
                    ' Lower bound using the normal quantile at 0.95. n = 50 and Ppk 1.29 give 1.29
                    ' − 1.645·√(1/450 + 1.65/98) ≈ 1.06.
                    .minPpk = .Ppk - loinormale_inverse(0.95) * (1 / (9 * .nb_valeur) + .Ppk ^ 2 / (2 * (.nb_valeur - 1))) ^ 0.5
                    ' Ppm uses the midpoint-based SD1.Inertie, not the target-based inertia shown
                    ' in row 6.
                    .Ppm = (don.LSS - don.LSI) / (6 * .Inertie)

                    Dim inertiemin As Double
                    Dim decentrage As Double
                    Dim EQL As Double
                    Select Case don.type_de_cote
                        Case Math_Stat_C.Capabilite.TCote.Bilat
                            ' For a bilateral tolerance, the inertia bound uses the equivalent
                            ' degrees of freedom n(1 + d²)²/(1 + 2d²), where d is the mean's
                            ' offset from the midpoint in sigmas. d = 0 gives n, and d = 1 gives
                            ' 4n/3.
                            decentrage = Math.Abs((.Moy - (don.LSI + don.LSS) / 2) / .sig)
                            EQL = .nb_valeur * (1 + decentrage ^ 2) ^ 2 / (1 + 2 * decentrage ^ 2)
                            inertiemin = .Inertie * (EQL / khi2Inv(0.05, EQL)) ^ 0.5
                        Case Math_Stat_C.Capabilite.TCote.Max
                            decentrage = Math.Abs((.Moy) / .sig)
                            EQL = .nb_valeur * (1 + decentrage ^ 2) ^ 2 / (1 + 2 * decentrage ^ 2)
                        Case Math_Stat_C.Capabilite.TCote.Min
                            inertiemin = 0
                        Case Math_Stat_C.Capabilite.TCote.rien
                    End Select
                    .MinPpm = (don.LSS - don.LSI) / (6 * inertiemin)

                    ' Ppi compares IMax with the inertia, and MinPpi compares it with the
                    ' inertia's bound.
                    .Ppi = don.IMax / .Inertie
                    .MinPpi = don.IMax / inertiemin

                End If

                ' --------------------------------------------------------------------------------
                '   Z(process) Cp Cpk dans le contexte du court terme
                ' --------------------------------------------------------------------------------
                If capabite_court_term Then

                    ' In short-term mode, Z is 3·Pp, filled for bilateral tolerances only, and the
                    ' Cp cells are emptied.
                    If .sig > 0 And don.type_de_cote = Math_Stat_C.Capabilite.TCote.Bilat Then
                        valeur = Format(3 * .Pp, "0.00")
                        DataGridView1(1, 9).Value = valeur
                        tabValues("Z-process") = valeur
                        DataGridView1(1, 10).Value = ""
                        DataGridView1(2, 10).Value = ""
                    Else
                        valeur = ""
                        DataGridView1(1, 9).Value = valeur
                        DataGridView1(1, 10).Value = valeur
                        DataGridView1(2, 10).Value = valeur
                    End If

                    ' --------------------------------------------------------------------------------
                    ' dans le contexte de la capabilité long terme
                    ' --------------------------------------------------------------------------------
                Else

                    ' In long-term mode, Z is 3·Cp and is shown with Cp and MinCp when short-term
                    ' sigma exists, so Cp 1.33 shows Z 4.00.
                    If don.sigma_CT > 0 And don.type_de_cote = Math_Stat_C.Capabilite.TCote.Bilat Then
                        valeur = Format(3 * .Cp, "0.00")
                        DataGridView1(1, 9).Value = valeur
                        tabValues("Z-process") = valeur
                        valeur = Format(.Cp, "0.00")
                        DataGridView1(1, 10).Value = valeur
                        tabValues("cp") = valeur
                        valeur = Format(.MinCp, "0.00")
                        DataGridView1(2, 10).Value = valeur
                        tabValues("cp-capa") = valeur
                    Else
                        valeur = ""
                        DataGridView1(1, 9).Value = valeur
                        DataGridView1(1, 10).Value = valeur
                        DataGridView1(2, 10).Value = valeur
                    End If
                End If


                ' --------------------------------------------------------------------------------
                '   Z(process) Cp Cpk dans le contexte GLOBAL
                ' --------------------------------------------------------------------------------
                If .sig > 0 Then

                    ' A bilateral tolerance fills Pp, Ppk and Ppm. In short-term mode these values
                    ' sit under the Cp, Cpk and Cpm labels set by init_tableau_resultat.
                    Select Case don.type_de_cote
                        Case Math_Stat_C.Capabilite.TCote.Bilat
                            valeur = Format(.Pp, "0.00")
                            DataGridView1(1, 11).Value = valeur
                            tabValues("pp") = valeur
                            valeur = Format(.minPp, "0.00")
                            DataGridView1(2, 11).Value = valeur
                            tabValues("pp-capa") = valeur
                            valeur = Format(.Ppk, "0.00")
                            DataGridView1(1, 12).Value = valeur
                            tabValues("ppk") = valeur
                            valeur = Format(.minPpk, "0.00")
                            DataGridView1(2, 12).Value = valeur
                            tabValues("ppk-capa") = valeur
                            valeur = Format(.Ppm, "0.00")
                            DataGridView1(1, 13).Value = valeur
                            tabValues("ppm") = valeur
                            valeur = Format(.MinPpm, "0.00")
                            DataGridView1(2, 13).Value = valeur
                            tabValues("ppm-capa") = valeur

                            ' A finite IMax turns row 13 into Ppi and reuses the ppm keys for its
                            ' values.
                            If don.IMax <> Double.MaxValue Then
                                DataGridView1(0, 13).Value = "Ppi"
                                DataGridView1(0, 13).ToolTipText = getString("String50")
                                valeur = Format(.Ppi, "0.00")
                                DataGridView1(1, 13).Value = valeur
                                tabValues("ppm") = valeur
                                valeur = Format(.MinPpi, "0.00")
                                DataGridView1(2, 13).Value = valeur
                                tabValues("ppm-capa") = valeur
                            End If

                            ' Long-term ratios are Rs = Pp/Cp and Rr = Ppk/Pp. Pp 1.33 and Cp 1.6
                            ' give Rs 0.83.
                            If Not capabite_court_term Then

                                valeur = Format(.Pp / .Cp, "0.00")
                                DataGridView1(1, 14).Value = valeur
                                tabValues("rs") = valeur
                                valeur = Format(.Ppk / .Pp, "0.00")
                                DataGridView1(3, 14).Value = valeur
                                tabValues("rc") = valeur
                            Else
                                DataGridView1(1, 14).Value = ""
                                DataGridView1(3, 14).Value = ""
                            End If
                        Case Math_Stat_C.Capabilite.TCote.Max
                            If capabite_court_term Then

                                ' For a one-sided maximum, Z = (LSS − mean)/sigma, using total
                                ' sigma in short-term mode and short-term sigma otherwise. LSS 12,
                                ' mean 10 and sigma 0.5 give 4.00. The keys are Cpk or ppk
                                ' depending on the mode.
                                DataGridView1(1, 9).Value = Format(((don.LSS - .Moy) / .sig), "0.00")
                                tabValues("Z-process") = Format(((don.LSS - .Moy) / .sig), "0.00")
                                DataGridView1(1, 16).Value = ""
                                tabValues("sample-LSL") = valeur
                                valeur = Format(.Ppk, "0.00")
                                DataGridView1(1, 12).Value = valeur
                                tabValues("Cpk") = valeur

                                valeur = Format(.minPpk, "0.00")
                                DataGridView1(2, 12).Value = valeur
                                tabValues("Cpk-capa") = valeur
                            Else
                                DataGridView1(1, 9).Value = Format(((don.LSS - .Moy) / .Sigi), "0.00")
                                tabValues("Z-process") = Format(((don.LSS - .Moy) / .Sigi), "0.00")
                                DataGridView1(1, 16).Value = ""
                                tabValues("sample-LSL") = valeur
                                valeur = Format(.Ppk, "0.00")
                                DataGridView1(1, 12).Value = valeur
                                tabValues("ppk") = valeur
                                valeur = Format(.minPpk, "0.00")
                                DataGridView1(2, 12).Value = valeur
                                tabValues("ppk-capa") = valeur
                            End If
                        Case Math_Stat_C.Capabilite.TCote.Min
                            If capabite_court_term Then

                                ' The minimum side mirrors this with (mean − LSI) over the same
                                ' sigma choice.
                                DataGridView1(1, 9).Value = Format(((.Moy - don.LSI) / .sig), "0.00")
                                tabValues("Z-process") = Format(((.Moy - don.LSI) / .sig), "0.00")
                                DataGridView1(3, 16).Value = ""
                                valeur = Format(.Ppk, "0.00")
                                tabValues("sample-USL") = valeur
                                DataGridView1(1, 12).Value = valeur
                                tabValues("Cpk") = valeur
                                valeur = Format(.minPpk, "0.00")

                                DataGridView1(2, 12).Value = valeur
                                tabValues("Cpk-capa") = valeur
                            Else
                                DataGridView1(1, 9).Value = Format(((.Moy - don.LSI) / .Sigi), "0.00")
                                tabValues("Z-process") = Format(((.Moy - don.LSI) / .Sigi), "0.00")
                                DataGridView1(3, 16).Value = ""
                                valeur = Format(.Ppk, "0.00")
                                tabValues("sample-USL") = valeur
                                DataGridView1(1, 12).Value = valeur
                                tabValues("ppk") = valeur
                                valeur = Format(.minPpk, "0.00")
                                DataGridView1(2, 12).Value = valeur
                                tabValues("ppk-capa") = valeur
                            End If
                    End Select

                End If
            End If


            ' recherche le test de normalité deja utilisé
            EDC = ""

            ' The fit-test, shape and outlier rows are written a second time from the same inputs,
            ' so the cells and keys end with this second pass's values.
            Select Case don.type_de_distrib
                Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                    EDC = getString("String03")
                Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                    EDC = getString("String03")
                Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                    EDC = getString("String04")
                Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                    EDC = getString("String05")
                Case Math_Stat_C.Capabilite.type_distrib.Kernel
                    EDC = getString("String06")
                Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                    EDC = getString("String07")
                Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                    EDC = getString("String08")
            End Select

            '-------------------------------------
            ' ecriture du tableau resultat
            '-------------------------------------

            If .résolution = .Largeur Then
                DataGridView1(1, 19).Value = "Chi²"
                tabValues("relevant-test") = "Chi²"
            Else
                DataGridView1(1, 19).Value = "Anderson"
                tabValues("relevant-test") = "Anderson"
            End If

            If .p_khi2 = Double.MinValue Then
                valeur = ""
            Else
                valeur = Format(.p_khi2, "0.000")
            End If
            ' ----------------------------------------------------
            ' pour la loi de Rayleigh ou le défaut de forme 
            ' on affiche pas I'analyse du Chi², plus adapté
            ' ----------------------------------------------------

            DataGridView1(1, 20).Value = valeur
            tabValues("p-chi2") = valeur
            If .résolution = .Largeur Then

                Select Case .p_khi2

                    Case Double.MinValue

                        DataGridView1(2, 20).Value = getString("String09")
                        tabValues("p-chi2-anal") = valeur
                        DataGridView1(1, 20).Style.BackColor = Color.White

                    Case Is <= 0.05

                        DataGridView1(2, 20).Value = EDC & " " & getString("String10") ' gestion multilangue
                        tabValues("p-chi2-anal") = EDC & " " & getString("String10")
                        DataGridView1(1, 20).Style.BackColor = fondrouge

                    Case Else
                        DataGridView1(2, 20).Value = EDC & " " & getString("String11") ' gestion multilangue
                        tabValues("p-chi2-anal") = EDC & " " & getString("String11")
                        DataGridView1(1, 20).Style.BackColor = fondVert
                End Select

            Else
                DataGridView1(1, 20).Style.BackColor = Color.White
            End If

            ' --------------------------------------------------------------------------------
            '   résultat sur la probabilité que la loi soit incorrect
            ' --------------------------------------------------------------------------------

            DataGridView1(0, 21).Value = "p Anderson Dar."

            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal Then
                DataGridView1(0, 21).Value = "p Kolmogorov"
            End If
            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.Kernel Then
                DataGridView1(0, 21).Value = "p Kolmogorov"
            End If

            If .p_value_anderson <> Double.MinValue Then
                valeur = Format(.p_value_anderson, "0.000")
                DataGridView1(1, 21).Value = valeur
                tabValues("p-law") = valeur
                If .résolution <> .Largeur Then
                    If .p_value_anderson <= 0.05 Then
                        DataGridView1(2, 21).Value = EDC & " " & getString("String10") ' gestion multilangue 
                        tabValues("p-law-anal") = EDC & " " & getString("String10")
                        DataGridView1(1, 21).Style.BackColor = fondrouge
                    Else
                        DataGridView1(2, 21).Value = EDC & " " & getString("String11") ' gestion multilangue
                        tabValues("p-law-anal") = EDC & " " & getString("String11")
                        DataGridView1(1, 21).Style.BackColor = fondVert
                    End If
                Else
                    DataGridView1(1, 21).Style.BackColor = Color.White
                End If
            Else
                DataGridView1(2, 21).Value = EDC & " " & getString("String10")
                tabValues("p-law-anal") = EDC & " " & getString("String10")

            End If

            '---------------------
            ' Asymétrie
            ' ----------------------

            valeur = Format(.skewness, "0.00")
            DataGridView1(1, 22).Value = valeur
            tabValues("skewness") = valeur
            n = don.Tableau.Count
            alphaKurtosis = Skewness_alpha(n, 0.05)
            If Math.Abs(.skewness) < alphaKurtosis Then
                DataGridView1(2, 22).Value = getString("String12")
                tabValues("skewness-anal") = getString("String12")
                If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                    DataGridView1(1, 22).Style.BackColor = fondVert
                Else
                    DataGridView1(1, 22).Style.BackColor = Color.White
                End If
            Else
                DataGridView1(2, 22).Value = getString("String13")
                tabValues("skewness-anal") = getString("String13")
                If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                    DataGridView1(1, 22).Style.BackColor = fondrouge
                Else
                    DataGridView1(1, 22).Style.BackColor = Color.White
                End If
            End If

            ' ----------------------
            ' Aplatissement
            ' ----------------------
            valeur = Format(.Kurtosis, "0.00")
            DataGridView1(1, 23).Value = valeur
            tabValues("kurtosis") = valeur
            Select Case .Kurtosis
                Case Is < Kurtosis_alpha(n, 0.05) - 3
                    DataGridView1(2, 23).Value = getString("String14")
                    tabValues("kurtosis-anal") = getString("String14")
                    If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                        DataGridView1(1, 23).Style.BackColor = fondrouge
                    Else
                        DataGridView1(1, 23).Style.BackColor = Color.White
                    End If
                Case Is > Kurtosis_alpha(n, 0.95) - 3
                    DataGridView1(2, 23).Value = getString("String15")
                    tabValues("kurtosis-anal") = getString("String15")
                    If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                        DataGridView1(1, 23).Style.BackColor = fondrouge
                    Else
                        DataGridView1(1, 23).Style.BackColor = Color.White
                    End If
                Case Else
                    DataGridView1(2, 23).Value = ""
                    tabValues("kurtosis-anal") = ""
                    If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                        DataGridView1(1, 23).Style.BackColor = fondVert
                    Else
                        DataGridView1(1, 23).Style.BackColor = Color.White
                    End If
            End Select



            ' --------------------------------------------------------------------------------
            ' on affiche la rubrique concernant la recherche des donnée aberrante
            ' cad le test de Grubbs et le test de Dixon
            ' --------------------------------------------------------------------------------

            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss Then
                If .Test_Grubb Or .Test_Dixon Then
                    valeur = getString("String16")
                    DataGridView1(1, 24).Style.BackColor = fondrouge
                Else
                    valeur = getString("String17")
                    DataGridView1(1, 24).Style.BackColor = fondVert
                End If
                If .Test_Grubb Then
                    DataGridView1(1, 25).Style.BackColor = fondrouge
                    DataGridView1(1, 26).Style.BackColor = fondrouge
                Else
                    DataGridView1(1, 25).Style.BackColor = fondVert
                    DataGridView1(1, 26).Style.BackColor = fondVert

                End If

                DataGridView1(1, 24).Value = valeur
                tabValues("outliers") = valeur

                ' --------------------------------------------------------------------------------
                ' On affiche le résultat du test de grubbs
                ' --------------------------------------------------------------------------------
                If .MinGR = Double.MinValue Then valeur = "" Else valeur = Format(.MinGR, "0.0000")
                DataGridView1(1, 25).Value = valeur
                tabValues("grubbs-min") = valeur

                If .maxGR = Double.MaxValue Then valeur = "" Else valeur = Format(.maxGR, "0.0000")
                DataGridView1(1, 26).Value = valeur
                tabValues("grubbs-max") = valeur


                If .Test_Grubb Then

                    DataGridView1(2, 25).Value = .nbMinGR & " " & getString("String18")
                    tabValues("grubbs-min-anal") = .nbMinGR & " " & getString("String18")
                    DataGridView1(2, 26).Value = .nbMaxGR & " " & getString("String18")
                    tabValues("grubbs-max-anal") = .nbMaxGR & " " & getString("String18")
                Else

                    DataGridView1(2, 25).Value = getString("String19")
                    tabValues("grubbs-min-anal") = getString("String19")
                    DataGridView1(2, 26).Value = getString("String19")
                    tabValues("grubbs-max-anal") = getString("String19")

                End If

                ' --------------------------------------------------------------------------------
                ' On affiche le résultat du test de dixon
                ' --------------------------------------------------------------------------------
                DataGridView1(1, 27).Style.BackColor = Color.White
                DataGridView1(1, 28).Style.BackColor = Color.White
                DataGridView1(1, 27).Value = ""
                DataGridView1(1, 28).Value = ""
                DataGridView1(2, 27).Value = ""
                DataGridView1(2, 28).Value = ""


                If .nb_valeur < 31 And .nb_valeur > 2 Then
                    If .Test_Dixon Then
                        DataGridView1(1, 27).Style.BackColor = fondrouge
                        DataGridView1(1, 28).Style.BackColor = fondrouge
                    Else
                        DataGridView1(1, 27).Style.BackColor = fondVert
                        DataGridView1(1, 28).Style.BackColor = fondVert

                    End If
                    valeur = Format(.Dixon_théo * 100, "0.00") & " %"
                    DataGridView1(1, 27).Value = valeur
                    tabValues("dixon-t") = valeur

                    valeur = Format(.Dixon_Observ * 100, "0.00") & " %"
                    DataGridView1(1, 28).Value = valeur
                    tabValues("dixon-o") = valeur

                    If .Test_Dixon Then

                        DataGridView1(2, 27).Value = getString("String20")
                        tabValues("dixon-t-anal") = getString("String20")
                    Else

                        DataGridView1(2, 27).Value = getString("String19")
                        tabValues("dixon-t-anal") = getString("String19")
                    End If

                End If

            Else
                valeur = ""
                DataGridView1(1, 24).Style.BackColor = Color.White
                DataGridView1(1, 24).Value = valeur
                DataGridView1(1, 25).Style.BackColor = Color.White
                DataGridView1(1, 25).Value = valeur
                DataGridView1(1, 26).Style.BackColor = Color.White
                DataGridView1(1, 26).Value = valeur
                DataGridView1(1, 27).Style.BackColor = Color.White
                DataGridView1(1, 27).Value = valeur
                DataGridView1(1, 28).Style.BackColor = Color.White
                DataGridView1(1, 28).Value = valeur

                DataGridView1(2, 24).Value = valeur
                DataGridView1(2, 25).Value = valeur

                DataGridView1(2, 26).Value = valeur
                DataGridView1(2, 27).Value = valeur
                DataGridView1(2, 28).Value = valeur

            End If
            ' Repaints the grid so all the cell changes appear together.
            DataGridView1.Refresh()

        End With

    End Sub

    ''' <summary>
    ''' Builds the fixed grid layout: merged header cells, labels, tooltips and background colours.
    ''' fusionne_cellule replaces cells, so this must run before any values are written. It is run
    ''' again by the toggle after a mode change, because several labels depend on
    ''' capabite_court_term.
    ''' </summary>
    Public Sub init_tableau_resultat()

        Dim c As Integer

        With DataGridView1

            Dim gris5 As Color, gris1 As Color
            gris5 = design.gris1
            gris1 = design.gris0

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .BorderStyle = BorderStyle.Fixed3D
            .AllowUserToAddRows = False
            ' Four columns and 29 rows, addressed by index in Ecrit_tableau_resultat.
            .ColumnCount = 4
            .RowCount = 29
            .ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .ClearSelection()

            For c = 0 To .ColumnCount - 1
                .Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns(c).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next c

            ' ---------------------------------------------------------------------
            ' remplissage Cellule fusionnées
            ' ---------------------------------------------------------------------

            fusionne_cellule(0, 0, 1)
            ' Header row 0 has columns 0–1 and columns 2–3 merged, each with a resource title in
            ' capitals.
            DataGridView1(0, 0).Value = getString("String21").ToUpper()
            DataGridView1(0, 0).Style.BackColor = gris5
            DataGridView1(0, 0).Style.ForeColor = Color.White

            fusionne_cellule(2, 0, 1)
            DataGridView1(2, 0).Style.BackColor = gris5
            DataGridView1(2, 0).Style.ForeColor = Color.White
            DataGridView1(2, 0).Value = getString("String35").ToUpper()
            DataGridView1(2, 0).ToolTipText = getString("String36")
            DataGridView1(2, 0).ToolTipText = DataGridView1(2, 1).ToolTipText

            ' Every cell in rows 1 to 28 is centred; row 0 keeps the default left alignment.
            For l As Integer = 1 To 28
                For c = 0 To 3
                    DataGridView1(c, l).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Next
            Next l

            ' The label column is greyed, except rows 8 and 15, which are merged section headers
            ' coloured below, and row 17, which gets its colour with its label.
            For l As Integer = 1 To 28

                If l <> 8 And l <> 15 And l <> 17 Then
                    DataGridView1(0, l).Style.BackColor = gris1
                End If
            Next l
            DataGridView1(0, 1).Value = getString("String22").ToUpper()
            DataGridView1(0, 1).ToolTipText = getString("String23")

            DataGridView1(2, 1).Value = getString("String37")
            DataGridView1(2, 1).Style.BackColor = gris1
            DataGridView1(3, 1).Value = getString("String38")
            DataGridView1(3, 1).Style.BackColor = gris1
            DataGridView1(1, 1).ToolTipText = DataGridView1(0, 1).ToolTipText


            DataGridView1(0, 2).Value = getString("String24")
            DataGridView1(0, 2).ToolTipText = getString("String25")
            DataGridView1(1, 2).ToolTipText = DataGridView1(0, 2).ToolTipText

            DataGridView1(0, 3).Value = getString("String26")

            ' Long-term mode shows the short-term sigma label in row 5; short-term mode blanks row
            ' 5 and gives row 4 its own tooltip.
            If Not capabite_court_term Then
                DataGridView1(0, 4).Value = getString("String27")
                DataGridView1(0, 4).ToolTipText = getString("String28")

                DataGridView1(0, 5).ToolTipText = getString("String30")
                DataGridView1(1, 4).ToolTipText = DataGridView1(0, 4).ToolTipText

                DataGridView1(0, 5).Value = getString("String29")
                DataGridView1(1, 5).ToolTipText = DataGridView1(0, 5).ToolTipText
            Else
                DataGridView1(0, 4).ToolTipText = GestionLangues.GestionLangues.getString("Ecart type court terme, il est calculé sur l'ensemble des valeurs de l'échantillon")
                DataGridView1(1, 4).ToolTipText = DataGridView1(0, 4).ToolTipText

                DataGridView1(0, 5).Value = ""
                DataGridView1(1, 5).ToolTipText = ""
            End If

            DataGridView1(0, 6).Value = getString("String31")
            DataGridView1(0, 6).ToolTipText = getString("String32")
            DataGridView1(1, 6).ToolTipText = DataGridView1(0, 6).ToolTipText

            DataGridView1(0, 7).Value = getString("String33")
            DataGridView1(0, 7).ToolTipText = getString("String34")
            DataGridView1(1, 7).ToolTipText = DataGridView1(0, 7).ToolTipText

            DataGridView1(2, 6).Value = getString("String39")
            DataGridView1(2, 6).Style.BackColor = gris1
            DataGridView1(2, 6).ToolTipText = getString("String40")

            DataGridView1(2, 7).ToolTipText = DataGridView1(2, 6).ToolTipText


            DataGridView1(3, 6).Value = getString("String41")
            DataGridView1(3, 6).Style.BackColor = gris1
            DataGridView1(3, 6).ToolTipText = getString("String42")

            DataGridView1(3, 7).ToolTipText = DataGridView1(3, 6).ToolTipText


            fusionne_cellule(0, 8, 3)
            DataGridView1(0, 8).Value = getString("String43").ToUpper()
            DataGridView1(0, 8).Style.BackColor = gris5
            DataGridView1(0, 8).Style.ForeColor = Color.White

            DataGridView1(0, 9).Value = getString("String44")
            DataGridView1(0, 9).ToolTipText = getString("String45")
            ' The labels of rows 10–13 depend on the mode. Short-term mode leaves row 10 blank and
            ' shows Cp, Cpk and Cpm in rows 11–13; long-term mode shows Cp, Pp, Ppk and Ppm in
            ' rows 10–13. They must stay in step with the rows Ecrit_tableau_resultat writes.
            If capabite_court_term Then
                DataGridView1(0, 10).Value = ""
                DataGridView1(0, 11).Value = "Cp"
                DataGridView1(0, 11).ToolTipText = getString("String46")

                DataGridView1(0, 12).Value = "Cpk"
                DataGridView1(0, 12).ToolTipText = GestionLangues.GestionLangues.getString("Le Cpk est calculé en divisant l'intervalle de tolérance par 6 écart types. Il traduit la capabilité attendue d'un processus si celui ci est centré sur la cible")
                DataGridView1(0, 13).Value = "Cpm"
                DataGridView1(0, 13).ToolTipText = getString("String49")
            Else

                DataGridView1(0, 10).Value = "Cp"
                DataGridView1(0, 10).ToolTipText = getString("String46")

                DataGridView1(0, 11).Value = "Pp"
                DataGridView1(0, 11).ToolTipText = getString("String47")

                DataGridView1(0, 12).Value = "Ppk"
                DataGridView1(0, 12).ToolTipText = getString("String48")

                DataGridView1(0, 13).Value = "Ppm"
                DataGridView1(0, 13).ToolTipText = getString("String49")

            End If

            ' Columns 2–3 of row 9 are merged into a small-font caption above the lower-bound
            ' cells of rows 10–13.
            fusionne_cellule(2, 9, 1)
            DataGridView1(2, 9).Value = getString("String51")
            DataGridView1(2, 9).ToolTipText = getString("String52")
            DataGridView1(2, 9).Style.BackColor = gris5
            DataGridView1(2, 9).Style.ForeColor = Color.White
            DataGridView1(2, 9).Style.Font = New Font(design.font, 6, FontStyle.Regular)

            ' Columns 2–3 are merged in each capability row to hold its lower bound.
            For c = 10 To 13
                fusionne_cellule(2, c, 1)
                DataGridView1(2, c).Style.BackColor = Color.White
                DataGridView1(3, c).Style.BackColor = Color.White
            Next c

            If Not capabite_court_term Then

                ' Literal French keys go through getString, which returns an empty string when the
                ' key is not a resource name. The Rs and Rr rows exist only in long-term mode.
                DataGridView1(0, 14).Value = getString("Rs")
                DataGridView1(0, 14).ToolTipText = getString("Rs, Ratio de Stabilité = Pp/Cp")
                DataGridView1(0, 14).Style.BackColor = gris1

                DataGridView1(2, 14).Value = getString("Rr")
                DataGridView1(2, 14).ToolTipText = getString("Rr, Ratio de réglage = Ppk/Pp")
                DataGridView1(2, 14).Style.BackColor = gris1
            Else
                DataGridView1(0, 14).Value = ""
                DataGridView1(2, 14).Value = ""
            End If

            ' Rows 15 and 18 are full-width section headers spanning columns 0 to 3.
            fusionne_cellule(0, 15, 3)
            DataGridView1(0, 15).Value = getString("String53").ToUpper()
            DataGridView1(0, 15).Style.BackColor = gris5
            DataGridView1(0, 15).Style.ForeColor = Color.White


            DataGridView1(0, 16).Value = getString("Hors Mini (Echantillon)") 'gestion multilangue
            DataGridView1(0, 16).Style.BackColor = gris1
            DataGridView1(0, 16).ToolTipText = getString("String55")

            DataGridView1(2, 16).Value = getString("Hors Maxi (Echantillon)") 'gestion multilangue
            DataGridView1(2, 16).Style.BackColor = gris1

            DataGridView1(0, 17).Value = getString("Hors Mini") 'gestion multilangue
            DataGridView1(0, 17).Style.BackColor = gris1
            DataGridView1(0, 17).ToolTipText = getString("String55")

            DataGridView1(2, 17).Value = getString("Hors Maxi") 'gestion multilangue
            DataGridView1(2, 17).Style.BackColor = gris1
            DataGridView1(1, 17).ToolTipText = getString("String57")


            fusionne_cellule(0, 18, 3)
            DataGridView1(0, 18).Value = getString("String58").ToUpper()
            DataGridView1(0, 18).Style.BackColor = gris5
            DataGridView1(0, 18).Style.ForeColor = Color.White

            DataGridView1(0, 19).Value = getString("String59")
            DataGridView1(0, 19).ToolTipText = getString("String60")

            DataGridView1(0, 20).Value = "p chi²"
            DataGridView1(0, 20).ToolTipText = getString("String61")

            DataGridView1(0, 21).Value = "p Anderson Dar."

            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal Then
                DataGridView1(0, 21).Value = "p Kolmogorov"
            End If
            If don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.Kernel Then
                DataGridView1(0, 21).Value = "p Kolmogorov"
            End If
            DataGridView1(0, 21).ToolTipText = getString("String62")

            DataGridView1(0, 22).Value = "Skewness"
            DataGridView1(0, 22).ToolTipText = getString("String63")

            DataGridView1(0, 23).Value = "Kurtosis"
            DataGridView1(0, 23).ToolTipText = getString("String64")

            DataGridView1(0, 24).Value = getString("String65")
            DataGridView1(0, 24).ToolTipText = getString("String66")

            DataGridView1(0, 25).Value = "Min Grubbs"
            DataGridView1(0, 25).ToolTipText = getString("String67")

            DataGridView1(0, 26).Value = "Max Grubbs"
            DataGridView1(0, 26).ToolTipText = getString("String68")

            DataGridView1(0, 27).Value = getString("String69")
            DataGridView1(0, 27).ToolTipText = getString("String70")

            DataGridView1(0, 28).Value = getString("String71")
            DataGridView1(0, 28).ToolTipText = getString("String72")

            ' Columns 2–3 are merged for the fit and outlier comments in rows 19 to 28.
            fusionne_cellule(2, 19, 1)
            DataGridView1(2, 19).Value = getString("String73").ToUpper()

            DataGridView1(2, 19).Style.BackColor = gris1

            For c = 20 To 28
                fusionne_cellule(2, c, 1)
                DataGridView1(2, c).Style.BackColor = Color.White
                DataGridView1(3, c).Style.BackColor = Color.White
            Next c

            ' Fixed column widths in pixels, with the label column the widest.
            .Columns(0).Width = 100
            .Columns(1).Width = 65
            .Columns(2).Width = 70
            .Columns(3).Width = 70

        End With
        ' Marks the layout as built. This lets the toggle handler act, and lets Affiche skip
        ' rebuilding the grid.
        init_ok = True
    End Sub


    Private init_ok As Boolean = False

    ''' <summary>
    ''' Fusione set cellules
    ''' </summary>
    ''' <param name="col">Colonne</param>
    ''' <param name="lig">Ligne</param>
    ''' <param name="nb">Nombre de cellules</param>
    Sub fusionne_cellule(ByVal col, ByVal lig, ByVal nb)

        ' Replaces cells col to col + nb inclusive with mergecell objects that span that range, so
        ' nb 1 merges two cells and nb 3 merges four. Replacing a cell discards its value and
        ' style, so this is called before they are set. The parameters are untyped and late-bound.
        Dim c

        For c = col To col + nb Step 1
            DataGridView1.Rows(lig).Cells(c) = New DataGridView_MergeDemo.mergecell
            With CType(DataGridView1.Rows(lig).Cells(c), DataGridView_MergeDemo.mergecell)
                .LeftColumn = col
                .RightColumn = col + nb
            End With
        Next

    End Sub

    Public Function CalculQuartileSansSigma(ByVal percent As Double, ByVal typeDistrib As Math_Stat_C.Capabilite.type_distrib)

        ' Quantile of the fitted law at probability percent, built from parametre_loi. The normal
        ' law and unknown types return Double.MaxValue, leaving the caller to work from sigma. No
        ' return type is declared, so the result is an Object.
        Dim valeur As Double
        Select Case typeDistrib
            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                Dim w As New Meta.Numerics.Statistics.Distributions.WeibullDistribution(parametre_loi(0), parametre_loi(1))
                valeur = w.InverseLeftProbability(percent)
            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                Dim w As New Meta.Numerics.Statistics.Distributions.WeibullDistribution(parametre_loi(0), parametre_loi(1))
                ' The location parameter is added back after the two-parameter quantile.
                valeur = w.InverseLeftProbability(percent) + parametre_loi(2)
            Case Math_Stat_C.Capabilite.type_distrib.Kernel
                ' The kernel estimate is rebuilt from the data on each call.
                Dim w As New Kernel(don.Tableau.ToArray)
                valeur = w.inverseprobability(percent)
            Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                valeur = inverseprob_loiDF(percent, parametre_loi(0), parametre_loi(1))

            Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                Dim s As New Meta.Numerics.Statistics.Distributions.NormalDistribution()
                ' The standard normal quantile is mapped back to the data scale through
                ' transforme_N_LN.
                valeur = transforme_N_LN(s.InverseLeftProbability(percent), parametre_loi(0), parametre_loi(1), parametre_loi(2))

            Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                Dim s As New math_stat.Math_stat.Rayleight(don.Tableau)
                valeur = s.InverseLeftProbability(percent)
            Case Math_Stat_C.Capabilite.type_distrib.loi_gauss
                valeur = Double.MaxValue
            Case Else
                valeur = Double.MaxValue
        End Select
        Return valeur
    End Function

    Public Sub InitParametreLoi(ByVal typeDistrib As Math_Stat_C.Capabilite.type_distrib)

        ' Recomputes the data and statistics, then fits the chosen law into parametre_loi. trace
        ' later replaces these values with those from Capabilite.
        init()

        statistique_descriptive()

        Select Case typeDistrib
            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2

                Dim sample As New Meta.Numerics.Statistics.Sample
                ' Weibull needs positive values. Non-positive values become 0.001·median (a median
                ' of 5 gives 0.005), and don.Tableau is replaced by the adjusted sample for good.
                If don.Tableau.Minimum <= 0 Then
                    Dim valeurAjout As Double = 0.001 * (don.Tableau.Median - 0)
                    For Each x In don.Tableau.ToList

                        If x <= 0 Then
                            sample.Add(valeurAjout)
                        Else
                            sample.Add(x)
                        End If

                    Next
                    don.Tableau = sample
                End If


                ' FitToWeibull from Meta.Numerics returns a scale and a shape, stored at indexes 0
                ' and 1 in the order the WeibullDistribution constructors in this class take them.
                Dim weibull2 As Meta.Numerics.Statistics.Distributions.WeibullFitResult = Meta.Numerics.Statistics.Univariate.FitToWeibull(don.Tableau.ToList)

                parametre_loi(1) = CDbl(weibull2.Shape.Value)
                parametre_loi(0) = CDbl(weibull2.Scale.Value)
            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3

                Dim tempDBD As New List(Of Double)
                Dim GOFminus1 As Double
                Dim valeur2 As Double

                Dim valeur = Me.don.Tableau.Minimum

                ' The location search starts two sigmas below the minimum. A minimum of exactly 0
                ' starts just below zero instead, at −0.001·median.
                parametre_loi(2) = valeur - 2 * Math_Stat_C.Function_stat.STD(don.Tableau)
                If valeur = 0 Then _
                   parametre_loi(2) = -0.001 * don.Tableau.Median

                Dim increment As Double
                ' Steps of sigma/1000, so starting two sigmas below the minimum, the search takes
                ' at most about 2000 fits.
                increment = Math_Stat_C.Function_stat.STD(don.Tableau) / 1000

                GOFminus1 = 0

                ' The location rises while the fit probability keeps increasing. It stops on the
                ' first drop, or when the location reaches the minimum, so every fit keeps the
                ' shifted values above 0.
                Do

                    tempDBD.Clear()

                    For i As Integer = 0 To don.Tableau.Count - 1
                        tempDBD.Add(don.Tableau(i) - parametre_loi(2))

                    Next

                    Dim weib3 = Meta.Numerics.Statistics.Univariate.FitToWeibull(tempDBD.ToList)

                    parametre_loi(1) = CDbl(weib3.Shape.Value)
                    parametre_loi(0) = CDbl(weib3.Scale.Value)

                    ' The change in fit probability since the previous step. The first step
                    ' compares with 0, so it is never negative.
                    valeur2 = weib3.GoodnessOfFit.Probability - GOFminus1

                    GOFminus1 = weib3.GoodnessOfFit.Probability
                    parametre_loi(2) += increment

                Loop Until valeur2 < 0 Or parametre_loi(2) >= valeur

                ' le bonne valeur est la précédente
                parametre_loi(2) -= increment

            Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3

                ' The lognormal3 class supplies a1, b1 and c1 directly, with no search here.
                Dim ln3 As New math_stat.Math_stat.lognormal3(don.Tableau)
                parametre_loi(0) = ln3.a1
                parametre_loi(1) = ln3.b1
                parametre_loi(2) = ln3.c1
            Case Else

        End Select

    End Sub


    ''' <summary>
    ''' Transforme à partir de la loi Lognormal vers la loi normale
    ''' </summary>
    ''' <param name="x">point</param>
    ''' <param name="a">paramètre : a</param>
    ''' <param name="b">paramètre : b</param>
    ''' <param name="c">paramètre : c</param>
    ''' <returns>Retourne la loi Lognormal</returns>
    Public Function transforme_LN_N(ByVal x As Double, ByVal a As Double, ByVal b As Double, ByVal c As Double) As Double

        ' z = a + b·ln(x − c), so a 0, b 1, c 2 and x = 2 + e give 1. Points at or below c return
        ' Double.MaxValue, which a normal CDF reads as 1.
        Dim fuite As Double
        If x - c <= 0 Then
            fuite = Double.MaxValue
        Else
            fuite = a + b * Math.Log((x - c))
        End If
        Return fuite

    End Function
    ''' <param name="x">point</param>
    ''' <param name="a">paramètre : a</param>
    ''' <param name="b">paramètre : b</param>
    ''' <param name="c">paramètre : c</param>
    ''' <returns>Retourne la loi normale</returns>
    Public Function transforme_N_LN(x As Double, a As Double, b As Double, c As Double) As Double
        ' Inverse of transforme_LN_N: x = exp((z − a)/b) + c, so z 1 with the same parameters
        ' returns 2 + e.
        Return Math.Exp((x - a) / b) + c
    End Function


    ''' <summary>
    ''' Réinitialise tous les boutons radios rattachés au type de distributions disponibles
    ''' </summary>
    ''' <param name="typeD">Type de distribution</param>
    Public Sub SelectRadioBtn(typeD As Math_Stat_C.Capabilite.type_distrib)

        ' Only sets Checked. The law handlers listen to Click, so no redraw and no event follow.
        Select Case typeD

            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull2
                RadioButton2_Weibull2.Checked = True
            Case Math_Stat_C.Capabilite.type_distrib.loi_weibull3
                RadioButton3_Weibull3.Checked = True
            Case Math_Stat_C.Capabilite.type_distrib.Kernel
                RadioButton5_Kernel.Checked = True
            Case Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
                RadioButtonForme.Checked = True
            Case Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
                RadioButton_log3.Checked = True
            Case Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
                RadioButtonRayleigt.Checked = True
            Case Else
                RadioButton1_gauss.Checked = True
        End Select

    End Sub

    Private Sub RadioButton2_Weibull2_Click(sender As Object, e As EventArgs) Handles RadioButton2_Weibull2.Click
        ' Weibull 2P needs non-negative data. Otherwise a message is shown and the Gauss button is
        ' clicked in code; its handler redraws and raises the event.
        If don.Tableau.Min >= 0 Then
            don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_weibull2
            trace()
            ThrowDistribEvent(sender)
        Else
            MessageBox.Show(getString("Non applicable avec des valeurs négatives"), "Ixsato")
            RadioButton1_gauss.PerformClick()
        End If
    End Sub

    Private Sub RadioButton1_gauss_Click(sender As Object, e As EventArgs) Handles RadioButton1_gauss.Click
        ' The order for an accepted change: store the law, redraw, then notify the host.
        don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_gauss
        trace()
        ThrowDistribEvent(sender)
    End Sub

    Private Sub RadioButton5_Kernel_Click(sender As Object, e As EventArgs) Handles RadioButton5_Kernel.Click
        don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.Kernel
        trace()
        ThrowDistribEvent(sender)
    End Sub

    Private Sub RadioButton3_Weibull3_Click(sender As Object, e As EventArgs) Handles RadioButton3_Weibull3.Click
        don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_weibull3
        trace()
        ThrowDistribEvent(sender)
    End Sub

    Private Sub RadioButton_log3_Click(sender As Object, e As EventArgs) Handles RadioButton_log3.Click
        ' No sign check here; trace itself tests whether the lognormal transformation fits and
        ' falls back to the normal law.
        don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_lognormal3
        trace()
        ThrowDistribEvent(sender)
    End Sub

    Private Sub RadioButtonForme_Click(sender As Object, e As EventArgs) Handles RadioButtonForme.Click
        If don.Tableau.Min >= 0 Then
            don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_FoldedNormal
            trace()
            ThrowDistribEvent(sender)
        Else
            MessageBox.Show(getString("Non applicable avec des valeurs négatives"), "Ixsato")
            RadioButton1_gauss.PerformClick()
        End If
    End Sub

    Private Sub RadioButtonRayleigt_Click(sender As Object, e As EventArgs) Handles RadioButtonRayleigt.Click
        If don.Tableau.Min >= 0 Then
            don.type_de_distrib = Math_Stat_C.Capabilite.type_distrib.loi_rayleigh
            trace()
            ThrowDistribEvent(sender)
        Else
            MessageBox.Show(getString("Non applicable avec des valeurs négatives"), "Ixsato")
            RadioButton1_gauss.PerformClick()
        End If
    End Sub

    Private Sub ThrowDistribEvent(ByVal sender As Object)

        ' Packs the current law and colonne. sender is the radio button that was clicked.
        Dim e As New Math_Stat_C.Capabilite.DistribEventArgs
        e.typeDistrib = don.type_de_distrib
        e.colonne = colonne
        RaiseEvent DistribEventHandler(sender, e)

    End Sub

    Private Sub Synth_capa_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ' Buttons are placed in eighths of (panel width − 200). A width of 1000 gives steps of
        ' 100, so Weibull 2P sits at 200, Rayleigh at 600 and the parameter label at 670.
        RadioButton1_gauss.Left = 2
        RadioButton5_Kernel.Left = 2 + (Panel1.Width - 200) / 8
        RadioButton2_Weibull2.Left = 2 * (Panel1.Width - 200) / 8
        RadioButton3_Weibull3.Left = 3 * (Panel1.Width - 200) / 8
        RadioButton_log3.Left = 4 * (Panel1.Width - 200) / 8
        RadioButtonForme.Left = 5 * (Panel1.Width - 200) / 8
        RadioButtonRayleigt.Left = 6 * (Panel1.Width - 200) / 8

        Label_parametres.Left = -30 + 7 * (Panel1.Width - 200) / 8


    End Sub

    Private Sub Button_transform_Click(sender As Object, e As EventArgs) Handles Button_transform.Click


        RaiseEvent transformations_non_normale()
    End Sub


    Public Enum TCote
        cible = 1
        Max = 2
        Min = 3
        rien = 0
    End Enum

    Public Enum langues
        Francais = 0
        Anglais = 1
    End Enum

    Private Sub ToggleSwitch1_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch1.CheckedChanged

        ' Does nothing until the grid exists, or when the state has not changed.
        If init_ok Then
            If Me.capabite_court_term <> ToggleSwitch1.Checked Then
                capabite_court_term = ToggleSwitch1.Checked
                ' Relabels the grid for the new mode and rewrites the values from the current SD1,
                ' without recomputing statistics or redrawing the chart, then notifies the host.
                init_tableau_resultat()
                Ecrit_tableau_resultat()
                RaiseEvent changement_capa()
            End If
        End If


    End Sub
End Class
