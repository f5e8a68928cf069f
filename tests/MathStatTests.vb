Imports math_stat
Imports Meta.Numerics.Statistics

' math_stat.Math_stat and math_stat.calcul_matrice (communs/math_stat.vb), against published tables and values
' worked out by hand.
Public Class MathStatTests

    <Fact>
    Public Sub Quantiles_et_repartitions_suivent_les_tables()
        ' χ² (0.9973, 1 ddl) = 3² : the T² limit of 001 for one dimension.
        Assert.Equal(9.0, Math_stat.khi2Inv(0.9973, 1), 2)
        Assert.Equal(18.307, Math_stat.khi2Inv(0.95, 10), 3)
        ' Non-integer degrees (004 passes δ): lies between the neighbouring integer quantiles.
        Dim q As Double = Math_stat.khi2Inv(0.95, 10.5)
        Assert.InRange(q, 18.307, 19.675)
        Assert.Equal(0.95, Math_stat.khi2(3.841, 1), 3)
        Assert.Equal(0.975, Math_stat.LoiNormalecum(1.96), 3)
        Assert.Equal(1.645, Math_stat.loinormale_inverse(0.95), 3)
        Assert.Equal(2.228, Math_stat.loiStudent_inverse(0.975, 10), 3)
        Assert.Equal(-2.228, Math_stat.loiStudent_inverse(0.025, 10), 3)
        ' Density ratio used by 003/006: one σ from the mean is exp(−1/2) of the peak.
        Assert.Equal(Math.Exp(-0.5), Math_stat.loi_normale(12, 10, 2) / Math_stat.loi_normale(10, 10, 2), 10)
        ' Uniform law of σ = 1 spans ±√3.
        Assert.Equal(0.5, Math_stat.LoiUnifCum(0), 10)
        Assert.Equal(1.0, Math_stat.LoiUnifCum(2), 10)
        ' Folded normal with mean 0 is the half-normal: 95 % below 1.96.
        Assert.Equal(1.96, Math_stat.inverseprob_loiDF(0.95, 0, 1), 2)
        ' Percentage points of b2 and √b1 for n = 50 (Pearson & Hartley tables): 2.15 / 3.99 and 0.533.
        Assert.InRange(Math_stat.Kurtosis_alpha(50, 0.05), 2.14, 2.16)
        Assert.InRange(Math_stat.Kurtosis_alpha(50, 0.95), 3.98, 4.0)
        Assert.Equal(0.533, Math_stat.Skewness_alpha(50, 0.05), 2)
    End Sub

    <Fact>
    Public Sub Stat_des_donne_moyenne_ecart_type_n_moins_1_max_min()
        Dim moy, s, max, min As Double
        Math_stat.stat_des({2.0, 4, 4, 4, 5, 5, 7, 9}, moy, s, max, min)
        Assert.Equal(5.0, moy, 10)
        Assert.Equal(Math.Sqrt(32 / 7), s, 10)
        Assert.Equal(9.0, max)
        Assert.Equal(2.0, min)
        ' A lone value (004 single-piece sample): no spread, no exception.
        Math_stat.stat_des({3.5}, moy, s, max, min)
        Assert.Equal(3.5, moy)
        Assert.Equal(0.0, s)
    End Sub

    <Fact>
    Public Sub PointVirgule_lit_point_et_virgule_et_signale_le_reste()
        Dim texte As String = "1.5"
        Assert.Equal(1.5, Math_stat.PointVirgule(texte), 10)
        texte = ",25"
        Assert.Equal(0.25, Math_stat.PointVirgule(texte), 10)
        ' 001 Correcteurs treats Double.MaxValue as "not a number".
        texte = "abc"
        Assert.Equal(Double.MaxValue, Math_stat.PointVirgule(texte))
    End Sub

    ' Matrices as 001 holds them: indices 1..n, row and column 0 unused.
    <Fact>
    Public Sub Pseudo_inverse_fois_matrice_donne_l_identite()
        Dim a(4, 3) As Double
        Dim valeurs(,) As Double = {{1, 0, 2}, {0, 1, 1}, {1, 1, 0}, {2, 0, 1}}
        For i = 1 To 4
            For j = 1 To 3
                a(i, j) = valeurs(i - 1, j - 1)
            Next
        Next
        Dim b(3, 4) As Double
        calcul_matrice.pseudo_inverse_gauss(a, b)
        Dim produit(3, 3) As Double
        calcul_matrice.MAT_MUL(b, a, produit)
        For i = 1 To 3
            For j = 1 To 3
                Assert.Equal(If(i = j, 1.0, 0.0), produit(i, j), 9)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Inversion_et_T2_sur_indices_1_a_n()
        ' T² of 001 T2_OK: Σ = diag(a²·SigCT²); 1 dimension, a = 1, SigCT = 0.01, offset 0.01 gives mᵀΣ⁻¹m = 1.
        Dim sigma(1, 1) As Double
        sigma(1, 1) = 0.01 ^ 2
        Dim m(1) As Double
        m(1) = 0.01
        Dim erreur As Boolean
        calcul_matrice.MAT_INV(sigma, erreur)
        Assert.False(erreur)
        Dim mcor() As Double = Nothing
        calcul_matrice.MAT_VECT_MUL(sigma, m, mcor)
        Assert.Equal(1, UBound(mcor))
        Dim t As Double
        calcul_matrice.VECT_VECT_MUL(m, mcor, t)
        Assert.Equal(1.0, t, 9)
        ' 2×2: [[4,7],[2,6]]⁻¹ = [[0.6,−0.7],[−0.2,0.4]]; a singular matrix sets erreur.
        Dim c(2, 2) As Double
        c(1, 1) = 4 : c(1, 2) = 7 : c(2, 1) = 2 : c(2, 2) = 6
        calcul_matrice.MAT_INV(c, erreur)
        Assert.False(erreur)
        Assert.Equal(0.6, c(1, 1), 12)
        Assert.Equal(-0.7, c(1, 2), 12)
        Assert.Equal(-0.2, c(2, 1), 12)
        Assert.Equal(0.4, c(2, 2), 12)
        Dim s(2, 2) As Double
        s(1, 1) = 1 : s(1, 2) = 2 : s(2, 1) = 2 : s(2, 2) = 4
        calcul_matrice.MAT_INV(s, erreur)
        Assert.True(erreur)
    End Sub

    <Fact>
    Public Sub Grubbs_et_Dixon_trouvent_la_valeur_aberrante_et_seulement_elle()
        Dim propres() As Double = {9.8, 9.9, 9.95, 10.0, 10.05, 10.1, 10.15, 10.2}
        Dim avecAberrant() As Double = {9.8, 9.9, 9.95, 10.0, 10.05, 10.1, 10.2, 12.5}
        Dim theo, observ As Double

        ' Dixon r11 for n = 8, critical 0.554 (Dixon table, 5 %).
        Assert.True(Math_stat.Dixon(avecAberrant, theo, observ))
        Assert.Equal(0.554, theo)
        Assert.Equal(2.3 / 2.6, observ, 9)
        Assert.False(Math_stat.Dixon(New Sample(propres), theo, observ))
        Assert.Equal(0.1 / 0.35, observ, 9)

        Dim minGR, maxGR As Double
        Dim nbMax, nbMin As Integer
        Assert.True(Math_stat.grubb(New Sample(avecAberrant), minGR, maxGR, nbMax, nbMin))
        Assert.Equal(1, nbMax)
        Assert.Equal(0, nbMin)
        Assert.InRange(maxGR, 10.2, 12.5)

        Assert.False(Math_stat.grubb(New Sample(propres), minGR, maxGR, nbMax, nbMin))
        Assert.Equal(0, nbMax + nbMin)
        ' Limits are mean ± G·s with G = 2.126 for n = 8 (Grubbs table, two-sided 5 %).
        Dim moy, s, mx, mn As Double
        Math_stat.stat_des(propres, moy, s, mx, mn)
        Assert.Equal(moy, (maxGR + minGR) / 2, 9)
        Assert.InRange((maxGR - minGR) / 2 / s, 2.125, 2.128)
    End Sub

    <Fact>
    Public Sub Anderson_accepte_un_jeu_normal_et_rejette_un_jeu_dissymetrique()
        Dim normal As New Sample()
        Dim dissymetrique As New Sample()
        For i = 1 To 20
            Dim p As Double = (i - 0.5) / 20
            normal.Add(Math_stat.loinormale_inverse(p))
            dissymetrique.Add(-Math.Log(1 - p))
        Next
        Dim pNormal, pDissym As Double
        Math_stat.Anderson(normal, pNormal)
        Math_stat.Anderson(dissymetrique, pDissym)
        Assert.True(pNormal > 0.5, "p normal = " & pNormal)
        Assert.True(pDissym < 0.05, "p dissymétrique = " & pDissym)
    End Sub

    <Fact>
    Public Sub Lois_ajustees_Rayleigh_et_lognormale_3_parametres()
        ' Rayleigh on {1, 2, 3}: σ² = 14/6, so F(2) = 1 − exp(−4/(2σ²)) = 1 − exp(−6/7).
        Dim r As New Math_stat.Rayleight(New Sample({1.0, 2, 3}))
        Assert.Equal(1 - Math.Exp(-6 / 7), r.LeftProbability(2), 10)
        Assert.Equal(2.0, r.InverseLeftProbability(r.LeftProbability(2)), 9)

        ' Right-skewed data: c = (1·10 − 2²)/(1 + 10 − 4) = 6/7, below the minimum; z = a + b·ln(x − c) is
        ' standardised over the data.
        Dim donnees() As Double = {1, 1.5, 2, 3, 10}
        Dim ln3 As New Math_stat.lognormal3(New Sample(donnees))
        Assert.True(ln3.transformation_OK)
        Assert.Equal(6 / 7, ln3.c1, 10)
        Dim z(4) As Double
        For i = 0 To 4
            z(i) = ln3.a1 + ln3.b1 * Math.Log(donnees(i) - ln3.c1)
        Next
        Dim moy, s, mx, mn As Double
        Math_stat.stat_des(z, moy, s, mx, mn)
        Assert.Equal(0.0, moy, 9)
        Assert.Equal(1.0, s, 9)
        ' Left-skewed data have no such threshold: 007 falls back to the normal law.
        Assert.False(New Math_stat.lognormal3(New Sample({1.0, 8, 9, 9.5, 10})).transformation_OK)
    End Sub

End Class
