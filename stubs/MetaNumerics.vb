' Stand-in for the Meta.Numerics library (Meta.Numerics.dll, not served here): a small working replacement written
' from the parts that call it (002, 005, 007, 008), with only the members they call. The numerics are handed on to
' MathNet.Numerics 5.0.0; what MathNet lacks (Weibull inverse, Kolmogorov-Smirnov p-value) is computed here.

Namespace Meta.Numerics

    ''' <summary>A computed value (only its value is read by the callers).</summary>
    Public Structure UncertainValue
        Private ReadOnly _valeur As Double

        Friend Sub New(valeur As Double)
            _valeur = valeur
        End Sub

        Public ReadOnly Property Value As Double
            Get
                Return _valeur
            End Get
        End Property
    End Structure

    ''' <summary>A closed interval [LeftEndpoint, RightEndpoint].</summary>
    Public Structure Interval
        Private ReadOnly _gauche As Double
        Private ReadOnly _droite As Double

        Friend Sub New(gauche As Double, droite As Double)
            _gauche = gauche
            _droite = droite
        End Sub

        Public ReadOnly Property LeftEndpoint As Double
            Get
                Return _gauche
            End Get
        End Property

        Public ReadOnly Property RightEndpoint As Double
            Get
                Return _droite
            End Get
        End Property
    End Structure

End Namespace

Namespace Meta.Numerics.Statistics

    ''' <summary>A sample of values, kept in the order they were added.</summary>
    Public Class Sample
        Implements IEnumerable(Of Double)

        Private ReadOnly _valeurs As New List(Of Double)

        Public Sub New()
        End Sub

        Public Sub New(values As IEnumerable(Of Double))
            Add(values)
        End Sub

        Public Sub Add(value As Double)
            _valeurs.Add(value)
        End Sub

        Public Sub Add(values As IEnumerable(Of Double))
            If values Is Nothing Then Throw New ArgumentNullException(NameOf(values))
            _valeurs.AddRange(values)
        End Sub

        Public Sub Clear()
            _valeurs.Clear()
        End Sub

        Public Function Copy() As Sample
            Return New Sample(_valeurs)
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return _valeurs.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Double
            Get
                Return _valeurs(index)
            End Get
        End Property

        Private Sub ExigerValeurs(minimum As Integer)
            If _valeurs.Count < minimum Then Throw New InvalidOperationException("The sample holds too few values.")
        End Sub

        Public ReadOnly Property Median As Double
            Get
                ExigerValeurs(1)
                Return MathNet.Numerics.Statistics.Statistics.Median(_valeurs)
            End Get
        End Property

        Public ReadOnly Property Minimum As Double
            Get
                ExigerValeurs(1)
                Return MathNet.Numerics.Statistics.Statistics.Minimum(_valeurs)
            End Get
        End Property

        Public ReadOnly Property Maximum As Double
            Get
                ExigerValeurs(1)
                Return MathNet.Numerics.Statistics.Statistics.Maximum(_valeurs)
            End Get
        End Property

        ''' <summary>Estimate of the population mean (the sample mean); an estimate needs two values.</summary>
        Public ReadOnly Property PopulationMean As Meta.Numerics.UncertainValue
            Get
                ExigerValeurs(2)
                Return New Meta.Numerics.UncertainValue(MathNet.Numerics.Statistics.Statistics.Mean(_valeurs))
            End Get
        End Property

        ''' <summary>The r-th central moment of the sample: the mean of (x - mean)^r.</summary>
        Public Function CentralMoment(r As Integer) As Double
            ExigerValeurs(1)
            Dim moyenne = MathNet.Numerics.Statistics.Statistics.Mean(_valeurs)
            Dim somme As Double = 0
            For Each x In _valeurs
                somme += Math.Pow(x - moyenne, r)
            Next
            Return somme / _valeurs.Count
        End Function

        ''' <summary>The value below which the fraction p of the sample lies, interpolated between the sorted values
        ''' at position p·(n−1) (Hyndman and Fan type 7).</summary>
        Public Function InverseLeftProbability(p As Double) As Double
            If p < 0.0 OrElse p > 1.0 Then Throw New ArgumentOutOfRangeException(NameOf(p))
            ExigerValeurs(2)
            Return MathNet.Numerics.Statistics.Statistics.QuantileCustom(_valeurs, p, MathNet.Numerics.Statistics.QuantileDefinition.R7)
        End Function

        ''' <summary>From the first to the third quartile.</summary>
        Public ReadOnly Property InterquartileRange As Meta.Numerics.Interval
            Get
                Return New Meta.Numerics.Interval(InverseLeftProbability(0.25), InverseLeftProbability(0.75))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Double) Implements IEnumerable(Of Double).GetEnumerator
            Return _valeurs.GetEnumerator()
        End Function

        Private Function GetEnumeratorNonGenerique() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>Result of a statistical test.</summary>
    Public Class TestResult
        Private ReadOnly _probabilite As Double

        Friend Sub New(probabilite As Double)
            _probabilite = probabilite
        End Sub

        ''' <summary>The probability of a statistic at least as extreme as the one observed (the p-value).</summary>
        Public ReadOnly Property Probability As Double
            Get
                Return _probabilite
            End Get
        End Property
    End Class

    ''' <summary>Fits to univariate data.</summary>
    Public NotInheritable Class Univariate
        Private Sub New()
        End Sub

        ''' <summary>Maximum-likelihood fit of a two-parameter Weibull law; the goodness of fit is the
        ''' Kolmogorov-Smirnov test of the data against the fitted law.</summary>
        Public Shared Function FitToWeibull(sample As IReadOnlyList(Of Double)) As Meta.Numerics.Statistics.Distributions.WeibullFitResult
            If sample Is Nothing Then Throw New ArgumentNullException(NameOf(sample))
            If sample.Count < 3 Then Throw New InvalidOperationException("The Weibull fit needs at least 3 values.")
            For Each x In sample
                If Not (x > 0.0) Then Throw New ArgumentOutOfRangeException(NameOf(sample), "The Weibull fit needs values above 0.")
            Next
            Dim loi = MathNet.Numerics.Distributions.Weibull.Estimate(sample)
            Dim d = Kolmogorov.EcartMaximal(sample, Function(x) loi.CumulativeDistribution(x))
            Return New Meta.Numerics.Statistics.Distributions.WeibullFitResult(loi.Shape, loi.Scale, Kolmogorov.ProbabiliteDepassement(d, sample.Count))
        End Function
    End Class

    ''' <summary>The Kolmogorov-Smirnov statistic and its distribution (shared with the Accord stand-in).</summary>
    Friend NotInheritable Class Kolmogorov
        Private Sub New()
        End Sub

        ''' <summary>D = sup |Fn(x) − F(x)| between the empirical law of the values and the law F.</summary>
        Friend Shared Function EcartMaximal(valeurs As IEnumerable(Of Double), repartition As Func(Of Double, Double)) As Double
            Dim tri As New List(Of Double)(valeurs)
            tri.Sort()
            Dim n = tri.Count
            Dim d As Double = 0
            For i = 0 To n - 1
                Dim f = repartition(tri(i))
                d = Math.Max(d, Math.Max((i + 1) / n - f, f - i / n))
            Next
            Return d
        End Function

        ''' <summary>P(D_n ≥ d) for n values: the exact law of Marsaglia, Tsang and Wang (2003), with their
        ''' asymptotic form in the far tail.</summary>
        Friend Shared Function ProbabiliteDepassement(d As Double, n As Integer) As Double
            If n < 1 Then Throw New ArgumentOutOfRangeException(NameOf(n))
            If d <= 0.0 Then Return 1.0
            If d >= 1.0 Then Return 0.0
            Dim s = d * d * n
            If s > 7.24 OrElse (s > 3.76 AndAlso n > 99) Then
                Return Math.Max(0.0, 2.0 * Math.Exp(-(2.000071 + 0.331 / Math.Sqrt(n) + 1.409 / n) * s))
            End If
            Return Math.Min(1.0, Math.Max(0.0, 1.0 - RepartitionExacte(d, n)))
        End Function

        ' P(D_n < d), by the n-th power of an m×m matrix (m = 2k − 1, k = ⌊nd⌋ + 1), kept scaled by powers of 10.
        Private Shared Function RepartitionExacte(d As Double, n As Integer) As Double
            Dim k = CInt(Math.Floor(n * d)) + 1
            Dim m = 2 * k - 1
            Dim h = k - n * d
            Dim mat(m - 1, m - 1) As Double
            For i = 0 To m - 1
                For j = 0 To m - 1
                    mat(i, j) = If(i - j + 1 >= 0, 1.0, 0.0)
                Next
            Next
            For i = 0 To m - 1
                mat(i, 0) -= Math.Pow(h, i + 1)
                mat(m - 1, i) -= Math.Pow(h, m - i)
            Next
            If 2 * h - 1 > 0 Then mat(m - 1, 0) += Math.Pow(2 * h - 1, m)
            For i = 0 To m - 1
                For j = 0 To m - 1
                    If i - j + 1 > 0 Then
                        For g = 1 To i - j + 1
                            mat(i, j) /= g
                        Next
                    End If
                Next
            Next
            Dim exposant As Integer
            Dim puissance = Puissance_matrice(mat, 0, n, exposant)
            Dim s = puissance(k - 1, k - 1)
            For i = 1 To n
                s = s * i / n
                If s < 1.0E-140 Then
                    s *= 1.0E+140
                    exposant -= 140
                End If
            Next
            Return s * Math.Pow(10, exposant)
        End Function

        Private Shared Function Produit(a As Double(,), b As Double(,)) As Double(,)
            Dim m = a.GetLength(0)
            Dim c(m - 1, m - 1) As Double
            For i = 0 To m - 1
                For j = 0 To m - 1
                    Dim somme As Double = 0
                    For l = 0 To m - 1
                        somme += a(i, l) * b(l, j)
                    Next
                    c(i, j) = somme
                Next
            Next
            Return c
        End Function

        ' a^n, the result scaled by 10^exposant.
        Private Shared Function Puissance_matrice(a As Double(,), exposantA As Integer, n As Integer, ByRef exposant As Integer) As Double(,)
            If n = 1 Then
                exposant = exposantA
                Return a
            End If
            Dim moitie = Puissance_matrice(a, exposantA, n \ 2, exposant)
            Dim resultat = Produit(moitie, moitie)
            exposant *= 2
            If n Mod 2 = 1 Then
                resultat = Produit(a, resultat)
                exposant += exposantA
            End If
            Dim m = a.GetLength(0)
            If resultat(m \ 2, m \ 2) > 1.0E+140 Then
                For i = 0 To m - 1
                    For j = 0 To m - 1
                        resultat(i, j) *= 1.0E-140
                    Next
                Next
                exposant += 140
            End If
            Return resultat
        End Function
    End Class

End Namespace

Namespace Meta.Numerics.Statistics.Distributions

    ''' <summary>Normal law, standard by default.</summary>
    Public Class NormalDistribution
        Private ReadOnly _loi As MathNet.Numerics.Distributions.Normal

        Public Sub New()
            Me.New(0.0, 1.0)
        End Sub

        Public Sub New(mu As Double, sigma As Double)
            _loi = New MathNet.Numerics.Distributions.Normal(mu, sigma)
        End Sub

        Public Function LeftProbability(x As Double) As Double
            Return _loi.CumulativeDistribution(x)
        End Function

        Public Function InverseLeftProbability(p As Double) As Double
            Return _loi.InverseCumulativeDistribution(p)
        End Function
    End Class

    ''' <summary>Two-parameter Weibull law: F(x) = 1 − exp(−(x/scale)^shape) for x ≥ 0.</summary>
    Public Class WeibullDistribution
        Private ReadOnly _echelle As Double
        Private ReadOnly _forme As Double

        Public Sub New(scale As Double, shape As Double)
            If Not (scale > 0.0) Then Throw New ArgumentOutOfRangeException(NameOf(scale))
            If Not (shape > 0.0) Then Throw New ArgumentOutOfRangeException(NameOf(shape))
            _echelle = scale
            _forme = shape
        End Sub

        Public Function LeftProbability(x As Double) As Double
            If x <= 0.0 Then Return 0.0
            ' Written out: MathNet's Weibull.CDF gives NaN for the very large shapes of data far from 0.
            Return -MathNet.Numerics.SpecialFunctions.ExponentialMinusOne(-Math.Exp(_forme * Math.Log(x / _echelle)))
        End Function

        Public Function InverseLeftProbability(p As Double) As Double
            If p < 0.0 OrElse p > 1.0 Then Throw New ArgumentOutOfRangeException(NameOf(p))
            Return _echelle * Math.Pow(-Math.Log(1.0 - p), 1.0 / _forme)
        End Function
    End Class

    ''' <summary>Student's t law with nu degrees of freedom.</summary>
    Public Class StudentDistribution
        Private ReadOnly _nu As Double

        Public Sub New(nu As Double)
            If Not (nu > 0.0) Then Throw New ArgumentOutOfRangeException(NameOf(nu))
            _nu = nu
        End Sub

        Public Function InverseLeftProbability(p As Double) As Double
            Return MathNet.Numerics.Distributions.StudentT.InvCDF(0.0, 1.0, _nu, p)
        End Function
    End Class

    ''' <summary>Chi-squared law with nu degrees of freedom.</summary>
    Public Class ChiSquaredDistribution
        Private ReadOnly _nu As Integer

        Public Sub New(nu As Integer)
            If nu < 1 Then Throw New ArgumentOutOfRangeException(NameOf(nu))
            _nu = nu
        End Sub

        Public Function LeftProbability(x As Double) As Double
            If x <= 0.0 Then Return 0.0
            Return MathNet.Numerics.Distributions.ChiSquared.CDF(_nu, x)
        End Function
    End Class

    ''' <summary>Result of FitToWeibull: the fitted parameters and the goodness of fit.</summary>
    Public Class WeibullFitResult
        Private ReadOnly _forme As Meta.Numerics.UncertainValue
        Private ReadOnly _echelle As Meta.Numerics.UncertainValue
        Private ReadOnly _ajustement As Meta.Numerics.Statistics.TestResult

        Friend Sub New(forme As Double, echelle As Double, probabilite As Double)
            _forme = New Meta.Numerics.UncertainValue(forme)
            _echelle = New Meta.Numerics.UncertainValue(echelle)
            _ajustement = New Meta.Numerics.Statistics.TestResult(probabilite)
        End Sub

        Public ReadOnly Property Shape As Meta.Numerics.UncertainValue
            Get
                Return _forme
            End Get
        End Property

        Public ReadOnly Property Scale As Meta.Numerics.UncertainValue
            Get
                Return _echelle
            End Get
        End Property

        Public ReadOnly Property GoodnessOfFit As Meta.Numerics.Statistics.TestResult
            Get
                Return _ajustement
            End Get
        End Property
    End Class

End Namespace
