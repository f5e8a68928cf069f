' math_stat: the maker's statistics library named by the parts (Imports math_stat / math_stat.Math_stat /
' math_stat.calcul_matrice). Only the members the parts call; the distributions are handed on to MathNet.Numerics.
Imports System.Collections.Generic
Imports System.Linq
Imports MathNet.Numerics.Distributions
Imports Meta.Numerics.Statistics

Namespace math_stat

    ''' <summary>
    ''' Statistics helpers. A Module so that <c>Math_stat.gauss(...)</c> written inside the parts resolves through
    ''' the namespace math_stat and the module member at once.
    ''' </summary>
    Public Module Math_stat

        Private ReadOnly alea As New Random()

        ''' <summary>Random normal deviate with mean 0 and standard deviation sigma (valeur = moyenne + gauss(sigma)).</summary>
        Public Function gauss(sigma As Double) As Double
            ' Box-Muller: two uniforms in ]0,1] give one standard normal deviate.
            Dim u1 As Double = 1.0 - alea.NextDouble()
            Dim u2 As Double = alea.NextDouble()
            Return sigma * Math.Sqrt(-2.0 * Math.Log(u1)) * Math.Cos(2.0 * Math.PI * u2)
        End Function

        ''' <summary>Random value drawn uniformly between low and high.</summary>
        Public Function uniforme_intervalle(low As Double, high As Double) As Double
            Return low + (high - low) * alea.NextDouble()
        End Function

        ''' <summary>
        ''' Mean, standard deviation (n − 1), maximum and minimum of every element of t.
        ''' One value gives a standard deviation of 0; no value gives zeros.
        ''' </summary>
        Public Sub stat_des(t() As Double, ByRef moy As Double, ByRef sig As Double, ByRef max As Double, ByRef min As Double)
            moy = 0 : sig = 0 : max = 0 : min = 0
            If t Is Nothing OrElse t.Length = 0 Then Exit Sub
            Dim n As Integer = t.Length
            Dim somme As Double = 0
            max = t(LBound(t))
            min = t(LBound(t))
            For Each v As Double In t
                somme += v
                If v > max Then max = v
                If v < min Then min = v
            Next
            moy = somme / n
            If n > 1 Then
                Dim s2 As Double = 0
                For Each v As Double In t
                    s2 += (v - moy) ^ 2
                Next
                sig = Math.Sqrt(s2 / (n - 1))
            End If
        End Sub

        ''' <summary>Chi-square inverse CDF: the value left of which lies probability p (ddl may be non-integer).</summary>
        Public Function khi2Inv(p As Double, ddl As Double) As Double
            Return ChiSquared.InvCDF(ddl, p)
        End Function

        ''' <summary>Standard normal CDF Φ(u).</summary>
        Public Function LoiNormalecum(u As Double) As Double
            Return Normal.CDF(0.0, 1.0, u)
        End Function

        ''' <summary>Normal density at x for mean moy and standard deviation sig.</summary>
        Public Function loi_normale(x As Double, moy As Double, sig As Double) As Double
            Return Math.Exp(-0.5 * ((x - moy) / sig) ^ 2) / (sig * Math.Sqrt(2.0 * Math.PI))
        End Function

        ''' <summary>Student-t inverse CDF (left tail; negative for p &lt; 0.5).</summary>
        Public Function loiStudent_inverse(p As Double, ddl As Double) As Double
            Return StudentT.InvCDF(0.0, 1.0, ddl, p)
        End Function

        ''' <summary>Standard normal inverse CDF Φ⁻¹(p) (1.645 for 0.95).</summary>
        Public Function loinormale_inverse(p As Double) As Double
            Return Normal.InvCDF(0.0, 1.0, p)
        End Function

        ''' <summary>Chi-square CDF: probability left of x for ddl degrees of freedom.</summary>
        Public Function khi2(x As Double, ddl As Integer) As Double
            Return ChiSquared.CDF(ddl, x)
        End Function

        ''' <summary>
        ''' CDF of the uniform law of standard deviation 1 (flat on [−√3, √3]) at the standardised distance u.
        ''' </summary>
        Public Function LoiUnifCum(u As Double) As Double
            Dim r3 As Double = Math.Sqrt(3.0)
            Return Math.Min(1.0, Math.Max(0.0, (u + r3) / (2.0 * r3)))
        End Function

        ''' <summary>Nearest whole number (halves go up).</summary>
        Public Function arrondi(x As Double) As Double
            Return Math.Floor(x + 0.5)
        End Function

        Public Function pi() As Double
            Return Math.PI
        End Function

        ''' <summary>
        ''' Reads a number written with '.' or ',' as decimal separator. The string is rewritten in place with the
        ''' current culture's separator (a bare leading/trailing separator gets a 0). Returns Double.MaxValue when
        ''' the text is not a number, 0 on an error.
        ''' </summary>
        Public Function PointVirgule(ByRef a As String) As Double
            Try
                Dim decsep As String = Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator
                a = a.Replace(".", decsep).Replace(",", decsep)
                If a.StartsWith(decsep) Then a = "0" & a
                If a.EndsWith(decsep) Then a = a & "0"
                Dim valeur As Double
                If Not Double.TryParse(a, valeur) Then Return Double.MaxValue
                Return valeur
            Catch ex As Exception
                Return 0
            End Try
        End Function

        ''' <summary>
        ''' Quantile p of the folded normal law |X|, X ~ N(mu, sigma): x ≥ 0 with Φ((x−mu)/σ) − Φ((−x−mu)/σ) = p.
        ''' </summary>
        Public Function inverseprob_loiDF(p As Double, mu As Double, sigma As Double) As Double
            Dim bas As Double = 0, haut As Double = Math.Abs(mu) + 40 * Math.Abs(sigma)
            For iter As Integer = 1 To 200
                Dim milieu As Double = (bas + haut) / 2
                Dim f As Double = Normal.CDF(mu, sigma, milieu) - Normal.CDF(mu, sigma, -milieu)
                If f < p Then bas = milieu Else haut = milieu
            Next
            Return (bas + haut) / 2
        End Function

        ''' <summary>
        ''' α-quantile of the sample kurtosis b2 = m4/m2² (3 for the normal law) of n normal values
        ''' (Anscombe-Glynn normal approximation, inverted).
        ''' </summary>
        Public Function Kurtosis_alpha(n As Integer, alpha As Double) As Double
            Dim esp As Double = 3.0 * (n - 1) / (n + 1)
            Dim var As Double = 24.0 * n * (n - 2) * (n - 3) / ((n + 1.0) ^ 2 * (n + 3) * (n + 5))
            Dim rb1 As Double = 6.0 * (n * n - 5 * n + 2) / ((n + 7.0) * (n + 9)) * Math.Sqrt(6.0 * (n + 3) * (n + 5) / (n * (n - 2.0) * (n - 3)))
            Dim a As Double = 6.0 + 8.0 / rb1 * (2.0 / rb1 + Math.Sqrt(1.0 + 4.0 / (rb1 * rb1)))
            Dim z As Double = Normal.InvCDF(0.0, 1.0, alpha)
            Dim t As Double = (1.0 - 2.0 / (9.0 * a)) - z * Math.Sqrt(2.0 / (9.0 * a))
            Dim x As Double = ((1.0 - 2.0 / a) / (t * t * t) - 1.0) / Math.Sqrt(2.0 / (a - 4.0))
            Return esp + x * Math.Sqrt(var)
        End Function

        ''' <summary>
        ''' Critical value of |skewness| √b1 at level α for n normal values: its upper α point
        ''' (D'Agostino's normal approximation, inverted).
        ''' </summary>
        Public Function Skewness_alpha(n As Integer, alpha As Double) As Double
            Dim beta2 As Double = 3.0 * (n * n + 27.0 * n - 70) * (n + 1) * (n + 3) / ((n - 2.0) * (n + 5) * (n + 7) * (n + 9))
            Dim w2 As Double = -1.0 + Math.Sqrt(2.0 * (beta2 - 1.0))
            Dim delta As Double = 1.0 / Math.Sqrt(0.5 * Math.Log(w2))
            Dim a As Double = Math.Sqrt(2.0 / (w2 - 1.0))
            Dim z As Double = Normal.InvCDF(0.0, 1.0, 1.0 - alpha)
            Dim y As Double = a * Math.Sinh(z / delta)
            Return y / Math.Sqrt((n + 1.0) * (n + 3) / (6.0 * (n - 2)))
        End Function

        Private Function ecart_type(valeurs As List(Of Double), moy As Double) As Double
            If valeurs.Count < 2 Then Return 0
            Dim s2 As Double = 0
            For Each v As Double In valeurs
                s2 += (v - moy) ^ 2
            Next
            Return Math.Sqrt(s2 / (valeurs.Count - 1))
        End Function

        ''' <summary>
        ''' Iterative Grubbs test at 5 %: each pass drops every value farther than G·s from the mean and the test is
        ''' repeated on the survivors while more than 3 values went into the pass. Returns True when a value was
        ''' dropped. minGR/maxGR = mean ∓ G·s of the last pass; nbMaxGR/nbMinGR count the input values beyond them.
        ''' Fewer than 3 values: False with limits Double.MinValue/Double.MaxValue. All values equal: ±10 % of the mean.
        ''' </summary>
        Public Function grubb(t As Sample, ByRef minGR As Double, ByRef maxGR As Double, ByRef nbMaxGR As Integer, ByRef nbMinGR As Integer) As Boolean
            nbMaxGR = 0
            nbMinGR = 0
            Dim valeurs As New List(Of Double)(t)
            If valeurs.Count < 3 Then
                minGR = Double.MinValue
                maxGR = Double.MaxValue
                Return False
            End If
            Dim moy As Double = valeurs.Average()
            Dim s As Double = ecart_type(valeurs, moy)
            If s = 0 Then
                minGR = 0.9 * moy
                maxGR = 1.1 * moy
                Return False
            End If
            Dim aberrant As Boolean = False
            Dim g As Double
            Dim fin As Boolean
            Do
                Dim n As Integer = valeurs.Count
                ' Two-sided critical value: Student quantile at 0.05/(2n) with n − 2 degrees of freedom.
                Dim q As Double = loiStudent_inverse(0.05 / (2 * n), n - 2)
                g = (n - 1) / Math.Sqrt(n) * Math.Sqrt(q * q / (n - 2 + q * q))
                Dim gardes As New List(Of Double)
                For Each v As Double In valeurs
                    If Math.Abs(v - moy) < g * s Then gardes.Add(v)
                Next
                fin = True
                If gardes.Count < n Then
                    aberrant = True
                    If n > 3 Then fin = False
                End If
                valeurs = gardes
                If valeurs.Count > 0 Then moy = valeurs.Average()
                s = ecart_type(valeurs, moy)
                If s = 0 Then fin = True
            Loop Until fin
            maxGR = moy + g * s
            minGR = moy - g * s
            For Each v As Double In t
                If v > maxGR Then nbMaxGR += 1
                If v < minGR Then nbMinGR += 1
            Next
            Return aberrant
        End Function

        ' Dixon's critical ratios at 5 % for one end, n = 3..30 (Dixon 1951 table): r10 for 3-7, r11 for 8-10,
        ' r21 for 11-13, r22 for 14-30.
        Private ReadOnly dixon_critique() As Double = {0, 0, 0, 0.941, 0.765, 0.642, 0.56, 0.507, 0.554, 0.512, 0.477,
            0.576, 0.546, 0.521, 0.546, 0.525, 0.507, 0.49, 0.475, 0.462, 0.45, 0.44, 0.43, 0.421, 0.413, 0.406, 0.399,
            0.393, 0.387, 0.381, 0.376}

        ''' <summary>
        ''' Dixon outlier test on 3 to 30 values: observ = the larger of the ratios for the smallest and the largest
        ''' value, theo = critical ratio at 5 %; True when observ exceeds theo (an outlier). Other sizes: False, 0, 0.
        ''' </summary>
        Public Function Dixon(t() As Double, ByRef theo As Double, ByRef observ As Double) As Boolean
            theo = 0
            observ = 0
            If t Is Nothing OrElse t.Length < 3 OrElse t.Length > 30 Then Return False
            Dim x() As Double = CType(t.Clone(), Double())
            Array.Sort(x)
            Dim n As Integer = x.Length
            ' Ratio (x(j) − x(0)) / (x(n−1−k) − x(0)) for the smallest value, mirrored for the largest.
            Dim j As Integer = If(n <= 10, 1, 2)
            Dim k As Integer = If(n <= 7, 0, If(n <= 13, 1, 2))
            Dim etendue_bas As Double = x(n - 1 - k) - x(0)
            Dim etendue_haut As Double = x(n - 1) - x(k)
            Dim r_bas As Double = If(etendue_bas > 0, (x(j) - x(0)) / etendue_bas, 0)
            Dim r_haut As Double = If(etendue_haut > 0, (x(n - 1) - x(n - 1 - j)) / etendue_haut, 0)
            observ = Math.Max(r_bas, r_haut)
            theo = dixon_critique(n)
            Return observ > theo
        End Function

        Public Function Dixon(t As Sample, ByRef theo As Double, ByRef observ As Double) As Boolean
            Return Dixon(t.ToArray(), theo, observ)
        End Function

        ''' <summary>
        ''' Anderson-Darling normality test (mean and s.d. estimated from the data): p = p-value of the
        ''' adjusted A*² = A²(1 + 0.75/n + 2.25/n²) (D'Agostino-Stephens). Constant data give p = 0.
        ''' </summary>
        Public Sub Anderson(t As Sample, ByRef p As Double)
            Dim x As New List(Of Double)(t)
            x.Sort()
            Dim n As Integer = x.Count
            p = 0
            If n < 2 Then Exit Sub
            Dim moy As Double = x.Average()
            Dim s As Double = ecart_type(x, moy)
            If s = 0 Then Exit Sub
            p = p_Anderson(A2_Anderson(x, Function(v) LoiNormalecum((v - moy) / s)) * (1 + 0.75 / n + 2.25 / n ^ 2))
        End Sub

        ''' <summary>Anderson-Darling distance A² between the sorted values x and the distribution function F.</summary>
        Friend Function A2_Anderson(x As IList(Of Double), F As Func(Of Double, Double)) As Double
            Dim n As Integer = x.Count
            Dim somme As Double = 0
            For i = 1 To n
                Dim bas As Double = Math.Max(F(x(i - 1)), 1.0E-300)
                Dim haut As Double = Math.Max(1 - F(x(n - i)), 1.0E-300)
                somme += (2 * i - 1) * (Math.Log(bas) + Math.Log(haut))
            Next
            Return -n - somme / n
        End Function

        ''' <summary>p-value of an adjusted Anderson-Darling statistic A* (D'Agostino-Stephens curve).</summary>
        Friend Function p_Anderson(aa As Double) As Double
            If aa < 0.2 Then Return 1 - Math.Exp(-13.436 + 101.14 * aa - 223.73 * aa ^ 2)
            If aa < 0.34 Then Return 1 - Math.Exp(-8.318 + 42.796 * aa - 59.938 * aa ^ 2)
            If aa < 0.6 Then Return Math.Exp(0.9177 - 4.279 * aa - 1.38 * aa ^ 2)
            If aa < 13 Then Return Math.Exp(1.2937 - 5.709 * aa + 0.0186 * aa ^ 2)
            Return 0
        End Function

        ''' <summary>Rayleigh law fitted to a sample (maximum likelihood scale: σ² = Σx²/2n).</summary>
        Public Class Rayleight
            Private ReadOnly sigma As Double

            Public Sub New(t As Sample)
                Dim somme As Double = 0
                For Each v As Double In t
                    somme += v * v
                Next
                sigma = Math.Sqrt(somme / (2.0 * t.Count))
            End Sub

            Public Function LeftProbability(x As Double) As Double
                If x <= 0 Then Return 0
                Return 1 - Math.Exp(-x * x / (2 * sigma * sigma))
            End Function

            Public Function InverseLeftProbability(p As Double) As Double
                Return sigma * Math.Sqrt(-2 * Math.Log(1 - p))
            End Function
        End Class

        ''' <summary>
        ''' Three-parameter lognormal fit in the form z = a1 + b1·ln(x − c1) ~ N(0,1). The threshold c1 comes from
        ''' the minimum, median and maximum, (min·max − med²)/(min + max − 2·med), which lies below the minimum;
        ''' a1 and b1 from the mean and s.d. of ln(x − c1). transformation_OK stays False for fewer than 3 values or
        ''' data not skewed to the right (no such threshold).
        ''' </summary>
        Public Class lognormal3
            Public transformation_OK As Boolean
            Public a1, b1, c1 As Double

            Public Sub New(t As Sample)
                Dim x As New List(Of Double)(t)
                x.Sort()
                Dim n As Integer = x.Count
                If n < 3 Then Exit Sub
                Dim mini As Double = x(0), maxi As Double = x(n - 1)
                Dim med As Double = If(n Mod 2 = 1, x(n \ 2), (x(n \ 2 - 1) + x(n \ 2)) / 2)
                Dim denominateur As Double = mini + maxi - 2 * med
                If denominateur <= 0 Then Exit Sub
                c1 = (mini * maxi - med * med) / denominateur
                Dim logs As New List(Of Double)
                For Each v As Double In x
                    logs.Add(Math.Log(v - c1))
                Next
                Dim m As Double = logs.Average()
                Dim s As Double = ecart_type(logs, m)
                If s = 0 Then Exit Sub
                b1 = 1 / s
                a1 = -m / s
                transformation_OK = True
            End Sub
        End Class

    End Module

    ''' <summary>
    ''' Matrix routines as 001 calls them: matrices and vectors are used on indices 1..UBound, row and column 0
    ''' are left unused.
    ''' </summary>
    Public Module calcul_matrice

        ''' <summary>c = a·b.</summary>
        Public Sub MAT_MUL(a(,) As Double, b(,) As Double, ByRef c(,) As Double)
            Dim n As Integer = UBound(a, 1), m As Integer = UBound(a, 2), p As Integer = UBound(b, 2)
            If c Is Nothing OrElse UBound(c, 1) < n OrElse UBound(c, 2) < p Then ReDim c(n, p)
            For i As Integer = 1 To n
                For j As Integer = 1 To p
                    Dim s As Double = 0
                    For k As Integer = 1 To m
                        s += a(i, k) * b(k, j)
                    Next
                    c(i, j) = s
                Next
            Next
        End Sub

        ''' <summary>t = transpose of a.</summary>
        Public Sub MAT_TRA(a(,) As Double, ByRef t(,) As Double)
            Dim n As Integer = UBound(a, 1), m As Integer = UBound(a, 2)
            If t Is Nothing OrElse UBound(t, 1) < m OrElse UBound(t, 2) < n Then ReDim t(m, n)
            For i As Integer = 1 To n
                For j As Integer = 1 To m
                    t(j, i) = a(i, j)
                Next
            Next
        End Sub

        ''' <summary>In-place inverse of the square matrix a (Gauss-Jordan, partial pivoting); erreur = True if singular.</summary>
        Public Sub MAT_INV(ByRef a(,) As Double, ByRef erreur As Boolean)
            Dim n As Integer = UBound(a, 1)
            Dim w(n, 2 * n) As Double
            For i As Integer = 1 To n
                For j As Integer = 1 To n
                    w(i, j) = a(i, j)
                Next
                w(i, n + i) = 1
            Next
            erreur = False
            For col As Integer = 1 To n
                Dim piv As Integer = col
                For i As Integer = col + 1 To n
                    If Math.Abs(w(i, col)) > Math.Abs(w(piv, col)) Then piv = i
                Next
                If Math.Abs(w(piv, col)) < 1.0E-300 Then
                    erreur = True
                    Exit Sub
                End If
                If piv <> col Then
                    For j As Integer = 1 To 2 * n
                        Dim tmp As Double = w(col, j) : w(col, j) = w(piv, j) : w(piv, j) = tmp
                    Next
                End If
                Dim d As Double = w(col, col)
                For j As Integer = 1 To 2 * n
                    w(col, j) /= d
                Next
                For i As Integer = 1 To n
                    If i <> col AndAlso w(i, col) <> 0 Then
                        Dim f As Double = w(i, col)
                        For j As Integer = 1 To 2 * n
                            w(i, j) -= f * w(col, j)
                        Next
                    End If
                Next
            Next
            For i As Integer = 1 To n
                For j As Integer = 1 To n
                    a(i, j) = w(i, n + j)
                Next
            Next
        End Sub

        ''' <summary>r(i) = Σj a(i,j)·v(j) for i = 1..UBound(a,1); r is sized here.</summary>
        Public Sub MAT_VECT_MUL(a(,) As Double, v() As Double, ByRef r() As Double)
            Dim n As Integer = UBound(a, 1), m As Integer = UBound(a, 2)
            ReDim r(n)
            For i As Integer = 1 To n
                Dim s As Double = 0
                For j As Integer = 1 To m
                    s += a(i, j) * v(j)
                Next
                r(i) = s
            Next
        End Sub

        ''' <summary>r = Σi a(i)·b(i), i = 1..UBound(a).</summary>
        Public Sub VECT_VECT_MUL(a() As Double, b() As Double, ByRef r As Double)
            r = 0
            For i As Integer = 1 To UBound(a)
                r += a(i) * b(i)
            Next
        End Sub

        ''' <summary>
        ''' b (n×m) = least-squares pseudo-inverse of a (m×n), (aᵀa)⁻¹aᵀ when the columns of a are independent
        ''' (Moore-Penrose inverse otherwise, so an unused corrector column gives a zero row).
        ''' </summary>
        Public Sub pseudo_inverse_gauss(a(,) As Double, ByRef b(,) As Double)
            Dim m As Integer = UBound(a, 1), n As Integer = UBound(a, 2)
            If m < 1 OrElse n < 1 Then Exit Sub
            Dim ma = MathNet.Numerics.LinearAlgebra.Matrix(Of Double).Build.Dense(m, n, Function(i, j) a(i + 1, j + 1))
            Dim pinv = ma.PseudoInverse()
            If b Is Nothing OrElse UBound(b, 1) < n OrElse UBound(b, 2) < m Then ReDim b(n, m)
            For i As Integer = 1 To n
                For j As Integer = 1 To m
                    b(i, j) = pinv(i - 1, j - 1)
                Next
            Next
        End Sub

    End Module

End Namespace
