Imports carte_inertielle

' 004 cart_inertielle.calcule_les_limites, against limits worked out by hand.
Public Class CarteInertielleTests

    <Fact>
    Public Sub Calcule_les_limites_regroupe_sigma_CT_et_place_les_limites()
        ' Three samples of 3 values (S = 0.01 each, 2 df each) and two lone values in a row
        ' (10.005 then 10.015: 0.01²/2 counts as 1 df): σCT² = (3 × 2 × 0.0001 + 0.00005) / 7.
        Dim carte As New cart_inertielle()
        Dim valeurs()() As Double = {New Double() {9.99, 10.0, 10.01}, New Double() {10.0, 10.01, 10.02},
                                     New Double() {9.98, 9.99, 10.0}, New Double() {10.005}, New Double() {10.015}}
        With carte
            .donnnees_carte.intitule = "Diam 10"
            .donnnees_carte.cible = 10
            .donnnees_carte.IMax = 0.03
            .donnnees_carte.LSS = 10.03
            .donnnees_carte.LIS = 9.97
            .donnnees_carte.risqueBeta = 0.1
            ReDim .donnnees_carte.ech(4)
            For k = 0 To 4
                .donnnees_carte.ech(k).x = valeurs(k)
            Next
            .calcule_les_limites()
        End With

        Dim sigma As Double = Math.Sqrt(0.00065 / 7)
        Assert.Equal(sigma, carte.donnnees_carte.sigmaCT, 12)
        Dim ct = carte.calcul_carte
        Assert.Equal(4, ct.Nech)
        Assert.Equal(10.01, ct.Xb(1), 10)
        Assert.Equal(0.01, ct.S(2), 10)
        Assert.Equal(0.0, ct.S(3))
        Assert.Equal(Math.Sqrt(0.00005), ct.S(4), 10)
        ' Inertia √(S² + (Xb − cible)²): 0.01 and 0.01 give √0.0002; the second lone value √(0.00005 + 0.015²).
        Assert.Equal(Math.Sqrt(0.0002), ct.I(1), 10)
        Assert.Equal(Math.Sqrt(0.000275), ct.I(4), 10)

        ' Means: cible ± 3σ/√n.
        Assert.Equal(10 + 3 * sigma / Math.Sqrt(3), ct.LSCX(0), 10)
        Assert.Equal(10 - 3 * sigma / Math.Sqrt(3), ct.LICX(0), 10)
        Assert.Equal(10 + 3 * sigma, ct.LSCX(3), 10)
        ' Standard deviations: Sb = σ/c4, LSCS = B4·Sb, LICS = B3·Sb (n = 3: c4 0.8862, B4 2.568, B3 0).
        Assert.Equal(sigma / 0.8862, ct.Sb(0), 10)
        Assert.Equal(2.568 * sigma / 0.8862, ct.LSCS(0), 10)
        Assert.Equal(0.0, ct.LICS(0))
        ' Inertia α limit σ·√(χ²(0.9973; n)/n): χ² = 14.156 for 3 df, 9 for 1 df.
        Assert.Equal(sigma * Math.Sqrt(14.156 / 3), ct.LimAlpha(0), 5)
        Assert.Equal(3 * sigma, ct.LimAlpha(3), 5)
        ' β limit IMax·√(χ²(0.1; δ)/δ), δ = n·r⁴/(2r² − 1), r² = IMax²/σ² = 0.0063/0.00065.
        ' n = 3: δ = 15.33, between the table values χ²(0.1; 15) = 8.547 and χ²(0.1; 16) = 9.312.
        Dim r2 As Double = 0.0063 / 0.00065
        Dim delta As Double = 3 * r2 * r2 / (2 * r2 - 1)
        Assert.InRange(ct.LimBeta(0), 0.03 * Math.Sqrt(8.547 / delta), 0.03 * Math.Sqrt(9.312 / delta))
        ' n = 1: δ = 5.11 gives at most 0.03·√(2.204/5.11) ≈ 0.0197, below LimAlpha = 3σ, so it is raised to LimAlpha.
        Assert.Equal(ct.LimAlpha(3), ct.LimBeta(3))
    End Sub

End Class
