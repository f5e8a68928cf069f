' Draws three control charts for a series of measured samples of one characteristic: sample means,
' sample standard deviations and, unless disabled, inertia (the square root of S² plus the squared
' offset of the mean from the target). The caller fills donnnees_carte with target, limits and
' samples, then calls calcule_les_limites. That method derives per-sample limits and axis ranges
' into calcul_carte and refreshes the three drawing surfaces. The Paint handlers of Cart_Moy,
' Cart_sigma and Carte_inert only read donnnees_carte and calcul_carte, so the charts make sense
' only after calcule_les_limites has run. Each chart paints a red background, then yellow and
' green zones, then the points joined by blue lines.
Imports math_stat
Imports System.Drawing.Drawing2D
Public Class cart_inertielle

    Public Event modification()

    Private police As New Font("Arial", 10)
    Private petite_police As New Font("Arial", 8)
    Private tres_petite_police As New Font("Arial", 7)
    Private grosse_police As New Font("Arial", 12, FontStyle.Bold)
    Private traitN As New SolidBrush(Color.Black)
    Private traitR As New SolidBrush(Color.Red)
    Private traitB As New SolidBrush(Color.Blue)
    ''' <summary>
    ''' PenB and PenR are shared by all three Paint handlers. The width of 2 and the dash pattern
    ''' set during painting stay on these objects for every later drawing.
    ''' </summary>
    Private PenB As New Pen(Color.Blue)
    Private PenV As New Pen(Color.Green)
    Private PenR As New Pen(Color.Red)
    Private PenN As New Pen(Color.Black)
    Private groscrayon As New Pen(Color.Green, 2)
    ''' <summary>
    ''' Re, Gr and Bl are scratch colour components, used only while calcule_les_limites blends the
    ''' three zone colours.
    ''' </summary>
    Private Re As Integer
    Private Gr As Integer
    Private Bl As Integer
    Private couleur_rouge As Color
    Private couleur_verte As Color
    Private couleur_jaune As Color
    ''' <summary>
    ''' Weight of the pure colour against white when blending. calcule_les_limites sets it to 0.3
    ''' after building the red, and it keeps that value for later calls.
    ''' </summary>
    Private alpha As Double = 0.5

    ''' <summary>
    ''' Input of the charts. calcule_les_limites writes back cible (when pas_de_cible is set) and
    ''' sigmaCT (when it is zero).
    ''' </summary>
    Public donnnees_carte As donnees_cartes

    ''' <summary>
    ''' One sample. Only x is read here, and its length is the sample size that selects the c4, B3
    ''' and B4 factors and the divisors in calcule_les_limites.
    ''' </summary>
    Public Structure mes_pieces
        Public dat As Date
        Public x() As Double
        Public num_pièces() As String
        Public Reg() As String
    End Structure

    ''' <summary>
    ''' pas_de_cible replaces cible with the mean of all values. pas_de_tolerance removes the yellow
    ''' zones and scales the axes from control limits instead of spec limits.
    ''' pas_de_carte_inertielle collapses the inertia row. A sigmaCT of zero asks for an estimate
    ''' from the data.
    ''' </summary>
    Public Structure donnees_cartes
        Dim intitule As String
        Dim cible As Double ' la cible
        Dim IMax As Double ' l'inertie en unités
        Dim pas_de_carte_inertielle As Boolean
        Dim pas_de_cible As Boolean
        Dim pas_de_tolerance As Boolean
        Dim LSS As Double ' limite supérieure de spec
        Dim LIS As Double ' limite inférieure de spec
        Dim sigmaCT As Double ' écart-type court terme
        Dim risqueBeta As Double
        Dim ech() As mes_pieces
    End Structure

    ''' <summary>
    ''' Fills a fixed example of seven samples of sizes 2, 2, 3, 2, 2, 1 and 1. With pas_de_cible
    ''' True, the target becomes the mean of the 13 values: deviations from 10 sum to 0.035, giving
    ''' about 10.0027.
    ''' </summary>
    Private Sub init()

        With donnnees_carte
            .intitule = "Diam 10"
            .cible = 10
            .IMax = 2 * 10 ^ -2
            .pas_de_cible = True
            .LSS = 10.03
            .LIS = 9.97
            .risqueBeta = 0.1
            ' ReDim .ech(6) gives indexes 0 to 6. Each x array inside the structure must be
            ' dimensioned on its own before it is assigned.
            ReDim .ech(6)
            ReDim .ech(0).x(1)
            .ech(0).x(0) = 10
            .ech(0).x(1) = 10.01
            ReDim .ech(1).x(1)
            .ech(1).x(0) = 10.01
            .ech(1).x(1) = 10
            ReDim .ech(2).x(2)
            .ech(2).x(0) = 10.005
            .ech(2).x(1) = 10.003
            .ech(2).x(2) = 10.003
            ReDim .ech(3).x(1)
            .ech(3).x(0) = 9.995
            .ech(3).x(1) = 10.008
            ReDim .ech(4).x(1)
            .ech(4).x(0) = 10.001
            .ech(4).x(1) = 9.997
            ReDim .ech(5).x(0)
            .ech(5).x(0) = 10.001
            ReDim .ech(6).x(0)
            .ech(6).x(0) = 10.002
        End With
    End Sub

    ''' <summary>
    ''' Results of calcule_les_limites. Every per-sample array is indexed 0 To Nech, parallel to
    ''' donnnees_carte.ech.
    ''' </summary>
    Public Structure calcul_cartes
        ''' <summary>
        ''' Nech is the upper index of ech, not the count: seven samples give Nech = 6.
        ''' </summary>
        Dim Nech, n() As Integer ' effectif d'échantillons totaux et par échantillon
        Dim maxInertie, MaxXb, MinXb, MaxSigma As Double
        Dim LSCX(), LICX() As Double ' limites de contrôle des moyennes
        Dim Sb(), Xb(), S(), I(), LICS(), LSCS(), LimAlpha(), LimBeta() As Double
        ' Sb: ecart-type sigma à court terme
        ' Xb() : moyennes échantillon
        ' S : écart-types échantillon
        ' LICS , LSCS : limites inférieures et supérieures de contrôle des écart-types
        ' LimAlpha : limite associée au risque d'erreur alpha 
        ' LimBeta : limite associée au risque d'erreur beta 
    End Structure

    Public calcul_carte As calcul_cartes

    ''' <summary>
    ''' Works in three passes over the samples. The first pass gets means, per-sample spreads and
    ''' the pooled short-term sigma. The second pass gets inertia and the alpha and beta limits for
    ''' each sample from that sigma. The third pass gets the overall extremes used to scale the
    ''' axes. It ends by refreshing the three surfaces so their Paint handlers redraw.
    ''' </summary>
    Sub calcule_les_limites()
        Dim k, j As Integer
        Dim N, Xb, S, MaxXb, MinXb, ecartType, A, B, Nobj As Double
        Dim x() As Double
        Dim somme As Double
        Dim maxLSCS As Double = 0
        ' The tables are indexed by sample size, from 1 to 15, and entry 1 repeats entry 2. A
        ' sample with more than 15 values falls outside them.
        Dim c4() As Double = {0, 0.7979, 0.7979, 0.8862, 0.9213, 0.94, 0.9515, 0.9594, 0.965, 0.9693, 0.9727, 0.9754, 0.9776, 0.9794, 0.981, 0.9823}
        Dim B3() As Double = {0, 0, 0, 0, 0, 0, 0.03, 0.118, 0.185, 0.239, 0.284, 0.321, 0.354, 0.382, 0.406, 0.428}
        Dim B4() As Double = {0, 3.267, 3.267, 2.568, 2.266, 2.089, 1.97, 1.882, 1.815, 1.761, 1.716, 1.679, 1.646, 1.618, 1.594, 1.572} ' facteur de calcul des limites pour alpha = 0.9973

        ' détermination des couleurs
        Titre.Text = "carte de contrôle pour " & donnnees_carte.intitule
        ' Setting the height to 0 collapses the inertia chart row. Nothing here restores it when
        ' the flag is cleared.
        If donnnees_carte.pas_de_carte_inertielle Then
            Me.TableLayoutPanel1.RowStyles(1).Height = 0
        End If
        Re = 255
        Gr = 0
        Bl = 0
        ' Blends with white as c' = alpha·c + (1−alpha)·255. With alpha 0.5, red gives (255, 128,
        ' 128), because CInt rounds 127.5 to the even 128.
        Re = CInt(alpha * Re + (1 - alpha) * 255)
        Gr = CInt(alpha * Gr + (1 - alpha) * 255)
        Bl = CInt(alpha * Bl + (1 - alpha) * 255)
        couleur_rouge = Color.FromArgb(Re, Gr, Bl)
        alpha = 0.3
        Re = 0
        Gr = 255
        Bl = 0
        ' With alpha 0.3, green gives (178, 255, 178), since 0.7·255 = 178.5 rounds to the even
        ' 178. The yellow below gives (255, 255, 178).
        Re = CInt(alpha * Re + (1 - alpha) * 255)
        Gr = CInt(alpha * Gr + (1 - alpha) * 255)
        Bl = CInt(alpha * Bl + (1 - alpha) * 255)
        couleur_verte = Color.FromArgb(Re, Gr, Bl)
        Re = 255
        Gr = 255
        Bl = 0
        Re = CInt(alpha * Re + (1 - alpha) * 255)
        Gr = CInt(alpha * Gr + (1 - alpha) * 255)
        Bl = CInt(alpha * Bl + (1 - alpha) * 255)
        couleur_jaune = Color.FromArgb(Re, Gr, Bl)


        ' calcul des pièces elles-mêmes
        ' pas besoin de réappeler l'objet structure sans ambiguïté
        With calcul_carte

            ' calcul des grandeurs nécessaires pour toutes les calculs suivants
            .Nech = UBound(donnnees_carte.ech)
            ' The arrays are reallocated on every call, so values from a previous data set are
            ' cleared.
            ReDim .Sb(.Nech), .LSCS(.Nech), .LICS(.Nech), .LimAlpha(.Nech), .LimBeta(.Nech)
            ReDim .LSCX(.Nech), .LICX(.Nech), .S(.Nech), .Xb(.Nech)
            ReDim .I(.Nech)
            ' The extremes start at the opposite ends of Double so the first sample replaces them.
            .MaxXb = Double.MinValue
            .MinXb = Double.MaxValue
            For k = 0 To .Nech
                ReDim x(UBound(donnnees_carte.ech(k).x))
                For j = 0 To UBound(donnnees_carte.ech(k).x)
                    ' somme and Nobj take in every individual value, and feed the grand mean used
                    ' when pas_de_cible is set.
                    somme = somme + (donnnees_carte.ech(k).x(j))
                    Nobj += 1
                    x(j) = donnnees_carte.ech(k).x(j)
                Next j
                ' calcul de X barre
                If j > 1 Then
                    Call math_stat.Math_stat.stat_des(x, Xb, S, MaxXb, MinXb)
                    .Xb(k) = Xb
                    ' Pooled variance: each sample adds S² weighted by n−1, and N adds n−1. For
                    ' example, sample 2 of init (three values) adds 2·S² to B and 2 to N.
                    N = N + UBound(donnnees_carte.ech(k).x)
                    B = B + (S ^ 2) * UBound(donnnees_carte.ech(k).x)
                    .S(k) = S
                Else
                    ' A single value is its own mean. When the previous sample is also a single
                    ' value, a moving range of two gives the spread: init's last two values differ
                    ' by 0.001, so B gains 5e−7, N gains 1 and S(6) ≈ 0.000707. Otherwise S is 0,
                    ' and S(0) stays at the 0 left by ReDim.
                    .Xb(k) = donnnees_carte.ech(k).x(0)
                    If k > 0 Then
                        If UBound(donnnees_carte.ech(k - 1).x) = 0 Then
                            B = B + (donnnees_carte.ech(k).x(0) - donnnees_carte.ech(k - 1).x(0)) ^ 2 / 2
                            N = N + 1
                            .S(k) = ((donnnees_carte.ech(k).x(0) - donnnees_carte.ech(k - 1).x(0)) ^ 2 / 2) ^ 0.5
                        Else
                            .S(k) = 0
                        End If
                    End If
                End If


            Next

            'calcul du sigma à court terme, ainsi que de l'écart-type de la moyenne

            If donnnees_carte.pas_de_cible Then
                ' The target is the mean of all individual values, not the mean of the sample
                ' means.
                donnnees_carte.cible = somme / Nobj
            End If
            ' sigmaCT is estimated only when it is zero, so a supplied value, or one computed by
            ' an earlier call, is kept. If nothing fed B and N, this gives 0/0 and sigmaCT becomes
            ' NaN.
            If donnnees_carte.sigmaCT = 0 Then
                donnnees_carte.sigmaCT = (B / N) ^ (1 / 2)
            End If

            ' calcul des intervalles de variabilité, des inerties, de l'écart-types 
            For k = 0 To .Nech
                ' Inertia combines spread and offset from target. For example, S = 0.003 and Xb −
                ' cible = 0.004 give I = 0.005.
                .I(k) = ((.S(k) ^ 2 + (.Xb(k) - donnnees_carte.cible) ^ 2) ^ 0.5)   'I

                ' calcul de l'ecart-type sigma à court terme
                ecartType = 0
                ' ecartType holds the sample size n here and serves as the table index and the
                ' divisor. An absent x array counts as 1.
                If donnnees_carte.ech(k).x IsNot Nothing Then
                    ecartType = UBound(donnnees_carte.ech(k).x) + 1
                End If
                If ecartType = 0 Then ecartType = 1
                ' For n = 2: Sb = sigmaCT/0.7979, LSCS = 3.267·Sb and LICS = 0, because B3 is 0 up
                ' to n = 5.
                .Sb(k) = donnnees_carte.sigmaCT / c4(ecartType) 'sigma
                .LSCS(k) = .Sb(k) * B4(ecartType) 'LSCS
                maxLSCS = Math.Max(maxLSCS, .LSCS(k))
                .LICS(k) = .Sb(k) * B3(ecartType) 'LICS
                'calcul de LSCX et LICX
                .LSCX(k) = donnnees_carte.cible + 3 * donnnees_carte.sigmaCT / Math.Sqrt(ecartType)
                .LICX(k) = donnnees_carte.cible - 3 * donnnees_carte.sigmaCT / Math.Sqrt(ecartType)

                ' calcul des limites alpha correspondantes
                .LimAlpha(k) = donnnees_carte.sigmaCT * Math.Sqrt(math_stat.Math_stat.khi2Inv(0.9973, ecartType) / ecartType)

                ' calcul des limites beta correspondantes
                If donnnees_carte.pas_de_tolerance = False And donnnees_carte.IMax > 0 Then
                    Dim delta, ratio As Double
                    If donnnees_carte.IMax <> 0 Then
                        ratio = donnnees_carte.IMax / donnnees_carte.sigmaCT
                    Else
                        ratio = (donnnees_carte.LSS - donnnees_carte.LIS) / (3 * donnnees_carte.sigmaCT)
                    End If
                    ' r = IMax/sigmaCT enters as n·r⁴/(2r² − 1). For example, n = 2 and r = 5 give
                    ' 1250/49 ≈ 25.5. The denominator is positive only when r² exceeds 0.5.
                    delta = ecartType * ratio ^ 4 / (2 * ratio * ratio - 1)
                    .LimBeta(k) = donnnees_carte.IMax * Math.Sqrt(math_stat.Math_stat.khi2Inv(donnnees_carte.risqueBeta, delta) / delta)
                    ' LimBeta is floored at LimAlpha, so the yellow band of the inertia chart
                    ' never ends below the green one.
                    If .LimBeta(k) < .LimAlpha(k) Then .LimBeta(k) = .LimAlpha(k)
                End If

            Next

            ' calculs des min et max
            For k = 0 To .Nech
                ' This pass recomputes the statistics of every sample, single values included,
                ' only to size the axes.
                ReDim x(UBound(donnnees_carte.ech(k).x))
                For j = 0 To UBound(donnnees_carte.ech(k).x)
                    x(j) = donnnees_carte.ech(k).x(j)
                Next j
                math_stat.Math_stat.stat_des(x, Xb, S, MaxXb, MinXb)
                ' Both the sample max and min feed both running extremes, so every individual
                ' value lies within MinXb to MaxXb.
                .MaxXb = Math.Max(MaxXb, .MaxXb)
                .MinXb = Math.Min(MinXb, .MinXb)
                .MaxXb = Math.Max(MinXb, .MaxXb)
                .MinXb = Math.Min(MaxXb, .MinXb)
                ' These use the stat_des spread, not the moving-range spread stored in S(k).
                ' MaxSigma is overwritten at the end of the method.
                If S > .MaxSigma Then .MaxSigma = S
                A = Math.Sqrt((Xb - donnnees_carte.cible) ^ 2 + S ^ 2)  'I
                If A > .maxInertie Then .maxInertie = A
            Next

            ' Without a tolerance, the ranges extend 20% beyond the control limits and inertia is
            ' scaled to 1.2 times the largest value. With a tolerance, inertia is scaled to
            ' 1.4·IMax and the mean axis reaches 20% of the spec width past each spec limit. For
            ' example, 10.03 and 9.97 give at least 10.042 and at most 9.958.
            If donnnees_carte.pas_de_tolerance Then
                .maxInertie = 1.2 * Math.Max(calcul_carte.maxInertie, calcul_carte.LimAlpha.Max)  'max
                .MaxXb = Math.Max(.MaxXb, calcul_carte.LSCX.Max + 0.2 * (calcul_carte.LSCX.Max - donnnees_carte.cible))
                .MinXb = Math.Min(.MinXb, calcul_carte.LICX.Min - 0.2 * (donnnees_carte.cible - calcul_carte.LICX.Min))
            Else
                .maxInertie = 1.4 * donnnees_carte.IMax
                .MaxXb = Math.Max(.MaxXb, donnnees_carte.LSS + 0.2 * (donnnees_carte.LSS - donnnees_carte.LIS))
                .MinXb = Math.Min(.MinXb, donnnees_carte.LIS - 0.2 * (donnnees_carte.LSS - donnnees_carte.LIS))
            End If
            ' Scales the sigma chart so the tallest upper limit sits at 80% of its height.
            .MaxSigma = 1.25 * maxLSCS
        End With

        ' Refresh makes each surface repaint through its Paint handler below, which reads the
        ' results just stored.
        Carte_inert.Refresh()
        Cart_sigma.Refresh()
        Cart_Moy.Refresh()
    End Sub

    ''' <summary>
    ''' Plots values relative to the target row in the middle of the frame. The scale is the frame
    ''' height over MaxXb − MinXb. Layers go red background, yellow tolerance, green control bands,
    ''' then points and the line of means.
    ''' </summary>
    Private Sub Carte_Xb_Paint(sender As Object, e As PaintEventArgs) Handles Cart_Moy.Paint
        Dim g As Graphics = e.Graphics
        Dim sf As New StringFormat
        Dim wpic As Integer = Cart_Moy.Width
        Dim hpic = Cart_Moy.Height
        Dim Xb, S, Xmax, Xmin, hauteur As Double

        Dim i, j As Int16
        Dim x_graf As Double
        Dim larg, hauteurLS, hauteurLI, x, y_prec As Integer
        Dim chainefor, chainefor2 As String
        Dim xtitre As Integer
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        ' Any runtime error, such as arrays still empty before calcule_les_limites has run or an
        ' overflowing pixel conversion, jumps to L0. The chart is left partly drawn.
        On Error GoTo L0

        ' definition du cadre du tracé
        Dim Lx_min = 65
        ' The frame leaves 65 px on the left for the vertical title and the limit labels, 5 px on
        ' the right and 2 px top and bottom.
        Dim Lx_max = wpic - 5
        Dim Ly_max = 2
        Dim Ly_min = hpic - 2
        ' The middle row stands for the target. Every value is drawn at Ly_graf − (value −
        ' cible)·hauteur, so the axis is centred on cible, not on the midpoint of MinXb and MaxXb.
        Dim Ly_graf As Integer = (Ly_min + Ly_max) / 2

        Dim largcadre = Lx_max - Lx_min
        Dim hautcadre = Ly_min - Ly_max
        sf.FormatFlags = StringFormatFlags.DirectionVertical
        chainefor = "Moyennes"
        g.DrawString(chainefor, police, traitN, New Rectangle(0, Ly_max, 13, Ly_min), sf)

        ' remplissage de la zone rouge
        g.FillRectangle(New SolidBrush(couleur_rouge), Lx_min, Ly_max, largcadre + 5, hautcadre)


        ' calcul des max et mins
        Dim ct = calcul_carte
        ' The number of decimals depends on magnitude. For example, MaxXb = 10.042 gives
        ' Int(1004.2) = 1004 > 1000, hence "0.0". Values below 0.11 keep four decimals.
        chainefor2 = "0.0000"
        If Int(ct.MaxXb * 100) > 10000 Then
            chainefor2 = "0"
        ElseIf Int(ct.MaxXb * 100) > 1000 Then
            chainefor2 = "0.0"
        ElseIf Int(ct.MaxXb * 100) > 100 Then
            chainefor2 = "0.00"
        ElseIf Int(ct.MaxXb * 100) > 10 Then
            chainefor2 = "0.000"
        End If
        'calcul des maxmin des limites

        Dim maxtot = ct.MaxXb
        For i = 0 To ct.Nech
            maxtot = Math.Max(maxtot, (ct.LSCX(i) - donnnees_carte.cible) * 1.2)
        Next

        ' calcul des conversions
        hauteur = (Ly_min - Ly_max) / (ct.MaxXb - ct.MinXb)

        ' calcul de x
        x_graf = Int(largcadre / 3)
        ' With more than one step, the points spread over the frame width minus 20. For example, a
        ' 600-wide control gives largcadre 530, and Nech = 6 gives 85 px per sample.
        If ct.Nech > 1 Then x_graf = (largcadre - 20) / ct.Nech


        ' calcul et tracé de la limite basse
        If Not donnnees_carte.pas_de_tolerance Then

            ' hauteurLI is the pixel row of LSS and hauteurLS the pixel height of the whole
            ' tolerance width, so the yellow band runs from LSS down to LIS.
            hauteurLI = Int(Ly_graf - (donnnees_carte.LSS - donnnees_carte.cible) * hauteur)
            hauteurLS = CInt((donnnees_carte.LSS - donnnees_carte.LIS) * hauteur)
            g.FillRectangle(New SolidBrush(couleur_jaune), Lx_min, hauteurLI, largcadre + 10, hauteurLS)
            g.DrawLine(Pens.Red, Lx_min, hauteurLI, Lx_min + largcadre + 10, hauteurLI)
            g.DrawLine(Pens.Red, Lx_min, hauteurLI + hauteurLS, Lx_min + largcadre + 10, hauteurLI + hauteurLS)
            chainefor = Format(donnnees_carte.LSS, chainefor2)
            g.DrawString(chainefor, petite_police, traitN, 14, hauteurLI - 10)
            chainefor = Format(donnnees_carte.LIS, chainefor2)
            g.DrawString(chainefor, petite_police, traitN, 14, hauteurLI + hauteurLS)
        End If


        ' tracé des points et des zones verte et jaune
        For i = 0 To ct.Nech
            ' Each green band spans ±(LSCX − cible) around the target row and half a step on each
            ' side of its point. The first starts at the frame edge, and the last is 1000 px wide
            ' so it reaches the right edge.
            hauteurLS = (ct.LSCX(i) - donnnees_carte.cible) * hauteur
            hauteurLI = Int(Ly_graf - hauteurLS)
            hauteurLS = hauteurLS * 2
            xtitre = Lx_min + x_graf * i - 0.5 * x_graf + 10
            If i = 0 Then
                xtitre = Lx_min
                larg = 0.5 * x_graf + 10
            Else
                larg = x_graf + 1
            End If
            If i = ct.Nech Then larg = 1000 ' derniere biccroix
            g.FillRectangle(New SolidBrush(couleur_verte), xtitre, hauteurLI, larg, hauteurLS)
            If i = 0 Then
                chainefor = Format(ct.LSCX(i), chainefor2)
                g.DrawString(chainefor, petite_police, traitN, 14, hauteurLI - 10)
                chainefor = Format(ct.LICX(i), chainefor2)
                g.DrawString(chainefor, petite_police, traitN, 14, hauteurLI + hauteurLS)
            End If

            ' The spec lines are redrawn after each green band so they stay visible. The lower one
            ' is placed at 2·(LSS − cible) below LSS, the mirror of LSS about the target.
            If Not donnnees_carte.pas_de_tolerance Then
                hauteurLI = Int(Ly_graf - (donnnees_carte.LSS - donnnees_carte.cible) * hauteur)
                hauteurLS = CInt((donnnees_carte.LSS - donnnees_carte.cible) * hauteur * 2)

                g.DrawLine(Pens.Red, Lx_min, hauteurLI, Lx_min + largcadre + 10, hauteurLI)
                g.DrawLine(Pens.Red, Lx_min, hauteurLI + hauteurLS, Lx_min + largcadre + 10, hauteurLI + hauteurLS)
            End If
            ' trace de la moyenne à caractère robuste
            Dim valeurs_echantillon(UBound(donnnees_carte.ech(i).x)) As Double
            For j = 0 To UBound(donnnees_carte.ech(i).x)
                valeurs_echantillon(j) = donnnees_carte.ech(i).x(j)
            Next
            ' Recomputes the sample mean for the blue point.
            math_stat.Math_stat.stat_des(valeurs_echantillon, Xb, S, Xmax, Xmin)
            ' tracé des points
            For j = 0 To UBound(donnnees_carte.ech(i).x)
                ' Each value is an 8 px black dot. The −4 offsets centre it on column Lx_min + 10
                ' + x_graf·i.
                hauteurLI = Int(Ly_graf - (donnnees_carte.ech(i).x(j) - donnnees_carte.cible) * hauteur)
                xtitre = Lx_min + x_graf * i - 4 + 10
                g.FillEllipse(traitN, xtitre, hauteurLI - 4, 8, 8)
            Next j
            'tracé de la moyenne
            hauteurLI = Int(Ly_graf - (Xb - donnnees_carte.cible) * hauteur)
            xtitre = Lx_min + x_graf * i - 4 + 10
            ' x is the centre of the previous column and y_prec the previous mean row, so the blue
            ' segment joins consecutive means.
            x = Lx_min + x_graf * (i - 1) + 10
            g.FillEllipse(traitB, xtitre, hauteurLI - 4, 8, 8)
            If i > 0 Then
                g.DrawLine(PenB, x, y_prec, xtitre + 4, hauteurLI)
                chainefor = Format(Xb, chainefor2)
                xtitre = Lx_min + x_graf * i
            End If
            y_prec = hauteurLI
        Next

        ' dessin de la derniere barre verte de la moyenne global
        hauteurLS = CInt((ct.LSCX(ct.Nech) - donnnees_carte.cible) * hauteur)
        hauteurLI = Int(Ly_graf - hauteurLS)
        hauteurLS = CInt(hauteurLS * 2)
        xtitre = Lx_min + x_graf * (ct.Nech + 1) - 0.5 * x_graf + 10

        g.FillRectangle(New SolidBrush(couleur_verte), xtitre, hauteurLI, 100, hauteurLS)

        ' tracé de la moyenne globale

        hauteurLI = Ly_graf
        ' Sets the dash pattern on the shared PenR and draws the dashed target line across the
        ' frame at Ly_graf.
        Dim dashValues() As Single = {5, 3, 5, 3}
        PenR.DashPattern = dashValues
        g.DrawLine(PenR, Lx_min, hauteurLI, Lx_max, hauteurLI)
        chainefor = Format(donnnees_carte.cible, chainefor2)
        g.DrawString(chainefor, petite_police, traitN, 14, hauteurLI - 5)
L0:
        sf.Dispose()
    End Sub

    ''' <summary>
    ''' Skipped entirely when the inertia chart is disabled. Zero is at the bottom row. Green
    ''' reaches LimAlpha, yellow reaches LimBeta and red lies above, with a blue point at each I(i).
    ''' </summary>
    Private Sub carte_inertielle_Paint(sender As Object, e As PaintEventArgs) Handles Carte_inert.Paint
        If Not donnnees_carte.pas_de_carte_inertielle Then
            Dim g As Graphics = e.Graphics
            Dim sf As New StringFormat
            Dim wpic As Integer = Carte_inert.Width
            Dim hpic = Carte_inert.Height
            Dim Inertie, hauteur As Double

            Dim i As Int16
            Dim j As Integer

            Dim x_graf As Double
            Dim larg, hauteur_high, hauteur_low, x, y As Integer
            Dim chainefor, chainefor2 As String
            Dim xtitre As Integer
            sf.Alignment = StringAlignment.Center
            sf.LineAlignment = StringAlignment.Center
            On Error GoTo L0

            ' definition du cadre du tracé
            Dim Lx_min = 65
            Dim Lx_max = wpic - 5
            Dim Ly_max = 2
            Dim Ly_min = hpic - 2

            Dim largcadre = Lx_max - Lx_min
            Dim hautcadre = Ly_min - Ly_max
            sf.FormatFlags = StringFormatFlags.DirectionVertical
            chainefor = "Inerties"
            g.DrawString(chainefor, police, traitN, New Rectangle(0, Ly_max, 13, Ly_min), sf)

            ' remplissage de la zone rouge
            g.FillRectangle(New SolidBrush(couleur_rouge), Lx_min, Ly_max, largcadre + 5, hautcadre)

            ' PenB is a field, so this width also applies to the blue lines of the other two
            ' charts painted afterwards.
            PenB.Width = 2

            ' calcul des max et mins
            Dim ct = calcul_carte
            ' For example, with IMax 0.02 and a tolerance, maxInertie is 0.028, so Int(2.8) = 2
            ' keeps the "0.0000" format.
            chainefor2 = "0.0000"
            If Int(ct.maxInertie * 100) > 10000 Then
                chainefor2 = "0"
            ElseIf Int(ct.maxInertie * 100) > 1000 Then
                chainefor2 = "0.0"
            ElseIf Int(ct.maxInertie * 100) > 100 Then
                chainefor2 = "0.00"
            ElseIf Int(ct.maxInertie * 100) > 10 Then
                chainefor2 = "0.000"
            End If
            'calcul des maxmin des limites

            Dim maxtot = ct.maxInertie
            ' The vertical range is the larger of maxInertie and 1.2 times each LimAlpha, so every
            ' green band fits.
            For i = 0 To ct.Nech
                maxtot = Math.Max(maxtot, ct.LimAlpha(i) * 1.2)
            Next

            ' calcul des conversions
            hauteur = hautcadre / maxtot

            ' calcul de x
            x_graf = Int(largcadre / 3) + 1
            ' For one or two samples, the step is a third of the width plus 1 px, one pixel more
            ' than in the mean chart.
            If ct.Nech > 1 Then x_graf = (largcadre - 20) / ct.Nech

            ' temporaire
            hauteur_low = Int(Ly_min - donnnees_carte.IMax * hauteur)
            hauteur_high = CInt(donnnees_carte.IMax * hauteur)
            g.FillRectangle(New SolidBrush(couleur_rouge), Lx_min, hauteur_low, largcadre, hauteur_high)
            chainefor = Format(donnnees_carte.IMax, chainefor2)
            g.DrawString(chainefor, petite_police, traitN, 14, hauteur_low - 10)

            ' tracé des points

            For i = 0 To ct.Nech

                Dim valeurs_echantillon(UBound(donnnees_carte.ech(i).x)) As Double
                ' ajout d'un bloc jaune
                If Not donnnees_carte.pas_de_tolerance Then
                    ' Yellow is painted up to LimBeta first, then green up to LimAlpha over it.
                    ' Because LimBeta is at least LimAlpha, the yellow shows only above the green.
                    hauteur_high = CInt(ct.LimBeta(i) * hauteur)
                    hauteur_low = Ly_min - hauteur_high
                    xtitre = Lx_min + x_graf * i - 0.5 * x_graf + 10
                    If i = 0 Then
                        xtitre = Lx_min
                        larg = 0.5 * x_graf + 10
                    Else
                        larg = x_graf + 1
                    End If
                    g.FillRectangle(New SolidBrush(couleur_jaune), xtitre, hauteur_low, larg, hauteur_high)
                    If i = 0 Then
                        chainefor = Format(ct.LimBeta(i), chainefor2)
                        g.DrawString(chainefor, petite_police, traitN, 14, hauteur_low - 10)
                    End If
                End If
                ' ajout d'un bloc vert
                hauteur_high = CInt(ct.LimAlpha(i) * hauteur)
                hauteur_low = Ly_min - hauteur_high
                xtitre = Lx_min + x_graf * i - 0.5 * x_graf + 10
                If i = 0 Then
                    xtitre = Lx_min
                    larg = 0.5 * x_graf + 10
                Else
                    larg = x_graf + 1
                End If
                If i = ct.Nech Then larg = 1000 ' derniere biccroix
                g.FillRectangle(New SolidBrush(couleur_verte), xtitre, hauteur_low, larg, hauteur_high)

                If i = 0 Then
                    chainefor = Format(ct.LimAlpha(i), chainefor2)
                    g.DrawString(chainefor, petite_police, traitN, 14, hauteur_low - 10)
                End If

                ' The dashed sigmaCT line is redrawn on each pass so later bands do not cover it.
                ' It is labelled only once.
                hauteur_low = Int(Ly_min - donnnees_carte.sigmaCT * hauteur)

                Dim dashValues() As Single = {5, 3, 5, 3}
                PenR.DashPattern = dashValues
                g.DrawLine(PenR, Lx_min, hauteur_low, Lx_max, hauteur_low)
                If i = 0 Then
                    chainefor = Format(donnnees_carte.sigmaCT, chainefor2)
                    g.DrawString(chainefor, petite_police, traitN, 14, hauteur_low - 10)
                End If

                If Not donnnees_carte.pas_de_tolerance Then
                    hauteur_high = CInt(donnnees_carte.IMax * hauteur)
                    hauteur_low = Ly_min - hauteur_high
                    g.DrawLine(Pens.Red, Lx_min, hauteur_low, Lx_min + largcadre + 10, hauteur_low)
                End If

                ' tracé II
                xtitre = Lx_min + x_graf * i - 4 + 10
                ' j keeps the pixel row of the previous point for the connecting segment. y holds
                ' the x coordinate of the current column centre, not a row.
                hauteur_low = Int(Ly_min - ct.I(i) * hauteur)
                g.FillEllipse(traitB, xtitre, hauteur_low - 4, 8, 8)
                ' tracé des lignes entre les points
                chainefor = Format(Inertie, chainefor2)
                xtitre = Lx_min + x_graf * i + 10
                If i = ct.Nech Then xtitre = xtitre - 30
                x = Lx_min + x_graf * (i - 1) + 10
                y = Lx_min + x_graf * i + 10
                If i > 0 Then
                    g.DrawLine(PenB, x, j, y, hauteur_low)
                End If
                j = hauteur_low
            Next


L0:
            sf.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Ly_min leaves 15 px at the bottom for sample numbers. Each sample shows a green band from
    ''' LICS to LSCS, a dashed line at Sb and a blue point at S, all scaled to MaxSigma.
    ''' </summary>
    Private Sub Carte_sigma_Paint(sender As Object, e As PaintEventArgs) Handles Cart_sigma.Paint
        Dim g As Graphics = e.Graphics
        Dim sf As New StringFormat
        Dim sf2 As New StringFormat
        Dim wpic As Integer = Cart_sigma.Width
        Dim hpic = Cart_sigma.Height
        Dim Inertie, hauteur As Double

        Dim i As Int16
        Dim j As Integer
        Dim x_graf As Double
        Dim larg, hauteur_high, hauteur_low, x As Integer
        Dim chainefor, chainefor2 As String
        Dim xtitre As Integer
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        On Error GoTo L0

        ' definition du cadre du tracé
        Dim Lx_min = 65
        Dim Lx_max = wpic - 5
        Dim Ly_max = 2
        Dim Ly_min = hpic - 15

        Dim largcadre = Lx_max - Lx_min
        Dim hautcadre = Ly_min - Ly_max
        sf.FormatFlags = StringFormatFlags.DirectionVertical
        chainefor = "Ecart-types"
        g.DrawString(chainefor, police, traitN, New Rectangle(0, Ly_max, 13, Ly_min), sf)

        ' remplissage de la zone rouge
        g.FillRectangle(New SolidBrush(couleur_rouge), Lx_min, Ly_max, largcadre + 5, hautcadre)

        ' calcul des max et mins
        With calcul_carte
            ' The decimals follow maxInertie, not MaxSigma, so these labels share the inertia
            ' chart's precision.
            chainefor2 = "0.0000"
            If Int(.maxInertie * 100) > 10000 Then
                chainefor2 = "0"
            ElseIf Int(.maxInertie * 100) > 1000 Then
                chainefor2 = "0.0"
            ElseIf Int(.maxInertie * 100) > 100 Then
                chainefor2 = "0.00"
            ElseIf Int(.maxInertie * 100) > 10 Then
                chainefor2 = "0.000"
            End If

            ' calcul des conversions
            hauteur = hautcadre / .MaxSigma

            ' calcul de x

            x_graf = Int(largcadre / 3) + 1
            If .Nech > 1 Then x_graf = (largcadre - 20) / .Nech

            For i = 0 To .Nech

                ' ajout d'un bloc vert
                hauteur_high = CInt((.LSCS(i) - .LICS(i)) * hauteur)
                hauteur_low = Int(Ly_min - .LSCS(i) * hauteur)
                xtitre = Lx_min + x_graf * i - 0.5 * x_graf + 10
                If i = 0 Then
                    xtitre = Lx_min
                    larg = 0.5 * x_graf + 10
                Else
                    larg = x_graf + 1
                End If
                If i = .Nech Then larg = 1000 ' derniere biccroix
                g.FillRectangle(New SolidBrush(couleur_verte), xtitre, hauteur_low, larg, hauteur_high)

                If i = 0 Then
                    chainefor = Format(.LSCS(i), chainefor2)
                    g.DrawString(chainefor, petite_police, traitN, 14, hauteur_low - 10)
                End If

                ' The dashed Sb line starts at this sample's band and runs to the right edge.
                ' Later samples draw over it with their own Sb.
                hauteur_low = Int(Ly_min - .Sb(i) * hauteur)

                Dim dashValues() As Single = {5, 3, 5, 3}
                PenR.DashPattern = dashValues
                g.DrawLine(PenR, xtitre, hauteur_low, Lx_max, hauteur_low)
                If i = 0 Then
                    chainefor = Format(.Sb(i), chainefor2)
                    g.DrawString(chainefor, petite_police, traitN, 14, hauteur_low - 10)
                End If


                ' tracé II
                hauteur_low = Int(Ly_min - .S(i) * hauteur)
                xtitre = Lx_min + x_graf * i - 4 + 10
                x = Lx_min + x_graf * (i - 1) + 10
                g.FillEllipse(traitB, xtitre, hauteur_low - 4, 8, 8)
                If i > 0 Then
                    g.DrawLine(PenB, x, j, xtitre + 4, hauteur_low)
                    chainefor = Format(Inertie, chainefor2)
                    xtitre = Lx_min + x_graf * i + 0.5 * x_graf
                End If
                j = hauteur_low


                ' Sample numbers start at 1 and are spaced by count: every sample below 30, every
                ' 2nd below 60, every 5th below 120, otherwise every 10th. For example, Nech = 45
                ' labels 2, 4, … 46. x is reused to hold the remainder.
                If .Nech < 30 Then
                    xtitre = Lx_min + x_graf * i + 10
                    g.DrawLine(PenN, xtitre, Ly_min - 3, xtitre, Ly_min + 3)

                    chainefor = Str(i + 1)
                    xtitre = xtitre - 10
                    g.DrawString(chainefor, petite_police, traitN, xtitre, Ly_min + 3, sf2)

                ElseIf .Nech < 60 Then
                    x = (i + 1) Mod 2
                    If x = 0 Then
                        xtitre = Lx_min + x_graf * i + 10
                        g.DrawLine(PenN, xtitre, Ly_min - 3, xtitre, Ly_min + 3)

                        chainefor = Str(i + 1)
                        xtitre = xtitre - 10
                        g.DrawString(chainefor, petite_police, traitN, xtitre, Ly_min + 3, sf2)
                    End If
                ElseIf .Nech < 120 Then
                    x = (i + 1) Mod 5
                    If x = 0 Then
                        xtitre = Lx_min + x_graf * i + 10
                        g.DrawLine(PenN, xtitre, Ly_min - 3, xtitre, Ly_min + 3)

                        chainefor = Str(i + 1)
                        xtitre = xtitre - 10
                        g.DrawString(chainefor, petite_police, traitN, xtitre, Ly_min + 3, sf2)
                    End If
                ElseIf .Nech >= 120 Then
                    x = (i + 1) Mod 10
                    If x = 0 Then
                        xtitre = Lx_min + x_graf * i + 10
                        g.DrawLine(PenN, xtitre, Ly_min - 3, xtitre, Ly_min + 3)

                        chainefor = Str(i + 1)
                        xtitre = xtitre - 10
                        g.DrawString(chainefor, petite_police, traitN, xtitre, Ly_min + 3, sf2)
                    End If
                End If
            Next
        End With
L0:
        sf.Dispose()
        sf2.Dispose()
    End Sub

    ''' <summary>
    ''' Only a local variable changes here. The charts come from calcule_les_limites and the Paint
    ''' handlers.
    ''' </summary>
    Private Sub cart_inertielle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim x As Int32
        x += 1
    End Sub


End Class
