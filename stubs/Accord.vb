' Stand-in for the Accord.Statistics library (Accord.Statistics.dll, not served here): a small working replacement
' written from the parts that call it (002, 007), with only the members they call. The numerics are handed on to
' MathNet.Numerics 5.0.0; the kernel distribution function and the Kolmogorov-Smirnov p-value are computed here.

Namespace Accord.Statistics

    ''' <summary>Quantile definitions, numbered as Hyndman and Fan's types (the same numbers as MathNet's).</summary>
    Public Enum QuantileMethod
        R6 = 6
    End Enum

    ''' <summary>Descriptive measures of a set of values.</summary>
    Public NotInheritable Class Measures
        Private Sub New()
        End Sub

        Public Shared Function Mean(values As Double()) As Double
            Return MathNet.Numerics.Statistics.Statistics.Mean(values)
        End Function

        ''' <summary>Standard deviation, with the n − 1 divisor when unbiased.</summary>
        Public Shared Function StandardDeviation(values As Double(), unbiased As Boolean) As Double
            If unbiased Then Return MathNet.Numerics.Statistics.Statistics.StandardDeviation(values)
            Return MathNet.Numerics.Statistics.Statistics.PopulationStandardDeviation(values)
        End Function

        ''' <summary>Skewness: g1 = m3 / m2^1.5, or the bias-corrected G1 when unbiased.</summary>
        Public Shared Function Skewness(values As Double(), unbiased As Boolean) As Double
            If unbiased Then Return MathNet.Numerics.Statistics.Statistics.Skewness(values)
            Return MomentCentre(values, 3) / Math.Pow(MomentCentre(values, 2), 1.5)
        End Function

        ''' <summary>Excess kurtosis: g2 = m4 / m2² − 3, or the bias-corrected G2 when unbiased.</summary>
        Public Shared Function Kurtosis(values As Double(), unbiased As Boolean) As Double
            If unbiased Then Return MathNet.Numerics.Statistics.Statistics.Kurtosis(values)
            Return MomentCentre(values, 4) / Math.Pow(MomentCentre(values, 2), 2) - 3.0
        End Function

        ''' <summary>The quantile p of the values by the given definition; the values are left as they are.</summary>
        Public Shared Function Quantile(values As Double(), probability As Double, alreadySorted As Boolean,
                                        type As QuantileMethod, inPlace As Boolean) As Double
            ' QuantileCustom sorts its own copy, so the order and the array of the caller do not matter.
            Return MathNet.Numerics.Statistics.Statistics.QuantileCustom(values, probability,
                                                                         CType(type, MathNet.Numerics.Statistics.QuantileDefinition))
        End Function

        Private Shared Function MomentCentre(values As Double(), r As Integer) As Double
            Dim moyenne = MathNet.Numerics.Statistics.Statistics.Mean(values)
            Dim somme As Double = 0
            For Each x In values
                somme += Math.Pow(x - moyenne, r)
            Next
            Return somme / values.Length
        End Function
    End Class

End Namespace

Namespace Accord.Statistics.Distributions.Univariate

    ''' <summary>Normal law with the given mean and standard deviation.</summary>
    Public Class NormalDistribution
        Private ReadOnly _loi As MathNet.Numerics.Distributions.Normal

        Public Sub New(mean As Double, stdDev As Double)
            _loi = New MathNet.Numerics.Distributions.Normal(mean, stdDev)
        End Sub

        ''' <summary>A random draw from the law.</summary>
        Public Function Generate() As Double
            Return _loi.Sample()
        End Function
    End Class

    ''' <summary>Law estimated from a sample by a Gaussian kernel density; the bandwidth is the normal-reference
    ''' (Silverman) rule h = (4σ⁵ / 3n)^(1/5).</summary>
    Public Class EmpiricalDistribution
        Private ReadOnly _valeurs As Double()
        Private ReadOnly _largeur As Double

        Public Sub New(samples As Double())
            If samples Is Nothing Then Throw New ArgumentNullException(NameOf(samples))
            If samples.Length < 2 Then Throw New ArgumentException("The kernel density needs at least 2 values.", NameOf(samples))
            _valeurs = CType(samples.Clone(), Double())
            Dim sigma = MathNet.Numerics.Statistics.Statistics.StandardDeviation(_valeurs)
            _largeur = Math.Pow(4.0 * Math.Pow(sigma, 5) / (3.0 * _valeurs.Length), 0.2)
        End Sub

        Public Function ProbabilityDensityFunction(x As Double) As Double
            Return MathNet.Numerics.Statistics.KernelDensity.EstimateGaussian(x, _largeur, _valeurs)
        End Function

        ''' <summary>F(x): the mean of Φ((x − xi) / h) over the sample.</summary>
        Friend Function DistributionFunction(x As Double) As Double
            Dim somme As Double = 0
            For Each xi In _valeurs
                somme += MathNet.Numerics.Distributions.Normal.CDF(0.0, 1.0, (x - xi) / _largeur)
            Next
            Return somme / _valeurs.Length
        End Function
    End Class

    ''' <summary>Student's t law with the given degrees of freedom.</summary>
    Public Class TDistribution
        Private ReadOnly _ddl As Double

        Public Sub New(degreesOfFreedom As Double)
            If Not (degreesOfFreedom > 0.0) Then Throw New ArgumentOutOfRangeException(NameOf(degreesOfFreedom))
            _ddl = degreesOfFreedom
        End Sub

        Public Function InverseDistributionFunction(p As Double) As Double
            Return MathNet.Numerics.Distributions.StudentT.InvCDF(0.0, 1.0, _ddl, p)
        End Function
    End Class

    ''' <summary>Chi-square law with the given degrees of freedom.</summary>
    Public Class ChiSquareDistribution
        Private ReadOnly _ddl As Integer

        Public Sub New(degreesOfFreedom As Integer)
            If degreesOfFreedom < 1 Then Throw New ArgumentOutOfRangeException(NameOf(degreesOfFreedom))
            _ddl = degreesOfFreedom
        End Sub

        Public Function InverseDistributionFunction(p As Double) As Double
            Return MathNet.Numerics.Distributions.ChiSquared.InvCDF(_ddl, p)
        End Function
    End Class

End Namespace

Namespace Accord.Statistics.Testing

    ''' <summary>Two-sided one-sample Kolmogorov-Smirnov test of a sample against a law.</summary>
    Public Class KolmogorovSmirnovTest
        Private ReadOnly _pValeur As Double

        Public Sub New(sample As Double(), hypothesizedDistribution As Accord.Statistics.Distributions.Univariate.EmpiricalDistribution)
            If sample Is Nothing Then Throw New ArgumentNullException(NameOf(sample))
            If hypothesizedDistribution Is Nothing Then Throw New ArgumentNullException(NameOf(hypothesizedDistribution))
            If sample.Length = 0 Then Throw New ArgumentException("The sample is empty.", NameOf(sample))
            Dim d = Meta.Numerics.Statistics.Kolmogorov.EcartMaximal(sample, AddressOf hypothesizedDistribution.DistributionFunction)
            _pValeur = Meta.Numerics.Statistics.Kolmogorov.ProbabiliteDepassement(d, sample.Length)
        End Sub

        Public ReadOnly Property PValue As Double
            Get
                Return _pValeur
            End Get
        End Property
    End Class

End Namespace
