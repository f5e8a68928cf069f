' Holds the shared state of a machining simulation in module-level globals: the part's twelve
' dimensions, correction matrices and flags, control-chart buffers, production counters and
' SourceGrid cell styles used by the forms. Init_param defines the part and fixed parameters,
' draws random wear increments and starting offsets, and sets up the cell styles. Initialisation
' resets a production run: counters, clock display, chart storage and control-chart factors.
' calcul_stat and statistique_des_echant compute statistics for the characteristic selected by
' Numcote (1 diameter, 2 length, 3 concentricity). Init_param must run before génère_usure is
' called elsewhere, because only it sizes Tab_evolution.
Imports math_stat.Math_stat
Imports statdes

Module Init
    Public Const NumLic As Short = 6
    Public Const Titre As String = "BRIRENEX - Simulation pilotage Inertiel "
    Public Demo As Boolean = True
    Public Structure tab_histo
        Dim Histo() As Double
    End Structure
    ''' <summary>
    ''' One drawing dimension: target, lower and upper specification limits. Init_param sets IMax
    ''' and SigCT as ratios, but never sets SigLT, Moy_Mes or Freq_contr.
    ''' </summary>
    Public Structure struct_cote
        Dim Nom As String
        Dim Cible, LSL, USL, IMax As Double
        Dim SigCT, SigLT As Double
        Dim Moy_Mes As String
        Dim Freq_contr As String
    End Structure
    Public Structure limites
        Dim LSCX, LICX As Double
        Dim LSCR As Double
        Dim LSCS As Double
    End Structure
    Public Structure mes_pieces
        Dim dat As DateTime
        Dim x() As Double
        Dim num_pièces() As String
        Dim Reg() As String
    End Structure
    Public Structure echantillon
        Dim ech() As mes_pieces
    End Structure
    Public Structure pièce
        Dim nom As String
        Dim Ord_fab As String
        Dim cotes_plan() As struct_cote
        Dim lim_cont() As limites
    End Structure
    ''' <summary>
    ''' Chart storage sized by Initialisation. statistique_des_echant reads valeur(sample, position
    ''' in sample, characteristic), with samples numbered from 1 and taille(sample) giving each
    ''' sample's size.
    ''' </summary>
    Public Structure typetab_carte
        Dim taille() As Integer
        Dim valeur(,,) As Double
        Dim x(,,) As Double
    End Structure
    ''' <summary>
    ''' cible starts at 1, so Max is 2 and Min is 3. cible is used with two-sided limits; Max is
    ''' used for concentricity, which has only an upper limit and a lower bound of 0.
    ''' </summary>
    Public Enum TCote
        cible = 1
        Max
        Min
    End Enum
    Public Structure Don_hist
        Dim Nb As Integer
        Dim Milieu As Double
    End Structure
    ''' <summary>
    ''' Descriptive-statistics record filled by calcul_stat: de and à bound the value range, His
    ''' holds histogram classes, and LSI and LSS are the limits for the chosen characteristic.
    ''' </summary>
    Public Structure SD
        Dim His() As Don_hist
        Dim Comp, car As Integer
        Dim Pièce As String
        Dim caract As String
        Dim type_de_cote As TCote
        Dim de, à As Integer
        Dim Largeur As Double
        Dim nb_classe, nb_valeur As Integer
        Dim LSS, LSI As Double
        Dim Max, Min, Moy, sig, Sigi As Double
        Dim définition As Double
        Dim Q1, Q2, Q3 As Double
    End Structure
    Public projet_path_data As String
    Public piece As pièce

    Public Tab_Val() As mes_pieces                      ' données dimensionnelles
    Public Tab_cart() As echantillon
    Public echantillon_actuel As Integer
    ''' <summary>
    ''' Ten corrector names. Masque_correcteur(10) has 11 slots, indices 0 to 10.
    ''' </summary>
    Public Tab_Nom_correcteur() As String = {"T01X", "T02Xa", "T02Xb", "T03X", "T04X", "T01Z", "T02Z", "T03Za", "T03Zb", "T04Z"}
    Public Masque_correcteur(10) As Boolean
    Public tab_correcteur(12) As Double
    Public tab_filtrage_cote(12) As Boolean
    Public SD1 As SD
    Public Numcote As Short
    Public Type_de_correction As Short = 0
    Public Tab_evolution() As Double
    Public valeurs_théo() As Double
    ''' <summary>
    ''' Init_param clears rows 1 to 12 and columns 1 to 10 only, so row 0 and column 0 are never
    ''' touched by the code shown.
    ''' </summary>
    Public Matrice_incidence(12, 10) As Double
    Public matrice_pilotage(10, 12) As Double
    Public matrice_pilotage_ponderee(10, 12) As Double
    Public mesure_moy(12) As Double
    Public pondération_inertielle As Boolean = True, Filtrage_écarts As Boolean = True, filtre_beta As Boolean = False, pondération_réglage As Boolean = False
    Public beta As Double = 0.1
    Public filtrage_sur_correcteurs As Boolean = False
    Public correction_complete As Boolean = True
    Public EtatAnim As Short                            ' etat machine pour la simulation : cycle dynamique
    Public compteur As Short                            ' compteur generale : scrutation de la machine
    Public dispersion As Short
    Public Cm As Double
    Public Cm0 As Double
    Public SimSPC As Double
    Public nb_defaut_visuel As Integer
    Public prod_outil As Short
    Public Lot As Integer
    Public Total_prod As Short
    Public prod_lot As Short
    Public type_evolution As Short
    Public Longval As Double
    Public diamval As Double
    Public Regl_Diam, Regl_Long As Boolean
    Public Reglage
    Public Piece_cont As Short
    Public Piece_Aff As Short
    Public Prod As Double
    Public Cout As Double
    Public Hmax_Long, Hmax_diam, Hmax_Conc As Short
    Public Hmin_Long, Hmin_Diam As Short
    Public Heures, Minutes As Short
    Public Jours As String
    Public Heures_ch
    Public Incrément As Double
    Public moy_diam As Double
    Public moy_conc As Double
    Public moy_long As Double

    Public dir_sauvegarde As String
    Public dir_général As String
    Public NomClient As String
    Public Norme_capa As Short

    ''' <summary>
    ''' Tab_S and Tab_X are indexed by Numcote from 1; calcul_stat divides Tab_S(Numcote) by Cm and
    ''' by 1000.
    ''' </summary>
    Public Tab_cmm(11, 4) As Double
    Public Tab_carte As typetab_carte
    Public Taille_ech As Integer
    Public Tab_S(4) As Double
    Public Tab_X(4) As Double
    Public Tab_T() As Integer = {0, 40, 60, 50}
    Public nb_echant As Integer
    ''' <summary>
    ''' Initialisation fills A2, A2T, D4 and d2 for subgroup sizes 2 to 6 only; other indices stay
    ''' 0.
    ''' </summary>
    Public A2(10), A2T(10), D4(10), Elargissement(4) As Double
    Public Message As Boolean
    Public d2(10) As Double
    Public Position_curseur As Short
    Public Masque_carte As Boolean
    Public Vérification As Short
    Public NumeroCote As Short
    Public Diametre As Double
    Public concentricite As Double
    Public Longueur As Double
    Public Init1 As Boolean
    Public première As Short
    Public dynamique_diam, dynamique_long As Double
    Public maxi As Short
    Public TypedeCarte As String
    Public RatioRéglage As Double
    Public VC As Double
    Public TypeOutil As Short
    Public Avance, Prof_Passe As Double
    Public RetRL As Short
    Public ParCT, ParCL
    Public config_best_of(,) As Boolean
    Public capa_best_of() As Double
    Public méthode_dlpp As String
    Public Cpi_max_desirabilité As Double = 3.0

    ''' <summary>
    ''' These cell views get their colours and centring in Init_param, so grids that use them must
    ''' be built after it runs.
    ''' </summary>
    Public rouge As New SourceGrid.Cells.Views.Cell
    Public vert As New SourceGrid.Cells.Views.Cell
    Friend WithEvents ControllerPerso As New SourceGrid.Cells.Controllers.CustomEvents
    Friend WithEvents ControllerPerso1 As New SourceGrid.Cells.Controllers.CustomEvents
    Public red As New SourceGrid.Cells.Views.Cell
    Public Yellow As New SourceGrid.Cells.Views.Cell
    Public green As New SourceGrid.Cells.Views.Cell
    Public gris As New SourceGrid.Cells.Views.Cell
    Public blanc As New SourceGrid.Cells.Views.Cell
    Public cyan As New SourceGrid.Cells.Views.Cell
    ''' <summary>
    ''' The "00.00" format pads to two integer digits and rounds to two decimals, e.g. Cout = 3.5
    ''' shows "03.50 €".
    ''' </summary>
    Sub Affiche_cout()
        Form_principale.aff_cout.Text = Format(Cout, "00.00") + " €"
    End Sub
    ''' <summary>
    ''' Randomize reseeds from the timer. Int(Rnd() * 300) yields 0 to 299, so with Total_prod = 0
    ''' the count lands between 1300 and 1599.
    ''' </summary>
    Public Sub calc_app_visu()
        Randomize()
        nb_defaut_visuel = CInt(Total_prod + 1300 + Int(Rnd() * 300))
    End Sub
    ''' <summary>
    ''' Each of the ten entries is its mean plus Math_stat.gauss(sigma), divided by 1000. For
    ''' example, mean 0.01 with a draw of 0.002 gives 0.012 / 1000 = 1.2E-5. Indices 10 and 11 are
    ''' not written and stay at whatever they held. Tab_evolution must already be sized, as
    ''' Init_param does, or the first assignment fails.
    ''' </summary>
    Public Sub génère_usure()
        Dim moyenne As Double = 0.01                                    'diametre
        Dim sigma As Double = 0.005
        Dim valeur As Double = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(0) = valeur / 1000

        moyenne = 0.01                                    'longueur
        sigma = 0.004
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(1) = valeur / 1000

        moyenne = 0.005                                    'concentricite
        sigma = 0.007
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(2) = valeur / 1000

        moyenne = 0.008                                    'diametre 3
        sigma = 0.005
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(3) = valeur / 1000

        moyenne = 0.012                                    'diametre 4
        sigma = 0.009
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(4) = valeur / 1000

        moyenne = 0.01                                    'diametre 5
        sigma = 0.004
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(5) = valeur / 1000

        moyenne = 0.005                                    'diametre 5
        sigma = 0.005
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(6) = valeur / 1000

        moyenne = 0.01                                    'diametre 5
        sigma = 0.004
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(7) = valeur / 1000

        moyenne = 0.0013                                    'diametre 5
        sigma = 0.005
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(8) = valeur / 1000

        moyenne = 0.005                                    'diametre 5
        sigma = 0.008
        valeur = moyenne + Math_stat.gauss(sigma)
        Tab_evolution(9) = valeur / 1000


    End Sub

    ''' <summary>
    ''' Sets up the fixed part definition, model parameters and cell styles. It also draws random
    ''' wear and starting offsets, so each call gives different values.
    ''' </summary>
    Sub Init_param()
        Dim I, J As Integer

        ' ********  definition de la piece ********
        With piece
            .nom = "Boitier inertiel"
            .Ord_fab = "OF 542-235"
            ' ReDim to 11 gives twelve dimensions, indices 0 to 11.
            ReDim .cotes_plan(11)
            ReDim valeurs_théo(11)
            .cotes_plan(0).Nom = "L a"
            .cotes_plan(0).Cible = 5.4
            .cotes_plan(0).LSL = 5.3
            .cotes_plan(0).USL = 5.5
            ' IMax and SigCT are stored as ratios. For dimension 0, IMax = 2/60 ≈ 0.0333 and SigCT
            ' = 2/90 ≈ 0.0222.
            .cotes_plan(0).IMax = 2 / 60
            .cotes_plan(0).SigCT = 2 / 90

            .cotes_plan(1).Nom = "L b"
            .cotes_plan(1).Cible = 3.72
            .cotes_plan(1).LSL = 3.71
            .cotes_plan(1).USL = 3.73
            .cotes_plan(1).IMax = 0.2 / 60
            .cotes_plan(1).SigCT = 0.2 / 120

            .cotes_plan(2).Nom = "L c"
            .cotes_plan(2).Cible = 2.12
            .cotes_plan(2).LSL = 2.08
            .cotes_plan(2).USL = 2.16
            .cotes_plan(2).IMax = 0.8 / 60
            .cotes_plan(2).SigCT = 1.6 / 300

            .cotes_plan(3).Nom = "L d"
            .cotes_plan(3).Cible = 0.46
            .cotes_plan(3).LSL = 0.44
            .cotes_plan(3).USL = 0.48
            .cotes_plan(3).IMax = 0.4 / 60
            .cotes_plan(3).SigCT = 0.8 / 280

            .cotes_plan(4).Nom = "L e"
            .cotes_plan(4).Cible = 0.65
            .cotes_plan(4).LSL = 0.62
            .cotes_plan(4).USL = 0.68
            .cotes_plan(4).IMax = 0.6 / 60
            .cotes_plan(4).SigCT = 1.2 / 360

            .cotes_plan(5).Nom = "L f"
            .cotes_plan(5).Cible = 1.1
            .cotes_plan(5).LSL = 1.05
            .cotes_plan(5).USL = 1.15
            .cotes_plan(5).IMax = 1 / 60
            .cotes_plan(5).SigCT = 2 / 280
            .cotes_plan(6).Nom = "L g"
            .cotes_plan(6).Cible = 0.6
            .cotes_plan(6).LSL = 0.57
            .cotes_plan(6).USL = 0.63
            .cotes_plan(6).IMax = 0.6 / 60
            .cotes_plan(6).SigCT = 1.2 / 360

            .cotes_plan(7).Nom = "ø 1"
            .cotes_plan(7).Cible = 13.52
            .cotes_plan(7).LSL = 13.5
            .cotes_plan(7).USL = 13.54
            .cotes_plan(7).IMax = 0.4 / 60
            .cotes_plan(7).SigCT = 0.8 / 300

            .cotes_plan(8).Nom = "ø 2"
            .cotes_plan(8).Cible = 12.0
            .cotes_plan(8).LSL = 11.95
            .cotes_plan(8).USL = 12.05
            .cotes_plan(8).IMax = 1 / 60
            .cotes_plan(8).SigCT = 1 / 230

            .cotes_plan(9).Nom = "ø 3"
            .cotes_plan(9).Cible = 10.42
            .cotes_plan(9).LSL = 10.4
            .cotes_plan(9).USL = 10.44
            .cotes_plan(9).IMax = 0.4 / 60
            .cotes_plan(9).SigCT = 0.8 / 300

            .cotes_plan(10).Nom = "ø 4"
            .cotes_plan(10).Cible = 11.6
            .cotes_plan(10).LSL = 11.56
            .cotes_plan(10).USL = 11.64
            .cotes_plan(10).IMax = 0.8 / 60
            .cotes_plan(10).SigCT = 1.6 / 500

            .cotes_plan(11).Nom = "ø 5"
            .cotes_plan(11).Cible = 11.8
            .cotes_plan(11).LSL = 11.76
            .cotes_plan(11).USL = 11.84
            .cotes_plan(11).IMax = 0.8 / 60
            .cotes_plan(11).SigCT = 1.6 / 500

        End With

        pondération_inertielle = True
        ' définition de la table des valeurs de l'usure 
        ReDim Tab_evolution(11)
        ' ReDim without Preserve zeroes all twelve entries. The loop below fills only 0 to 9, so
        ' entries 10 and 11 stay 0.
        ReDim valeurs_théo(11)
        génère_usure()
        ' définition des valeurs initiales

        For I = 0 To 9
            valeurs_théo(I) = Math_stat.gauss(0.01)
        Next I
        ' Dimension 5 starts 0.05 further off than the others, on top of its random draw.
        valeurs_théo(5) += 0.05

        ' definition de la matrice d'incidence
        For I = 1 To 12
            For J = 1 To 10
                Matrice_incidence(I, J) = 0
            Next J
        Next I

        ' ******* definition des parametres generaux ****
        Taille_ech = 3
        Cm = 2
        Cm0 = 2
        TypedeCarte = "Moy_couleur"
        SimSPC = 1
        Norme_capa = 2
        Regl_Diam = True
        Regl_Long = False
        dispersion = 2
        type_evolution = 2

        dynamique_diam = 0
        dynamique_long = 0
        RatioRéglage = 2
        ' definition des param XBarre
        Tab_S(1) = 6.66
        Tab_X(1) = 0
        Tab_S(2) = 10
        Tab_X(2) = 0
        Tab_X(3) = 10
        Elargissement(1) = 0
        Elargissement(2) = 0
        Elargissement(3) = 0
        VC = 150
        TypeOutil = 1
        Avance = 25
        Prof_Passe = 1

        Masque_carte = True

        ' White on red for alerts and black on light green for in-range cells; every view centres
        ' its text.
        rouge.BackColor = Color.Red
        rouge.ForeColor = Color.White
        rouge.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        vert.BackColor = Color.LightGreen
        vert.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        vert.ForeColor = Color.Black

        red.BackColor = Color.OrangeRed
        red.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        Yellow.BackColor = Color.LightYellow
        Yellow.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        green.BackColor = Color.LightGreen
        green.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        gris.BackColor = Color.LightSlateGray
        gris.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        blanc.BackColor = Color.WhiteSmoke
        blanc.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        cyan.BackColor = Color.LightCyan
        cyan.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter


    End Sub

    ''' <summary>
    ''' Resets run state and must run before a simulation cycle. Total_prod is zeroed before
    ''' calc_app_visu, which reads it.
    ''' </summary>
    Sub Initialisation()
        Dim I, J As Short, k As Short
        EtatAnim = 1
        compteur = 1
        Total_prod = 0
        prod_outil = 0
        Cout = 0
        Lot = 1
        ' The starting diameter and length are drawn around 10 and 15, the centres of the limits
        ' used in calcul_stat and statistique_des_echant.
        Dim moyenne As Double = 10.0                                    'diametre
        Dim sigma As Double = 0.01
        diamval = moyenne + Math_stat.gauss(sigma)

        moyenne = 15.0                                    'longueur
        sigma = 0.015
        Longval = moyenne + Math_stat.gauss(sigma)

        Prod = 0
        Reglage = 0
        Hmax_diam = 0
        Hmin_Diam = 0
        Hmax_Long = 0
        Hmin_Long = 0
        Hmax_Conc = 0
        Heures = 5
        Minutes = 0
        ' The displayed clock starts on Monday at 05:00, matching Heures = 5 and Minutes = 0.
        Form_principale.Jour.Text = "Lundi"
        Form_principale.Heure.Text = "05:00"
        Form_principale.clock.Refresh()

        Form_principale.Capa.Enabled = False
        calc_app_visu()
        For I = 1 To 5000
            For J = 1 To 3
            Next J
        Next I
        ' Room for samples 0 to 200, with positions 0 to 8 and characteristics 0 to 4 in each
        ' sample.
        ReDim Tab_carte.taille(200)
        ReDim Tab_carte.valeur(200, 8, 4)

        For I = 1 To 199
            For J = 0 To 7
                For k = 0 To 3
                    Tab_carte.valeur(I, J, k) = 0
                Next k
            Next J
        Next I
        ' With nb_echant at 0, statistique_des_echant gathers no values until samples are added.
        nb_echant = 0

        ' D4, A2 and d2 hold the usual Shewhart control-chart factors, indexed by subgroup size.
        D4(2) = 3.267
        D4(3) = 2.574
        D4(4) = 2.282
        D4(5) = 2.114
        D4(6) = 2.004
        A2(2) = 1.88
        A2(3) = 1.023
        A2(4) = 0.729
        A2(5) = 0.577
        A2(6) = 0.483
        A2T(2) = 1.88
        A2T(3) = 1.187
        A2T(4) = 0.796
        A2T(5) = 0.691
        A2T(6) = 0.548
        d2(2) = 1.128
        d2(3) = 1.693
        d2(4) = 2.059
        d2(5) = 2.32
        d2(6) = 2.534
        Message = False
        Vérification = 0

    End Sub

    ''' <summary>
    ''' Walks back from the end until it meets a backslash and returns what follows it.
    ''' "C:\data\run.txt" gives "run.txt"; a path with no backslash is returned whole, and one
    ''' ending in a backslash gives "". Text is not modified despite ByRef.
    ''' </summary>
    Function extrait_nom_fichier(ByRef Text As String) As String
        Dim I As Short
        Dim ch, ch1 As String

        ch = ""
        I = Len(Text)
        Do Until I < 1 OrElse Mid(Text, I, 1) = "\"
            ch1 = Mid(Text, I, 1)
            ch = ch1 + ch
            I = I - 1
        Loop
        Return (ch)
    End Function

    'procedure ecriture des parametres dans un fichier
    Sub ecrit_param()
        ' Any error jumps to fin, which reports the failure and closes the file. The file name
        ' is relative to the current directory.
        On Error GoTo fin
        FileOpen(1, "Param_Tour", OpenMode.Output)
        ' Each WriteLine writes one value, so any reader of Param_Tour must read them back in this
        ' same order.
        WriteLine(1, Norme_capa)
        WriteLine(1, Cm0)
        WriteLine(1, type_evolution)
        WriteLine(1, SimSPC)
        FileClose(1)
        Exit Sub
fin:
        MsgBox("Erreur d'écriture du fichier Param_Tour : " & Err.Description)
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Fills SD1 for the characteristic chosen by Numcote over values 1 to Total_prod: limits,
    ''' spread, quartiles and a histogram. For a Numcote outside 1 to 3, caract, LSS, LSI and
    ''' type_de_cote keep whatever they held before.
    ''' </summary>
    Sub calcul_stat()
        Dim I, J As Integer
        Dim som As Double
        Dim som_carré As Double
        Dim moy As Double
        Dim nb_moy As Double
        Dim moy_mobil As Double
        Dim tab_diff() As Double
        Dim tab_def() As Double

        Dim borne_inferieure As Double
        Dim borne_sup As Double
        Dim rang_q1, rang_q2, rang_q3 As Double
        Dim ent_q1, ent_q2, ent_q3 As Integer
        Dim frac_q1, frac_q2, frac_q3 As Double


        ReDim tab_diff(Total_prod)
        ReDim tab_def(Total_prod)

        With SD1
            ReDim .His(20)
            .de = 1
            .à = Total_prod
            .nb_valeur = .à - .de + 1
            ' Sized nb_valeur + 1 and sorted ascending below; the quartile, gap and resolution
            ' steps all index this array from 0.
            Dim SD1tri(.nb_valeur) As Double
            .Pièce = "Axe"
            .Comp = 0

            Select Case Numcote
                Case 1
                    .caract = "Diamètre"
                    .LSS = 10.02
                    .LSI = 9.98
                    .type_de_cote = TCote.cible
                Case 2
                    .caract = "Longueur"
                    .LSS = 15.03
                    .LSI = 14.97
                    .type_de_cote = TCote.cible
                Case 3
                    .caract = "Concentricité"
                    .LSS = 5 / 100
                    .LSI = 0
                    .type_de_cote = TCote.Max
            End Select

            J = 1
            For I = .de + 1 To .à
                J = J + 1
            Next I

            .Moy = som

            moy_mobil = 0
            For I = .de + 1 To .à
                som = som + moy
                som_carré = som_carré + (Math.Pow(moy, 2))

            Next I
            nb_moy = som / .nb_valeur
            moy_mobil = moy_mobil / .nb_valeur

            ' (Σx² + n·m² − 2m·Σx) / n equals Σ(x − m)² / n, so this is the population standard
            ' deviation around m = som / n.
            .sig = Math.Sqrt((som_carré + .nb_valeur * nb_moy * nb_moy - 2 * nb_moy * som) / .nb_valeur)
            ' Sigi comes from the chart parameter rather than the data. For example, Tab_S(1) =
            ' 6.66 and Cm = 2 give 0.00333.
            .Sigi = Tab_S(Numcote) / Cm / 1000

            Array.Sort(SD1tri)

            ' Calcul des quartiles
            rang_q1 = 0.25 * (.nb_valeur + 1)
            ent_q1 = Int(rang_q1)
            frac_q1 = rang_q1 - ent_q1
            rang_q2 = 0.5 * (.nb_valeur + 1)
            ent_q2 = Int(rang_q2)
            frac_q2 = rang_q2 - ent_q2
            rang_q3 = 0.75 * (.nb_valeur + 1)
            ent_q3 = Int(rang_q3)
            frac_q3 = rang_q3 - ent_q3
            .Q1 = SD1tri(ent_q1 - 1) + (SD1tri(ent_q1) - SD1tri(ent_q1 - 1)) * frac_q1
            .Q2 = SD1tri(ent_q2 - 1) + (SD1tri(ent_q2) - SD1tri(ent_q2 - 1)) * frac_q2
            .Q3 = SD1tri(ent_q3 - 1) + (SD1tri(ent_q3) - SD1tri(ent_q3 - 1)) * frac_q3

            'Calcul des différences
            For J = 1 To .nb_valeur - 1
                tab_diff(J - 1) = Math.Abs(SD1tri(J) - SD1tri(J - 1))
            Next J
            Array.Sort(tab_diff, 0, Math.Max(0, .nb_valeur - 1))

            ' Calcul de la définition pour l'histogramme
            .définition = SD1tri(0)
            For J = 1 To .nb_valeur - 2
                tab_def(J - 1) = Math.Abs(tab_diff(J) - tab_diff(J - 1))
            Next J
            Array.Sort(tab_def, 0, Math.Max(0, .nb_valeur - 2))
            If tab_def(0) < .définition Then .définition = tab_def(0)

            ' nb classe 
            .nb_classe = Math.Sqrt(.nb_valeur)
            If .nb_classe > 15 Then .nb_classe = 15

            ' A nonzero resolution makes the class width a whole number of resolution steps, using
            ' arrondi of the steps per class. A zero resolution falls back to range divided by
            ' class count.
            If .définition <> 0 Then
                moy = arrondi((.Max - .Min) / .nb_classe / .définition)
                .Largeur = .définition * moy
            Else
                .Largeur = (.Max - .Min) / .nb_classe
            End If

            Array.Clear(.His, 0, 20)
            .nb_classe = 0
            ' Classes start half a resolution step below Min, and new midpoints are added until
            ' the last upper edge passes Max or nb_classe exceeds UBound(.His), which allows at
            ' most 21 classes. With Min = 9.98, resolution 0.001 and width 0.005, the first
            ' midpoint is 9.9795 + 0.0025 = 9.982.
            borne_inferieure = .Min - .définition / 2
            Do
                'calcul du milieu de la classe
                moy = borne_inferieure + (.Largeur / 2) + (.Largeur * .nb_classe)
                .His(.nb_classe).Milieu = moy

                .nb_classe = .nb_classe + 1
            Loop Until (.His(.nb_classe - 1).Milieu + (.Largeur / 2) > .Max) OrElse .nb_classe > UBound(.His)
            For I = .de To .à
                For J = 0 To .nb_classe - 1
                    borne_inferieure = .His(J).Milieu - .Largeur / 2
                    borne_sup = .His(J).Milieu + .Largeur / 2
                    ' Class intervals are half-open: a value equal to a class's upper edge belongs
                    ' to the next class.
                    If moy >= borne_inferieure And moy < borne_sup Then _
                    .His(J).Nb = .His(J).Nb + 1
                Next J
            Next I
        End With
    End Sub

    ''' <summary>
    ''' Collects every stored measurement of the chosen characteristic from samples 1 to nb_echant
    ''' and shows them in a stat_descriptive form with that characteristic's limits.
    ''' </summary>
    Public Sub statistique_des_echant()
        Dim Mod_stat As New stat_descriptive
        Dim num_piece, comp, car As String
        ' tab holds at most 1001 values, indices 0 to 1000.
        Dim tab(1000) As Double, i, j, I1 As Integer
        Dim valeur As Double


        I1 = 0
        For i = 1 To nb_echant
            For j = 1 To Tab_carte.taille(i)
                valeur = Tab_carte.valeur(i, j, Numcote)

                ' Stored values are deviations in thousandths from the nominal 10 or 15, e.g. a
                ' stored diameter of 12 becomes 10.012. Concentricity is only scaled, because its
                ' nominal is 0.
                Select Case Numcote
                    Case 1
                        valeur = (valeur / 1000) + 10
                    Case 2
                        valeur = (valeur / 1000) + 15
                    Case 3
                        valeur = valeur / 1000
                End Select

                tab(I1) = valeur
                I1 = I1 + 1
            Next j
        Next i

        num_piece = ""
        comp = ""
        car = ""
        ' I1 is the number of values gathered, so I1 − 1 is the last index passed. The limits
        ' match those set in calcul_stat. For a Numcote outside 1 to 3, no statistics are computed
        ' but the form is still shown.
        Select Case Numcote
            Case 1
                Mod_stat.statistique_descriptive("Statistiques pour le Diamètre", "Diamètre", tab, TCote.cible, 9.98, 10.02, 0, I1 - 1, Taille_ech, Norme_capa, num_piece, comp, car)
            Case 2
                Mod_stat.statistique_descriptive("Statistiques pour la Longueur", "Longeur", tab, TCote.cible, 14.97, 15.03, 0, I1 - 1, Taille_ech, Norme_capa, num_piece, comp, car)
            Case 3
                Mod_stat.statistique_descriptive("Statistiques pour la concentricité", "Concentricité", tab, TCote.Max, 0, 0.05, 0, I1 - 1, Taille_ech, Norme_capa, num_piece, comp, car)
        End Select
        Mod_stat.Show()

    End Sub
End Module
