' Math_Stat_C: the maker's capability statistics called by 002, 005, 007 and 008 (Function_stat, Capabilite, Histogramme).
' The distributions are handed on to MathNet.Numerics; the tests and laws of math_stat.Math_stat are used as they are.
Imports MathNet.Numerics.Distributions
Imports Meta.Numerics.Statistics

Namespace Math_Stat_C

    ''' <summary>Descriptive statistics of a sample.</summary>
    Public Class Function_stat

        ''' <summary>Unbiased variance (divisor n − 1); NaN below two values.</summary>
        Public Shared Function VAR(t As Sample) As Double
            Return MathNet.Numerics.Statistics.Statistics.Variance(t)
        End Function

        ''' <summary>Standard deviation (divisor n − 1); NaN below two values.</summary>
        Public Shared Function STD(t As Sample) As Double
            Return Math.Sqrt(VAR(t))
        End Function

        ''' <summary>
        ''' Distribution-free (1 − alpha) confidence interval {lower, upper} of the median: the order
        ''' statistics x(k) and x(n + 1 − k) for the largest k with 2·P(B ≤ k − 1) ≤ alpha, B ~ Bin(n, ½).
        ''' With too few values for that level, the minimum and the maximum.
        ''' </summary>
        Public Shared Function intervalle_median(t() As Double, alpha As Double) As Double()
            Dim x() As Double = CType(t.Clone(), Double())
            Array.Sort(x)
            Dim n As Integer = x.Length
            Dim k As Integer = 0
            Do While k + 1 <= n \ 2 AndAlso 2 * Binomial.CDF(0.5, n, k) <= alpha
                k += 1
            Loop
            If k = 0 Then Return {x(0), x(n - 1)}
            Return {x(k - 1), x(n - k)}
        End Function

    End Class

    ''' <summary>
    ''' Capability of a set of measurements: fits the law don.type_de_distrib to don.Tableau and gives
    ''' its quantiles, the shares out of LSI..LSS, the fit-test p-value, the probability plot and the curve.
    ''' </summary>
    Public Class Capabilite

        ''' <summary>Laws that can be fitted; 0 means not set.</summary>
        Public Enum type_distrib
            loi_gauss = 1
            loi_weibull2 = 2
            loi_weibull3 = 3
            Kernel = 4
            loi_FoldedNormal = 5
            loi_rayleigh = 6
            loi_lognormal3 = 7
            Normal = 8
        End Enum

        ''' <summary>Kind of tolerance. The parts name the same kinds differently, hence the equal values.</summary>
        Public Enum TCote
            rien = 0
            Bilat = 1
            cible = 1
            Bilateral = 1
            type_I = 1
            Max = 2
            type_III = 2
            Min = 3
        End Enum

        ''' <summary>One group of measurements.</summary>
        Public Structure mes_pieces
            Dim x As Sample
        End Structure

        ''' <summary>The data and limits handed to the capability summary.</summary>
        Public Structure Hist_A_donner
            Dim ech As List(Of mes_pieces)
            Dim Tableau As Sample
            Dim Nom As String
            Dim Titre As String
            Dim LSI As Double
            Dim LSS As Double
            Dim cible As Double
            Dim IMax As Double
            Dim type_de_cote As TCote
            Dim type_de_distrib As type_distrib
            Dim sigma_CT As Double
            Dim ddl_Sigma_CT As Double
            Dim pas_de_cible As Boolean
            Dim pas_de_perte As Boolean
            Dim pas_autre_transformation As Boolean
        End Structure

        ''' <summary>Sent when the user picks another law.</summary>
        Public Class DistribEventArgs
            Inherits EventArgs
            Public typeDistrib As type_distrib
            Public colonne As Integer
        End Class

        ''' <summary>Fit-test p-value (Anderson-Darling; Kolmogorov-Smirnov for the kernel and the folded normal). Double.MinValue: not computed.</summary>
        Public p_value As Double = Double.MinValue
        ''' <summary>
        ''' Fitted parameters. Normal: mean, standard deviation. Weibull: scale, shape, location.
        ''' Kernel: bandwidth. Folded normal: mean, standard deviation. Rayleigh: scale. Lognormal 3P: a, b, c.
        ''' </summary>
        Public parametre_loi(5) As Double
        ''' <summary>Fitted 0.135 %, 50 % and 99.865 % quantiles (mean − 3σ, mean, mean + 3σ for the normal law).</summary>
        Public Q0013499, Q50, Q99865 As Double
        ''' <summary>Fitted probability below LSI and above LSS.</summary>
        Public p_H_Min, p_H_Max As Double
        ''' <summary>Share of the measurements below LSI and above LSS.</summary>
        Public p_H_Min_ech, p_H_Max_ech As Double
        ''' <summary>Range of the fitted quantiles and of the measurements in the probability plot.</summary>
        Public ZtheoMin, ZtheoMax, ZrealMin, ZrealMax As Double
        ''' <summary>Probability plot: {measurement, fitted quantile at its rank (i − 0.3)/(n + 0.4)}, in ascending order.</summary>
        Public henry As New List(Of Double())
        ''' <summary>Fitted curve filled by tableau_trace_courbe.</summary>
        Public CX As New List(Of Double)
        Public CY As New List(Of Double)

        Private loi As type_distrib
        Private valeurs() As Double
        Private moyenne, ecart_type As Double
        Private rayleigh As math_stat.Math_stat.Rayleight
        Private grille_noyau(), F_noyau() As Double
        Private Shared ReadOnly p_moins_3sigma As Double = Normal.CDF(0.0, 1.0, -3.0)

        ''' <summary>
        ''' Fits don.type_de_distrib to don.Tableau and computes, when asked, the fit test, the shares out
        ''' of LSI..LSS and the probability plot. A law that cannot be fitted to the data (lognormal 3P
        ''' not applicable, Weibull that does not converge) falls back on the normal law.
        ''' </summary>
        Public Sub New(don As Hist_A_donner, calcul_test As Boolean, calcul_hors_tolerance As Boolean, calcul_henry As Boolean)
            If don.Tableau Is Nothing OrElse don.Tableau.Count = 0 Then Exit Sub
            valeurs = don.Tableau.ToArray()
            Array.Sort(valeurs)
            Dim n As Integer = valeurs.Length
            ZrealMin = valeurs(0)
            ZrealMax = valeurs(n - 1)
            moyenne = valeurs.Average()
            If n > 1 Then ecart_type = Function_stat.STD(don.Tableau)
            If calcul_hors_tolerance Then
                p_H_Min_ech = valeurs.Count(Function(v) v < don.LSI) / n
                p_H_Max_ech = valeurs.Count(Function(v) v > don.LSS) / n
            End If
            If Not ecart_type > 0 Then
                ' One value or equal values: the law is that value.
                Q0013499 = moyenne : Q50 = moyenne : Q99865 = moyenne
                parametre_loi(0) = moyenne
                p_H_Min = p_H_Min_ech : p_H_Max = p_H_Max_ech
                Exit Sub
            End If

            ajuste(don.type_de_distrib, don.Tableau)
            Q0013499 = Quantile(p_moins_3sigma)
            Q50 = Quantile(0.5)
            Q99865 = Quantile(1 - p_moins_3sigma)

            If calcul_hors_tolerance Then
                p_H_Min = Repartition(don.LSI)
                p_H_Max = 1 - Repartition(don.LSS)
            End If

            If calcul_test AndAlso n > 2 Then
                Select Case loi
                    Case type_distrib.Kernel, type_distrib.loi_FoldedNormal
                        p_value = p_Kolmogorov()
                    Case type_distrib.loi_gauss
                        math_stat.Math_stat.Anderson(don.Tableau, p_value)
                    Case type_distrib.loi_lognormal3
                        ' z = a + b ln(x − c) is the normal law of the transformed data.
                        Dim z As New Sample(valeurs.Select(Function(v) parametre_loi(0) + parametre_loi(1) * Math.Log(v - parametre_loi(2))))
                        math_stat.Math_stat.Anderson(z, p_value)
                    Case Else
                        p_value = p_Anderson_Weibull()
                End Select
            End If

            If calcul_henry Then
                For i = 1 To n
                    henry.Add({valeurs(i - 1), Quantile((i - 0.3) / (n + 0.4))})
                Next
                ZtheoMin = henry(0)(1)
                ZtheoMax = henry(n - 1)(1)
            End If
        End Sub

        ''' <summary>
        ''' Names of the laws that apply to the data, translated as the law names are shown: Weibull 2P,
        ''' the folded normal and Rayleigh need values ≥ 0; lognormal 3P needs its transformation to apply.
        ''' </summary>
        Public Shared Function GetDistribAllowed(t As Sample) As List(Of String)
            Dim lois As New List(Of type_distrib) From {type_distrib.loi_gauss}
            If t.Count > 0 Then
                Dim positif As Boolean = t.Minimum >= 0
                If positif Then lois.Add(type_distrib.loi_weibull2)
                lois.Add(type_distrib.loi_weibull3)
                lois.Add(type_distrib.Kernel)
                If positif Then
                    lois.Add(type_distrib.loi_FoldedNormal)
                    lois.Add(type_distrib.loi_rayleigh)
                End If
                If (New math_stat.Math_stat.lognormal3(t)).transformation_OK Then lois.Add(type_distrib.loi_lognormal3)
            End If
            Return lois.Select(Function(l) GestionLangues.GestionLangues.getString(l.ToString)).ToList()
        End Function

        ''' <summary>
        ''' Fills CX, CY with the fitted density times pas (n × class width gives counts per class),
        ''' on 201 points from the 0.01 % quantile (or the smallest value) to the 99.99 % quantile (or the largest).
        ''' </summary>
        Public Sub tableau_trace_courbe(pas As Double)
            CX.Clear()
            CY.Clear()
            If Not ecart_type > 0 Then Exit Sub
            Dim debut As Double = Math.Min(Quantile(0.0001), ZrealMin)
            Dim fin As Double = Math.Max(Quantile(0.9999), ZrealMax)
            For i = 0 To 200
                Dim x As Double = debut + i * (fin - debut) / 200
                CX.Add(x)
                CY.Add(Densite(x) * pas)
            Next
        End Sub

        Private Sub ajuste(type As type_distrib, t As Sample)
            loi = type
            Try
                Select Case type
                    Case type_distrib.loi_weibull2
                        ' Values of 0 have no logarithm: they are fitted as 0.001 × median.
                        Dim mediane As Double = t.Median
                        ajuste_weibull(valeurs.Select(Function(v) If(v > 0, v, 0.001 * mediane)).ToArray(), parametre_loi(0), parametre_loi(1))
                        parametre_loi(2) = 0
                    Case type_distrib.loi_weibull3
                        ajuste_weibull3()
                    Case type_distrib.Kernel
                        ' Gaussian kernels, Silverman's bandwidth.
                        parametre_loi(0) = ecart_type * (4.0 / (3.0 * valeurs.Length)) ^ 0.2
                    Case type_distrib.loi_FoldedNormal
                        ajuste_normale_repliee()
                    Case type_distrib.loi_rayleigh
                        rayleigh = New math_stat.Math_stat.Rayleight(t)
                        ' The scale σ is the quantile at 1 − e^(−1/2), since Q(p) = σ √(−2 ln(1 − p)).
                        parametre_loi(0) = rayleigh.InverseLeftProbability(1 - Math.Exp(-0.5))
                    Case type_distrib.loi_lognormal3
                        Dim ln3 As New math_stat.Math_stat.lognormal3(t)
                        If Not ln3.transformation_OK Then Throw New ArgumentException("lognormal 3P")
                        parametre_loi(0) = ln3.a1 : parametre_loi(1) = ln3.b1 : parametre_loi(2) = ln3.c1
                    Case Else
                        loi = type_distrib.loi_gauss
                End Select
                If parametre_loi.Any(Function(v) Double.IsNaN(v) OrElse Double.IsInfinity(v)) Then Throw New ArithmeticException()
            Catch ex As Exception
                Array.Clear(parametre_loi, 0, parametre_loi.Length)
                loi = type_distrib.loi_gauss
            End Try
            If loi = type_distrib.loi_gauss Then
                parametre_loi(0) = moyenne : parametre_loi(1) = ecart_type
            End If
        End Sub

        ''' <summary>
        ''' Weibull 3P: the location c is searched from the minimum − 2 s up to just below the minimum,
        ''' keeping the c whose Weibull fit of x − c is closest to the data (smallest Anderson-Darling A²).
        ''' </summary>
        Private Sub ajuste_weibull3()
            Dim mini As Double = valeurs(0)
            Dim haut As Double = mini - ecart_type / 1000
            Dim bas As Double = mini - 2 * ecart_type
            Dim ecart As Func(Of Double, Double) =
                Function(loc)
                    Dim echelle, forme As Double
                    ajuste_weibull(valeurs.Select(Function(v) v - loc).ToArray(), echelle, forme)
                    Return math_stat.Math_stat.A2_Anderson(valeurs, Function(v) If(v > loc, weibull_F(forme, echelle, v - loc), 0.0))
                End Function
            ' Coarse grid, then golden section around the best point.
            Const nb As Integer = 40
            Dim meilleur As Integer = 0, a2min As Double = Double.MaxValue
            For i = 0 To nb
                Dim e As Double = ecart(bas + i * (haut - bas) / nb)
                If e < a2min Then a2min = e : meilleur = i
            Next
            Dim g As Double = bas + Math.Max(meilleur - 1, 0) * (haut - bas) / nb
            Dim d As Double = bas + Math.Min(meilleur + 1, nb) * (haut - bas) / nb
            Dim r As Double = (Math.Sqrt(5) - 1) / 2
            For i = 1 To 30
                Dim c1 As Double = d - r * (d - g), c2 As Double = g + r * (d - g)
                If ecart(c1) < ecart(c2) Then d = c2 Else g = c1
            Next
            Dim c As Double = (g + d) / 2
            ajuste_weibull(valeurs.Select(Function(v) v - c).ToArray(), parametre_loi(0), parametre_loi(1))
            parametre_loi(2) = c
        End Sub

        ''' <summary>
        ''' Maximum-likelihood Weibull fit of values &gt; 0. The shape k is the root of
        ''' g(k) = Σ w·u / Σ w − 1/k − mean(u), with u = ln x − max ln x and w = e^(k·u) (the likelihood
        ''' equation, unchanged by the scale of the data, and free of overflow as w ≤ 1); g rises from −∞
        ''' to −mean(u) &gt; 0, so the root is bracketed and found by Newton steps kept inside the bracket.
        ''' Then scale = max x · (Σ w / n)^(1/k). Data far from 0 (shape of thousands) fit as well.
        ''' </summary>
        Private Shared Sub ajuste_weibull(x() As Double, ByRef echelle As Double, ByRef forme As Double)
            If x.Length < 2 OrElse x.Any(Function(v) Not v > 0) Then Throw New ArgumentException("Weibull")
            Dim lmax As Double = x.Max(Function(v) Math.Log(v))
            Dim u() As Double = x.Select(Function(v) Math.Log(v) - lmax).ToArray()
            Dim um As Double = u.Average()
            If Not um < 0 Then Throw New ArithmeticException("Weibull: equal values")
            ' g(k) and its derivative g'(k) = weighted variance of u + 1/k²; somme_w = Σ w at the last k.
            Dim somme_w As Double, derivee As Double
            Dim g = Function(kk As Double) As Double
                        Dim sw As Double = 0, swu As Double = 0, swu2 As Double = 0
                        For Each ui In u
                            Dim w As Double = Math.Exp(kk * ui)
                            sw += w : swu += w * ui : swu2 += w * ui * ui
                        Next
                        somme_w = sw
                        Dim moy_w As Double = swu / sw
                        derivee = Math.Max(swu2 / sw - moy_w * moy_w, 0) + 1 / (kk * kk)
                        Return moy_w - 1 / kk - um
                    End Function
            ' Start from the spread of ln x (its s.d. is π / (k √6)), then bracket the root.
            Dim k As Double = Math.PI / Math.Sqrt(6 * u.Average(Function(v) (v - um) ^ 2))
            Dim bas As Double = k, haut As Double = k
            Do While g(bas) > 0
                bas /= 2
            Loop
            Do While g(haut) < 0
                haut *= 2
            Loop
            For iter As Integer = 1 To 200
                Dim gk As Double = g(k)
                If gk = 0 Then Exit For
                If gk < 0 Then bas = k Else haut = k
                Dim suivant As Double = k - gk / derivee
                If Not (suivant > bas AndAlso suivant < haut) Then suivant = (bas + haut) / 2
                Dim fini As Boolean = Math.Abs(suivant - k) <= 0.000000000001 * k
                k = suivant
                If fini Then Exit For
            Next
            g(k)
            forme = k
            echelle = Math.Exp(lmax + Math.Log(somme_w / x.Length) / k)
        End Sub

        ''' <summary>
        ''' Weibull distribution function 1 − e^(−z), z = (x / scale)^shape taken through its logarithm
        ''' (MathNet's Weibull.CDF overflows to NaN for shapes of thousands); small z by its series.
        ''' </summary>
        Private Shared Function weibull_F(forme As Double, echelle As Double, x As Double) As Double
            If x <= 0 Then Return 0
            Dim z As Double = Math.Exp(forme * Math.Log(x / echelle))
            If z < 0.00001 Then Return z * (1 - z / 2 * (1 - z / 3))
            Return 1 - Math.Exp(-z)
        End Function

        ''' <summary>
        ''' Folded normal |X|, X ~ N(μ, σ), by the moments. With θ = μ / σ, h(θ) = θ (1 − 2 Φ(−θ)) + 2 φ(θ)
        ''' and d(θ) = h(θ) − θ = 2 φ(θ) − 2 θ Φ(−θ): mean = σ h, variance = σ² (1 − d (h + θ)), so
        ''' mean² / s² = h² / (1 − d (h + θ)) fixes θ (1.752 at θ = 0, then rising, as θ² once the fold no
        ''' longer shows); then σ = mean / h and μ = θ σ. Far from 0 this is the normal law: μ = mean, σ = s.
        ''' </summary>
        Private Sub ajuste_normale_repliee()
            Dim h = Function(th As Double) th * (1 - 2 * Normal.CDF(0.0, 1.0, -th)) + 2 * Normal.PDF(0.0, 1.0, th)
            Dim rapport = Function(th As Double)
                              Dim d As Double = 2 * Normal.PDF(0.0, 1.0, th) - 2 * th * Normal.CDF(0.0, 1.0, -th)
                              Return h(th) ^ 2 / (1 - d * (h(th) + th))
                          End Function
            Dim r As Double = moyenne * moyenne / (ecart_type * ecart_type)
            Dim theta As Double = 0
            If r > rapport(0) Then
                Dim g As Double = 0, d As Double = 1
                Do While rapport(d) < r
                    g = d : d *= 2
                Loop
                For i = 1 To 200
                    theta = (g + d) / 2
                    If theta <= g OrElse theta >= d Then Exit For
                    If rapport(theta) < r Then g = theta Else d = theta
                Next
            End If
            Dim sigma As Double = moyenne / h(theta)
            parametre_loi(0) = theta * sigma
            parametre_loi(1) = sigma
        End Sub

        ''' <summary>Fitted distribution function.</summary>
        Private Function Repartition(x As Double) As Double
            Select Case loi
                Case type_distrib.loi_weibull2, type_distrib.loi_weibull3
                    If x <= parametre_loi(2) Then Return 0
                    Return weibull_F(parametre_loi(1), parametre_loi(0), x - parametre_loi(2))
                Case type_distrib.Kernel
                    Dim h As Double = parametre_loi(0)
                    Return valeurs.Average(Function(v) Normal.CDF(0.0, 1.0, (x - v) / h))
                Case type_distrib.loi_FoldedNormal
                    If x <= 0 Then Return 0
                    Return Normal.CDF(parametre_loi(0), parametre_loi(1), x) - Normal.CDF(parametre_loi(0), parametre_loi(1), -x)
                Case type_distrib.loi_rayleigh
                    Return rayleigh.LeftProbability(x)
                Case type_distrib.loi_lognormal3
                    If x <= parametre_loi(2) Then Return 0
                    Return Normal.CDF(0.0, 1.0, parametre_loi(0) + parametre_loi(1) * Math.Log(x - parametre_loi(2)))
                Case Else
                    Return Normal.CDF(parametre_loi(0), parametre_loi(1), x)
            End Select
        End Function

        ''' <summary>Fitted density.</summary>
        Private Function Densite(x As Double) As Double
            Select Case loi
                Case type_distrib.loi_weibull2, type_distrib.loi_weibull3
                    If x <= parametre_loi(2) Then Return 0
                    Dim z As Double = Math.Exp(parametre_loi(1) * Math.Log((x - parametre_loi(2)) / parametre_loi(0)))
                    If Double.IsInfinity(z) Then Return 0
                    Return parametre_loi(1) / (x - parametre_loi(2)) * z * Math.Exp(-z)
                Case type_distrib.Kernel
                    Dim h As Double = parametre_loi(0)
                    Return valeurs.Average(Function(v) Normal.PDF(0.0, 1.0, (x - v) / h)) / h
                Case type_distrib.loi_FoldedNormal
                    If x < 0 Then Return 0
                    Return Normal.PDF(parametre_loi(0), parametre_loi(1), x) + Normal.PDF(parametre_loi(0), parametre_loi(1), -x)
                Case type_distrib.loi_rayleigh
                    If x < 0 Then Return 0
                    Dim s2 As Double = parametre_loi(0) ^ 2
                    Return x / s2 * Math.Exp(-x * x / (2 * s2))
                Case type_distrib.loi_lognormal3
                    If x <= parametre_loi(2) Then Return 0
                    Return Normal.PDF(0.0, 1.0, parametre_loi(0) + parametre_loi(1) * Math.Log(x - parametre_loi(2))) * parametre_loi(1) / (x - parametre_loi(2))
                Case Else
                    Return Normal.PDF(parametre_loi(0), parametre_loi(1), x)
            End Select
        End Function

        ''' <summary>Fitted quantile: the value left of which lies probability p.</summary>
        Private Function Quantile(p As Double) As Double
            Select Case loi
                Case type_distrib.loi_weibull2, type_distrib.loi_weibull3
                    Return parametre_loi(2) + parametre_loi(0) * (-Math.Log(1 - p)) ^ (1 / parametre_loi(1))
                Case type_distrib.Kernel
                    ' Linear interpolation in the distribution function tabulated once on 2001 points.
                    If grille_noyau Is Nothing Then
                        Dim g As Double = valeurs(0) - 8 * parametre_loi(0)
                        Dim d As Double = valeurs(valeurs.Length - 1) + 8 * parametre_loi(0)
                        grille_noyau = Enumerable.Range(0, 2001).Select(Function(i) g + i * (d - g) / 2000).ToArray()
                        F_noyau = grille_noyau.Select(Function(x) Repartition(x)).ToArray()
                    End If
                    Dim k As Integer = Array.BinarySearch(F_noyau, p)
                    If k >= 0 Then Return grille_noyau(k)
                    k = Math.Min(Math.Max(Not k, 1), F_noyau.Length - 1)
                    If F_noyau(k) = F_noyau(k - 1) Then Return grille_noyau(k)
                    Return grille_noyau(k - 1) + (p - F_noyau(k - 1)) / (F_noyau(k) - F_noyau(k - 1)) * (grille_noyau(k) - grille_noyau(k - 1))
                Case type_distrib.loi_FoldedNormal
                    Return math_stat.Math_stat.inverseprob_loiDF(p, parametre_loi(0), parametre_loi(1))
                Case type_distrib.loi_rayleigh
                    Return rayleigh.InverseLeftProbability(p)
                Case type_distrib.loi_lognormal3
                    Return parametre_loi(2) + Math.Exp((Normal.InvCDF(0.0, 1.0, p) - parametre_loi(0)) / parametre_loi(1))
                Case Else
                    Return parametre_loi(0) + parametre_loi(1) * Normal.InvCDF(0.0, 1.0, p)
            End Select
        End Function

        ''' <summary>
        ''' Anderson-Darling p-value of the fitted Weibull (or Rayleigh) law: A² against the fitted F,
        ''' A* = A²(1 + 0.2/√n) (Stephens' modification for the Weibull / extreme-value case), and the
        ''' D'Agostino-Stephens curve, whose 10 %, 5 % and 1 % points (0.637, 0.757, 1.038) it follows.
        ''' </summary>
        Private Function p_Anderson_Weibull() As Double
            Return math_stat.Math_stat.p_Anderson(math_stat.Math_stat.A2_Anderson(valeurs, AddressOf Repartition) * (1 + 0.2 / Math.Sqrt(valeurs.Length)))
        End Function

        ''' <summary>
        ''' Kolmogorov-Smirnov p-value of the fitted law: D = sup |Fn − F|, then the Kolmogorov
        ''' distribution at (√n + 0.12 + 0.11/√n)·D.
        ''' </summary>
        Private Function p_Kolmogorov() As Double
            Dim n As Integer = valeurs.Length
            Dim d As Double = 0
            For i = 1 To n
                Dim f As Double = Repartition(valeurs(i - 1))
                d = Math.Max(d, Math.Max(i / n - f, f - (i - 1) / n))
            Next
            Dim lambda As Double = (Math.Sqrt(n) + 0.12 + 0.11 / Math.Sqrt(n)) * d
            If lambda < 0.2 Then Return 1
            Dim p As Double = 0
            For j = 1 To 100
                p += 2 * If(j Mod 2 = 1, 1, -1) * Math.Exp(-2 * j * j * lambda * lambda)
            Next
            Return Math.Min(Math.Max(p, 0), 1)
        End Function

    End Class

    ''' <summary>Histogram helper: the measurement step of the data.</summary>
    Public Class Histogramme

        ''' <summary>
        ''' Measurement step: the largest step of which every gap between the values is a whole
        ''' multiple (gaps rounded to 8 decimals, Euclid's algorithm). Continuous data give a step
        ''' near 1E-8; fewer than two distinct values give 0 (unknown).
        ''' </summary>
        Public resolution As Double

        Public Sub New(t As List(Of Double))
            Const eps As Double = 0.00000001
            For i = 1 To t.Count - 1
                Dim ecart As Double = Math.Round(Math.Abs(t(i) - t(i - 1)), 8)
                If ecart > 0 Then resolution = If(resolution = 0, ecart, pgcd(resolution, ecart, eps))
            Next
            If resolution > 0 Then resolution = Math.Max(Math.Round(resolution, 8), eps)
        End Sub

        Private Shared Function pgcd(a As Double, b As Double, eps As Double) As Double
            Do While b > eps
                Dim r As Double = a Mod b
                If b - r <= eps Then r = 0
                a = b
                b = r
            Loop
            Return a
        End Function

    End Class

End Namespace
