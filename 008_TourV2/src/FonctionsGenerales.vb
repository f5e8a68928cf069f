' Holds the lathe simulation's shared state as module-level fields, along with the routines that
' read and update it. Init_param sets default settings and grid cell styles, Initialisation resets
' a production run, and Affiche_heure and Affiche_cout copy the simulated clock and cost onto
' several forms. Values measured on up to 20000 pieces sit in Tab_Val by piece and characteristic
' (1 diameter, 2 length, 3 concentricity, picked by Numcote). calcul_stat turns these into mean,
' deviation, quartiles and a histogram in SD1, while statistique_des_echant sends the
' control-chart samples in Tab_carte to a capability window. ecrit_param and Lit_param save and
' reload four settings in the same order.
Imports System.Threading
Imports Meta.Numerics.Statistics
Imports Meta.Numerics
Module FonctionsGenerales
    ''' <summary>
    ''' Kind of tolerance: calcul_stat uses cible for diameter and length, which have two limits
    ''' around a target, and Max for concentricity, which has only an upper limit above zero.
    ''' </summary>
    Public Enum TCote
        cible = 1
        [Max] = 2
        [Min] = 3
    End Enum

    ''' <summary>
    ''' One histogram class: Nb counts the readings whose value falls in the class, and Milieu is
    ''' the class centre.
    ''' </summary>
    Structure Don_hist
        Dim Nb As Integer
        Dim Milieu As Double
    End Structure
    ''' <summary>
    ''' Summary of one characteristic over pieces de to à, filled by calcul_stat into SD1; His is
    ''' sized to 21 classes there, and nb_classe ends up as the number of classes actually built.
    ''' </summary>
    Structure SD
        Dim His() As Don_hist
        Dim Comp As Integer
        Dim car As Integer
        Dim Pièce As String
        Dim caract As String
        Dim type_de_cote As TCote
        Dim de As Integer
        Dim à As Integer
        Dim Largeur As Double
        Dim nb_classe As Integer
        Dim nb_valeur As Integer
        Dim LSS As Double
        Dim LSI As Double
        Dim Max As Double
        Dim Min As Double
        Dim Moy As Double
        Dim sig As Double
        Dim Sigi As Double
        Dim définition As Double
        Dim Q1 As Double
        Dim Q2 As Double
        Dim Q3 As Double
    End Structure
    Public valRedim As Integer = 1130
    ' variable donnant la valeur number de l’étendue du fichier,
    ' avec la méthode de projection = multiplication
    Public Demo As Boolean = True 'ou True si version demo

    Public NomClient As String
    Public Const NumLic As Short = 6 ' indique que c'est une licence illimttee ; changer le numlic du tour dans le fichier baz et premier

    Public Const Titre As String = "BRIRENEX - Simulation de tour à CN "

    Public projet_path_data As String
    Public horlogehorsSimulation As Boolean = True 'Mettre TRUE si on veut avoir un temps qui ne depend pas de la simulation
    Public SD1 As SD
    Public Numcote As Short
    Public numVideo As Short = 1
    Public EtatAnim As Short
    Public compteur As Short
    Public dispersion As Short ' la dispersion des cotes
    Public Cm As Double ' capacité machine
    Public Cm0 As Double ' capacité machine par defaut
    Public SimSPC As Double
    Public nb_defaut_visuel As Integer
    Public prod_outil As Short 'nombre de pieces fabriquees avec meme outil
    Public Lot As Integer
    Public Total_prod As Short
    Public prod_lot As Short ' pour savoir combien de piece produite pour un lot
    Public type_evolution As Short ' moyenne pour la loi (moyenne, variance, skewness)
    ''' <summary>
    ''' Indexed (piece, characteristic). calcul_stat reads rows 1 to Total_prod in the column given
    ''' by Numcote.
    ''' </summary>
    Public Tab_Val(20000, 4) As Double
    ''' <summary>
    ''' Initialisation zeroes columns 1 to 3 of rows 1 to 20000 at the start of each run.
    ''' </summary>
    Public Tab_regl(20000, 4) As Short


    Public Longval As Double ' longueur du lot courant
    Public diamval As Double ' diamètre du lot courant
    Public Regl_Diam As Boolean
    Public Regl_Long As Boolean

    Public ReglageDiam As Double ' valeur pour le reglage diamètre
    Public ReglageLong As Double ' valeur reglage longueur
    Public Piece_cont As Short 'parametre pour la premiere piece controlee
    Public Piece_Aff As Short ' la piece à afficher suivant la TabVal

    Public Prod As Double
    Public Cout As Double

    Public Hmax_Long As Short ' si = 1 : hors tolérance supérieur
    Public Hmax_diam As Short ' si = 1 : hors tolérance supérieur
    Public Hmax_Conc As Short ' si = 1 : hors tolérance supérieure
    Public Hmin_Long As Short ' si = 1 : hors tolérance inferieure
    Public Hmin_Diam As Short ' si = 1 : hors tolérance inferieure
    Public Heures As Short
    Public Minutes As Short
    Public Jours As String
    Public Heures_ch As Object

    Public Incrément As Double
    Public moy_diam As Double
    Public moy_conc As Double
    Public moy_long As Double

    Public dir_sauvegarde As String
    Public dir_général As String
    Public Norme_capa As Short
    Public Sub Affiche_cout()
        ' With the "00.00" format, a cost of 3.5 is shown as "03.50 €" on both forms.
        FenSimulationProd.TextBox_Euro.Text = Format(Cout, "00.00") & " €"
        FenSimulationMesures.TextBox_Euro.Text = Format(Cout, "00.00") & " €"
    End Sub
    ''' <summary>
    ''' Adds min minutes to the clock and carries whole hours over with integer division. Past 21:00
    ''' the hour goes back to the 5:00 start and the day moves on. Example: at 20:50 plus 25 gives
    ''' 75 minutes, so the hour becomes 21, which wraps to 5; 75 Mod 60 leaves 15, and the display
    ''' reads "05:15".
    ''' </summary>
    Public Sub Affiche_heure(ByRef min As Short)
        Minutes = Minutes + min
        Heures = Heures + Minutes \ 60
        If Heures >= 21 Then
            Heures = 5 + (Heures - 21)
            ' The days are tested from Jeudi back to Lundi so that each call moves the day on by
            ' one at most; in the opposite order, Lundi would cascade all the way to Vendredi.
            ' Vendredi is not changed.
            If FenSimulationProd.TBJour.Text = "Jeudi" Then FenSimulationProd.TBJour.Text = "Vendredi"
            If FenSimulationProd.TBJour.Text = "Mercredi" Then FenSimulationProd.TBJour.Text = "Jeudi"
            If FenSimulationProd.TBJour.Text = "Mardi" Then FenSimulationProd.TBJour.Text = "Mercredi"
            If FenSimulationProd.TBJour.Text = "Lundi" Then FenSimulationProd.TBJour.Text = "Mardi"
        End If
        FenSimulationMesures.TBJour.Text = FenSimulationProd.TBJour.Text
        FenSimulationCapa1.TBjour1.Text = FenSimulationProd.TBJour.Text
        ' Reduced only after the carried hours were added above, so no minute is lost.
        Minutes = Minutes Mod 60
        FenSimulationProd.TBHeure.Text = Format(Heures, "00") & ":" & Format(Minutes, "00")
        FenSimulationMesures.TBHeure.Text = FenSimulationProd.TBHeure.Text
        FenSimulationCapa1.TBheure1.Text = FenSimulationProd.TBHeure.Text
        Jours = FenSimulationProd.TBJour.Text

        Heures_ch = FenSimulationProd.TBHeure.Text
    End Sub
    Public Sub calc_app_visu()
        ' Randomize reseeds from the system timer, so Rnd gives a different offset on each run.
        Randomize()
        ' Sets the piece count at which the visual defect appears: 1300 to 1599 pieces after the
        ' current Total_prod.
        nb_defaut_visuel = Total_prod + 1300 + Int(Rnd() * 300)
    End Sub
    ''' <summary>
    ''' Must run before calcul_stat, because Tab_S and Cm set here give SD1.Sigi. For example, with
    ''' Numcote 1 and Cm 2, Sigi = 6.66 / 2 / 1000 = 0.00333.
    ''' </summary>
    Public Sub Init_param()
        'Initalisation des valeurs par défaut
        Cm = 2 : Cm0 = 2
        TypedeCarte = "Moy_couleur"

        SimSPC = 1
        Norme_capa = 2
        Regl_Diam = True
        Regl_Long = False
        dispersion = 2 : type_evolution = 2 : Taille_ech = 5
        dynamique_diam = 0
        dynamique_long = 0

        RatioRéglage = 2

        Tab_S(1) = 6.66 : Tab_X(1) = 0
        Tab_S(2) = 10 : Tab_X(2) = 0
        Tab_X(3) = 10
        Elargissement(1) = 0 : Elargissement(2) = 0 : Elargissement(3) = 0
        VC = 150 : TypeOutil = 1 : Avance = 25 : Prof_Passe = 1
        Masque_carte = True

        ' Grid cell views used to colour cells: rouge and vert here, then the lighter shades
        ' below.
        With rouge
            .BackColor = Color.Red
            .ForeColor = Color.White
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        End With
        With vert
            .BackColor = Color.LightGreen
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
            .ForeColor = Color.Black
        End With

        With red
            .BackColor = Color.OrangeRed
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        End With
        With Yellow
            .BackColor = Color.LightYellow
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        End With
        With green
            .BackColor = Color.LightGreen
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        End With
        With gris
            .BackColor = Color.LightSlateGray
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        End With
        With blanc
            .BackColor = Color.WhiteSmoke
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        End With
        With cyan
            .BackColor = Color.LightCyan
            .TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        End With
    End Sub


    ''' <summary>
    ''' Resets the production run: counters, cost, lot, clock at Lundi 05:00, out-of-tolerance
    ''' flags, settings table and control-chart storage. The first lot's diameter and length are set
    ''' to 10 and 15 plus the value gauss returns for 0.01 and 0.015.
    ''' </summary>
    Public Sub Initialisation()
        Dim i, j, k As Short
        Dim diamgauss As Double
        Dim longgauss As Double
        Dim b As Double

        With Cartes
            .Close()
        End With

        EtatAnim = 1
        compteur = 1
        Total_prod = 0

        prod_outil = 0

        Cout = 0
        Lot = 1
        b = 10 : diamgauss = 0.01
        diamval = b + math_stat.Math_stat.gauss(diamgauss)
        b = 15 : longgauss = 0.015
        Longval = b + math_stat.Math_stat.gauss(longgauss)

        Prod = 0

        ReglageDiam = 0
        ReglageLong = 0

        Hmax_diam = 0
        Hmin_Diam = 0
        Hmax_Long = 0
        Hmin_Long = 0
        Hmax_Conc = 0
        Heures = 5
        Minutes = 0
        FenSimulationProd.TBJour.Text = "Lundi"
        FenSimulationProd.TBHeure.Text = "05:00"
        FenSimulationProd.PictureBox_Clock.Refresh()

        calc_app_visu()

        ' Only columns 1 to 3 are cleared; row 0 and column 4 keep their values.
        For i = 1 To 20000 Step 1
            For j = 1 To 3 Step 1
                Tab_regl(i, j) = 0
            Next
        Next


        ' A fresh ReDim gives 201 sample sizes and 201 × 9 × 5 reading slots, so the storage from
        ' any earlier run is dropped.
        ReDim Tab_carte.taille(200)
        ReDim Tab_carte.valeur(200, 8, 4)
        For i = 1 To 199
            For j = 0 To 7
                For k = 0 To 3
                    Tab_carte.valeur(i, j, k) = 0
                Next
            Next
        Next


        nb_echant = 0

        ' Standard Shewhart control-chart constants for subgroup sizes 2 to 6, indexed by the size
        ' itself; entries 0, 1 and 7 to 10 stay at zero.
        D4(2) = 3.267 : D4(3) = 2.574 : D4(4) = 2.282 : D4(5) = 2.114 : D4(6) = 2.004
        A2(2) = 1.88 : A2(3) = 1.023 : A2(4) = 0.729 : A2(5) = 0.577 : A2(6) = 0.483
        A2T(2) = 1.88 : A2T(3) = 1.187 : A2T(4) = 0.796 : A2T(5) = 0.691 : A2T(6) = 0.548
        d2(2) = 1.128 : d2(3) = 1.693 : d2(4) = 2.059 : d2(5) = 2.32 : d2(6) = 2.534

        Message = 0

        Vérification = 0

    End Sub

    ''' <summary>
    ''' Walks back from the last character until it meets a backslash, building the tail.
    ''' "C:\a\b.txt" gives "b.txt"; a path with no backslash comes back whole, and an empty string
    ''' or one ending in "\" gives "".
    ''' </summary>
    Public Function extrait_nom_fichier(ByRef Text As String) As String
        Dim i As Int16 = Len(Text)
        Dim ch1 As String = "", ch2 As String
        While i > 0 AndAlso Mid(Text, i, 1) <> "\"
            ch2 = Mid(Text, i, 1)
            ch1 = ch2 & ch1
            i -= 1
        End While
        extrait_nom_fichier = ch1
    End Function

    Public Sub ecrit_param()

        ' Sauvegarde dans un fichier texte des valeurs

        On Error GoTo L_Fin

        ' File number 1 and a relative name, so the file is written in the process's current
        ' directory. Lit_param reads the values back in this exact order.
        FileOpen(1, "Param_Tour", OpenMode.Output)

        WriteLine(1, Norme_capa)
        WriteLine(1, Cm0)
        WriteLine(1, type_evolution)
        WriteLine(1, SimSPC)

        FileClose(1)
        Exit Sub
L_Fin:
        ' Any failure in opening or writing lands here; the message shows the error and the handle
        ' is released.
        MsgBox("Erreur d'écriture du fichier Param_Tour : " & Err.Description)
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Reads the four values in the order ecrit_param wrote them, and copies Cm0 into Cm so the
    ''' working capability starts at the saved default.
    ''' </summary>
    Public Sub Lit_param()

        ' Lecture des valeurs enregistrées dans le fichier texte Param_Tour

        On Error GoTo L_Fin
        FileOpen(1, "Param_Tour", OpenMode.Input)

        Input(1, Norme_capa)

        Input(1, Cm0) : Cm = Cm0

        Input(1, type_evolution)
        Input(1, SimSPC)


' A successful read falls through to this label as well, so the file is closed either way. After
' an error, values read before the failure are kept and the rest keep their earlier values.
L_Fin:
        FileClose(1)

    End Sub

    Private Function Interpole_quartile(ByVal X() As Double, ByVal g As Double, ByVal d As Double) As Double
        ' Interpolates between the sorted values at positions g and g + 1 (1-based), kept inside X.
        Dim bas As Integer = Math.Min(Math.Max(CInt(g) - 1, 0), X.Length - 1)
        Dim haut As Integer = Math.Min(Math.Max(CInt(g), 0), X.Length - 1)
        ' Example: g = 2, d = 0.75 gives X(1) + 0.75 × (X(2) − X(1)), which is the 2.75th value.
        ' With a single reading, both indices clamp to 0 and X(0) is returned.
        Return X(bas) + ((X(haut) - X(bas)) * d)
    End Function

    ''' <summary>
    ''' Computes SD1 for characteristic Numcote over pieces 1 to Total_prod. At least one piece is
    ''' needed, since X(0) is written directly.
    ''' </summary>
    Sub calcul_stat()
        Dim i, j, k As Integer
        Dim min As Double
        Dim moy As Double
        Dim sa As Double
        Dim sai As Double
        Dim tmp(Total_prod) As Double
        Dim arrondi_defi(Total_prod) As Double ' tableau contenant l'arrondi de la définition
        Dim Q1 As Double
        Dim Q3 As Double
        Dim S2 As Double
        Dim Q2 As Double
        Dim g_Q1 As Double
        Dim d_Q1 As Double
        Dim g_Q2 As Double
        Dim d_Q2 As Double
        Dim g_Q3 As Double
        Dim d_Q3 As Double

        ReDim SD1.His(20)

        With SD1
            .de = 1 : .à = Total_prod
            .nb_valeur = .à - .de + 1
            Dim X(.nb_valeur - 1) As Double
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
                    .LSS = 0.05
                    .LSI = 0
                    .type_de_cote = TCote.Max
            End Select
            .Max = Tab_Val(.de, Numcote) : .Min = Tab_Val(.de, Numcote)
            S2 = Tab_Val(.de, Numcote)
            j = 1
            For i = (.de + 1) To .à Step 1
                ' Running mean. For readings 1, 2, 3: S2 = 1, then (1 + 2) / 2 = 1.5, then (1.5 ×
                ' 2 + 3) / 3 = 2.
                S2 = ((S2 * j) + Tab_Val(i, Numcote)) / (j + 1)
                j += 1
            Next

            .Moy = S2

            ' min gathers the sum of deviations from the mean and sa the sum of squared
            ' deviations; this second pass also copies the readings into X and tracks Max and Min.
            min = Tab_Val(.de, Numcote) - .Moy
            sa = (Tab_Val(.de, Numcote) - .Moy) ^ 2
            X(0) = Tab_Val(.de, Numcote)
            sai = 0
            For i = (.de + 1) To .à
                X(i - .de) = Tab_Val(i, Numcote)
                moy = Tab_Val(i, Numcote) - .Moy
                min += moy
                sa += moy ^ 2
                sai = Math.Abs(Tab_Val(i, Numcote) - Tab_Val(i - 1, Numcote)) + sai

                If Tab_Val(i, Numcote) > .Max Then .Max = Tab_Val(i, Numcote)
                If Tab_Val(i, Numcote) < .Min Then .Min = Tab_Val(i, Numcote)
            Next i
            S2 = min / .nb_valeur
            sai = sai / .nb_valeur
            ' S2 is now the mean deviation, so this equals the population standard deviation
            ' sqrt(Σ(d − S2)² / n) of the deviations d, divided by n rather than n − 1, which also
            ' absorbs any rounding left in the running mean.
            .sig = Math.Sqrt((sa + (.nb_valeur * (S2 * S2)) - (2 * S2 * min)) / .nb_valeur)
            .Sigi = Tab_S(Numcote) / Cm / 1000

            Array.Sort(X) ' On tri le tableau par ordre croissant

            ' Calcul des quartiles
            Q1 = 0.25 * (.nb_valeur + 1)
            g_Q1 = Int(Q1)
            d_Q1 = Q1 - g_Q1
            Q2 = 0.5 * (.nb_valeur + 1)
            g_Q2 = Int(Q2)
            d_Q2 = Q2 - g_Q2
            Q3 = 0.75 * (.nb_valeur + 1)
            g_Q3 = Int(Q3)
            d_Q3 = Q3 - g_Q3
            ' Local Q1, Q2 and Q3 hold the quartile positions 0.25, 0.5 and 0.75 × (n+1). For
            ' n = 10 the positions are 2.75, 5.5 and 8.25, and the fractions used to interpolate
            ' between neighbouring sorted values are 0.75, 0.5 and 0.25.
            .Q1 = Interpole_quartile(X, g_Q1, d_Q1)
            .Q2 = Interpole_quartile(X, g_Q2, d_Q2)
            .Q3 = Interpole_quartile(X, g_Q3, d_Q3)

            'Calcul la définition
            For i = 1 To .nb_valeur - 1 Step 1
                tmp(i - 1) = System.Math.Abs(X(i) - X(i - 1))
            Next

            Array.Sort(tmp)
            ' la définition correspond à la plus petite valeur de X differente de zero

            .définition = X(0)
            For i = 1 To .nb_valeur - 2 Step 1
                arrondi_defi(i - 1) = Math.Abs(tmp(i) - tmp(i - 1))
            Next
            Array.Sort(arrondi_defi)
            For i = 0 To arrondi_defi.Length - 1
                If arrondi_defi(i) <> 0 AndAlso arrondi_defi(i) < .définition Then .définition = arrondi_defi(i)
            Next

            'Calcul le nombre de classe
            .nb_classe = Math.Sqrt(.nb_valeur)
            If .nb_classe > 15 Then .nb_classe = 15
            'Calculer la dimensione of classe ;dans cette case la largeur on aussi indiquer et notre intervalle
            If .définition <> 0 Then ' Si on connait la resolution du moyen de mesure
                ' The width becomes a whole number of définition steps, using the count that
                ' arrondi returns for range / classes / définition.
                moy = math_stat.Math_stat.arrondi((.Max - .Min) / .nb_classe / .définition) ' L'arrondi à lieu ici
                .Largeur = (.définition * moy)
            Else
                .Largeur = (.Max - .Min) / .nb_classe
            End If

            ' Initialisation of the hystogramme
            Array.Clear(.His, 0, 20)

            ' Fill in the hystogramme

            .nb_classe = 0

            ' The first class starts half a resolution step below Min. Classes are added until the
            ' upper edge of the last one passes Max, or until all 21 slots are used, which is what
            ' happens when Largeur is zero. Example: Min 9.99, Max 10.01, définition 0.001 and
            ' Largeur 0.004 give upper edges 9.9935 up to 10.0135, so 6 classes.
            S2 = .Min - .définition / 2
            Do
                moy = S2 + (.Largeur / 2) + (.Largeur * .nb_classe)
                .His(.nb_classe).Milieu = moy
                .nb_classe += 1
            Loop While .nb_classe < .His.Length AndAlso (.His(.nb_classe - 1).Milieu + .Largeur / 2) <= (.Max)
            Dim X_sup, X_inf As Double
            'Graduation of the hystogramme
            For i = .de To .à
                moy = Tab_Val(i, Numcote)
                For k = 0 To .nb_classe - 1
                    X_inf = (.His(k).Milieu - (.Largeur / 2))
                    X_sup = (.His(k).Milieu + (.Largeur / 2))
                    ' The lower bound is inclusive, so a value lying exactly on a class edge is
                    ' counted in the class above it.
                    If moy >= X_inf And moy < X_sup Then .His(k).Nb = .His(k).Nb + 1
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Gathers every reading of samples 1 to nb_echant from Tab_carte and turns each stored
    ''' deviation in thousandths back into a measurement: for the diameter, 5 becomes 10.005, and
    ''' for concentricity, 12 becomes 0.012. It then shows the resulting Sample in a capability
    ''' control inside a new non-modal 1200 × 800 window.
    ''' </summary>
    Public Sub statistique_des_echant()
        Dim ech As New Sample
        Dim i, j, k As Integer
        Dim s As Double

        k = 0
        For i = 1 To nb_echant
            For j = 1 To Tab_carte.taille(i)
                s = Tab_carte.valeur(i, j, Numcote)
                Select Case Numcote
                    Case 1
                        s = ((s / 1000) + 10)
                    Case 2
                        s = ((s / 1000) + 15)
                    Case 3
                        s = (s / 1000)
                End Select
                ech.Add(s)
                k += 1
            Next
        Next

        Select Case Numcote
            Case 1
                ' Limits and target match those used by calcul_stat for the same characteristic.
                Dim don As New Synth_capa2014.Synth_capa(False)
                don.don.Tableau = ech
                don.don.pas_de_perte = True
                don.don.LSI = 9.98
                don.don.LSS = 10.02
                don.don.cible = 10
                don.don.Nom = "Diamètre"
                don.don.Titre = "Diamètre"
                don.don.type_de_cote = Math_Stat_C.Capabilite.TCote.cible
                don.don.pas_autre_transformation = True
                don.Affiche()

                Dim Fenêtre As New Form


                Fenêtre.Height = 800
                Fenêtre.Width = 1200
                Fenêtre.Text = "Statistiques pour le diamètre"
                Fenêtre.Controls.Add(don)
                Fenêtre.Icon = My.Resources.Resources.tour


                don.Dock = DockStyle.Fill

                Fenêtre.Show()
            Case 2
                Dim don As New Synth_capa2014.Synth_capa(False)
                don.don.Tableau = ech
                don.don.pas_de_perte = True
                don.don.LSI = 14.97
                don.don.LSS = 15.03
                don.don.cible = 15
                don.don.Nom = "Longueur"
                don.don.Titre = "Longueur"
                don.don.type_de_cote = Math_Stat_C.Capabilite.TCote.cible
                don.don.pas_autre_transformation = True
                don.Affiche()

                Dim Fenêtre As New Form


                Fenêtre.Height = 800
                Fenêtre.Width = 1200
                Fenêtre.Text = "Statistiques pour la longueur"
                Fenêtre.Controls.Add(don)
                Fenêtre.Icon = My.Resources.Resources.tour


                don.Dock = DockStyle.Fill

                Fenêtre.Show()
            Case 3
                Dim don As New Synth_capa2014.Synth_capa(False)
                don.don.Tableau = ech
                don.don.pas_de_perte = True
                ' Concentricity sets no target and uses the Max tolerance kind, so only the upper
                ' limit 0.05 applies.
                don.don.LSI = 0
                don.don.LSS = 0.05
                don.don.Nom = "Concentricité"
                don.don.Titre = "Concentricité"
                don.don.type_de_cote = Math_Stat_C.Capabilite.TCote.Max
                don.don.pas_autre_transformation = True
                don.Affiche()

                Dim Fenêtre As New Form


                Fenêtre.Height = 800
                Fenêtre.Width = 1200
                Fenêtre.Text = "Statistiques pour la concentricité"
                Fenêtre.Controls.Add(don)
                Fenêtre.Icon = My.Resources.Resources.tour


                don.Dock = DockStyle.Fill

                Fenêtre.Show()
        End Select
    End Sub

    ''' <summary>
    ''' a is passed ByRef, so the caller's string is rewritten. Both "." and "," become the current
    ''' culture's decimal separator, and a bare leading or trailing separator gets padded with "0":
    ''' in a culture using commas, ".5" becomes "0,5" and returns 0.5.
    ''' </summary>
    Public Function PointVirgule(ByRef a As String) As Double

        'Cette fonction a pour but não pas voir la modif du point en virgule dans le "LastCapaValue"


        Dim decsep As Char
        Dim test As Double
        On Error GoTo L_Err
        ' The separator string is assigned to a Char, so only its first character is kept.
        decsep = Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator


        a = a.Replace(".", decsep)
        a = a.Replace(",", decsep)

        If Left(a, 1) = decsep Then
            a = "0" & a
        End If
        If Right(a, 1) = decsep Then
            a = a & "0"
        End If

        If Double.TryParse(a, test) = False Then
            ' Text that still fails to parse, such as one holding two separators after the
            ' replacement, gives Double.MaxValue so callers can spot it.
            Return Double.MaxValue
        Else
            Return (a)
        End If
' An error jumps here and the function ends with its default result of 0.
L_Err:

    End Function

    ''' <summary>
    ''' Sets the toggle states for the production view, then adds the simulation panels to
    ''' FenPrincipale's host panels; in WinForms, Controls.Add moves each control away from its
    ''' former parent.
    ''' </summary>
    Public Sub redirectionProd()
        FenPrincipale.butSimulation.Checked = True
        FenPrincipale.butParametrage.Checked = False
        FenPrincipale.butMiseEnSituation.Checked = False
        FenPrincipale.butFichier.Checked = False
        FenSimulation.butProduction.Checked = True
        FenSimulation.Mesure.Checked = False
        FenSimulation.Capa.Checked = False
        FenSimulation.CommandCmc.Checked = False


        FenPrincipale.PanelButSecondaires.Controls.Add(FenSimulation.TLPButSecondaires)
        FenPrincipale.PanelCentral.Controls.Add(FenSimulationProd.PanelCentral)
        FenPrincipale.PanelButTertiaires.Controls.Add(FenSimulationProd.PanelButTertiaires)
    End Sub

    Structure tab_histo
        Dim Histo() As Double
    End Structure

    Public Tab_cmm(11, 4) As Double
    ''' <summary>
    ''' taille(i) holds the number of readings in sample i; valeur(i, j, cote) holds reading j of
    ''' that sample for characteristic cote, stored as a deviation in thousandths (see
    ''' statistique_des_echant).
    ''' </summary>
    Structure typetab_carte
        Dim taille() As Integer
        Dim valeur(,,) As Double
        Dim x(,,) As Double
    End Structure
    Public Tab_carte As typetab_carte

    Public VC As Double 'Vitesse de Coupe
    Public TypeOutil As Short
    Public Avance As Double 'Avance
    Public Prof_Passe As Double
    Public RetRL As Short
    ''' <summary>
    ''' Indexed by characteristic. Tab_S(Numcote) feeds Sigi in calcul_stat.
    ''' </summary>
    Public Tab_S(4) As Double
    Public Tab_X(4) As Double
    Public Tab_T() As Integer = {0, 40, 60, 50}
    Public Taille_ech As Integer
    Public nb_echant As Integer
    ''' <summary>
    ''' Filled only for subgroup sizes 2 to 6 by Initialisation.
    ''' </summary>
    Public A2(10) As Double
    Public A2T(10) As Double
    Public D4(10) As Double
    Public Elargissement(4) As Double
    Public Message As Boolean
    Public d2(10) As Double
    Public ParCT As Object
    Public ParCL As Object
    Public rouge, vert As New SourceGrid.Cells.Views.Cell
    Friend WithEvents ControllerPerso As New SourceGrid.Cells.Controllers.CustomEvents
    Friend WithEvents ControllerPerso1 As New SourceGrid.Cells.Controllers.CustomEvents
    Public Position_curseur As Short
    Public Masque_carte As Boolean
    Public Vérification As Short
    Public NumeroCote As Short
    Public Diametre As Double
    Public concentricite As Double
    Public Longueur As Double
    Public Init1 As Boolean
    Public première As Short
    Public dynamique_diam As Double
    Public dynamique_long As Double
    Public maxi As Short
    Public TypedeCarte As String
    Public RatioRéglage As Double
    Public Nb_ds_ech As Short '  ancienne taille d'echantillon

    ''' <summary>
    ''' Styles set up in Init_param.
    ''' </summary>
    Public red, Yellow, green, gris, blanc, cyan As New SourceGrid.Cells.Views.Cell


    Public ope1m2 As Object
    Public pas As Object
    Public ope1m1 As Object
    Public ope2m1 As Object
    Public ope2m2 As Short
    Public OK1 As Object
    Public OK2 As Short

End Module
