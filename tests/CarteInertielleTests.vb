Imports carte_inertielle

' 004 cart_inertielle.calcule_les_limites, against limits worked out by hand.
Public Class CarteInertielleTests

    ''' <summary>The control given its samples, target and limits, then calcule_les_limites, as 001's chart window does.</summary>
    Private Shared Function CarteCalculee(valeurs()() As Double, cible As Double, imax As Double, lss As Double, lis As Double) As cart_inertielle
        Dim c As New cart_inertielle()
        With c
            .donnnees_carte.intitule = "Diam 10"
            .donnnees_carte.cible = cible
            .donnnees_carte.IMax = imax
            .donnnees_carte.LSS = lss
            .donnnees_carte.LIS = lis
            .donnnees_carte.risqueBeta = 0.1
            ReDim .donnnees_carte.ech(valeurs.Length - 1)
            For k = 0 To valeurs.Length - 1
                .donnnees_carte.ech(k).x = valeurs(k)
            Next
            .calcule_les_limites()
        End With
        Return c
    End Function

    <Fact>
    Public Sub Calcule_les_limites_regroupe_sigma_CT_et_place_les_limites()
        ' Three samples of 3 values (S = 0.01 each, 2 df each) and two lone values in a row
        ' (10.005 then 10.015: 0.01²/2 counts as 1 df): σCT² = (3 × 2 × 0.0001 + 0.00005) / 7.
        Dim carte As cart_inertielle = CarteCalculee({New Double() {9.99, 10.0, 10.01}, New Double() {10.0, 10.01, 10.02},
                                              New Double() {9.98, 9.99, 10.0}, New Double() {10.005}, New Double() {10.015}},
                                             10, 0.03, 10.03, 9.97)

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

    <Fact>
    Public Sub Carte_des_moyennes_a_l_echelle_quand_l_axe_depasse_sa_hauteur_en_pixels()
        ' In microns the means axis spans LIS − 20 % to LSS + 20 % of the tolerance: 840 µm on 137 pixels.
        Dim carte As cart_inertielle = CarteCalculee({New Double() {10000, 10010}, New Double() {10010, 10000}, New Double() {10005, 10003, 10003}},
                                             10000, 20, 10300, 9700)
        Dim moyennes As Control = carte.Controls.Find("Cart_Moy", True)(0)
        Dim image As New Bitmap(moyennes.Width, moyennes.Height)
        moyennes.DrawToBitmap(image, moyennes.ClientRectangle)
        ' The LSS line stands 300 µm above the target, which is the middle row.
        Dim ct = carte.calcul_carte
        Dim y As Integer = Int(moyennes.Height \ 2 - 300 * (moyennes.Height - 4) / (ct.MaxXb - ct.MinXb))
        Assert.Equal(Color.Red.ToArgb(), image.GetPixel(100, y).ToArgb())
    End Sub

End Class
