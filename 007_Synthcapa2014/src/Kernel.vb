Imports Accord.Statistics
Imports Accord.Statistics.Distributions.Univariate
Imports Accord.Statistics.Testing

Public Class Kernel
    Dim tableau() As Double
    Dim dist As Accord.Statistics.Distributions.Univariate.EmpiricalDistribution
    Dim testk As KolmogorovSmirnovTest
    Dim Mean As Double
    Dim Sigma As Double
    Public Sub New(ByVal _tableau() As Double)
        tableau = _tableau
        dist = New Accord.Statistics.Distributions.Univariate.EmpiricalDistribution(tableau)
        Try
            ' If the test throws, testk stays Nothing and pvalue returns 0.
            testk = New KolmogorovSmirnovTest(tableau, dist)
        Catch ex As Exception
        End Try

        Mean = Measures.Mean(tableau)
        Sigma = Measures.StandardDeviation(tableau, True)
    End Sub

    Public Function leftprobability(ByVal xcible As Double) As Double
        'This function is to find probability that an random variable follow kernel density estimation is less or equals to xcible'
        Dim y1 = dist.ProbabilityDensityFunction(Mean - 5 * Sigma)
        Dim integrale = y1 * Sigma
        ' Any mass below Mean - 5 Sigma counts as zero.
        If Mean - 5 * Sigma > xcible Then
            Return 0
        End If
        If Sigma = 0 Then Return 1

        ' Trapezoid rule from Mean - 5 Sigma up to xcible with step Sigma/1000, so a full 10 Sigma
        ' span takes 10,000 steps; with Sigma = 2 each step is 0.002. The last point is the last
        ' grid value not above xcible.
        For x = Mean - 5 * Sigma To xcible Step Sigma / 1000
            Dim y2 = dist.ProbabilityDensityFunction(x)
            integrale += (Sigma / 1000) * (y1 + y2) / 2
            y1 = y2
        Next
        Return integrale
    End Function

    Public Function rightprobability(ByVal xcible As Double) As Double
        'This function is to find probability that an random variable follow kernel density estimation is greater or equals to xcible'
        Dim y1 = dist.ProbabilityDensityFunction(Mean + 5 * Sigma)
        Dim integrale = y1 * Sigma
        If Mean + 5 * Sigma < xcible Then
            Return 0
        End If
        If Sigma = 0 Then Return 1

        ' The negative step walks down from Mean + 5 Sigma toward xcible.
        For x = Mean + 5 * Sigma To xcible Step -(Sigma / 1000)
            Dim y2 = dist.ProbabilityDensityFunction(x)
            integrale += (Sigma / 1000) * (y1 + y2) / 2
            y1 = y2
        Next
        Return integrale
    End Function


    Public Function inverseprobability(ByVal pcible As Double) As Double
        'find the value t which can be observed from the random variable follow KernelDensity having probability pcible to be less or equals to t'
        Dim y1 = dist.ProbabilityDensityFunction(Mean - 5 * Sigma)
        Dim integrale = y1 * Sigma
        Dim x = Mean - 5 * Sigma
        If pcible = 0 Then Return Mean - 5 * Sigma
        If Sigma = 0 Then Return Mean
        ' Returns the first grid point where the accumulated area reaches pcible, or where the density has vanished past Mean + 5 Sigma.
        Do
            x += Sigma / 1000
            Dim y2 = dist.ProbabilityDensityFunction(x)
            integrale += (Sigma / 1000) * (y1 + y2) / 2
            y1 = y2
        Loop Until (integrale >= pcible) Or (y1 = 0 And x > Mean + 5 * Sigma)

        Return x
    End Function
    Public Function pvalue() As Double
        If testk Is Nothing Then
            Return 0
        Else
            Return testk.PValue
        End If
    End Function

End Class
