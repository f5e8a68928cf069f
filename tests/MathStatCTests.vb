Imports Math_Stat_C
Imports Meta.Numerics.Statistics

' Math_Stat_C (Capabilite, Function_stat, Histogramme) and GestionGraphique (communs/), as 007 Synth_capa
' uses them, against values worked out by hand.
Public Class MathStatCTests

    ' 007 trace: New Capabilite(don, True, True, True), then Pp = (LSS − LSI)/(Q99865 − Q0013499),
    ' Ppk = min((LSS − Q50)/(Q99865 − Q50), (Q50 − LSI)/(Q50 − Q0013499)), out-of-tolerance rows and the curve.
    <Fact>
    Public Sub Capabilite_loi_normale_donne_quantiles_Pp_Ppk_et_hors_tolerance()
        Dim don As Capabilite.Hist_A_donner
        ' Mean 10, s² = (0.36 + 0.09 + 0 + 0 + 0.09 + 0.36)/5 = 0.18, s = 0.424264.
        don.Tableau = New Sample({9.4, 9.7, 10.0, 10.0, 10.3, 10.6})
        don.LSI = 9.5
        don.LSS = 10.8
        don.type_de_cote = Capabilite.TCote.Bilat
        don.type_de_distrib = Capabilite.type_distrib.loi_gauss
        Dim resultat As New Capabilite(don, True, True, True)

        ' 0.135 % and 99.865 % points are mean ∓ 3 s.
        Assert.Equal(8.727208, resultat.Q0013499, 5)
        Assert.Equal(10.0, resultat.Q50, 6)
        Assert.Equal(11.272792, resultat.Q99865, 5)
        Dim Pp As Double = (don.LSS - don.LSI) / (resultat.Q99865 - resultat.Q0013499)
        Dim Ppk As Double = Math.Min((don.LSS - resultat.Q50) / (resultat.Q99865 - resultat.Q50),
                                     (resultat.Q50 - don.LSI) / (resultat.Q50 - resultat.Q0013499))
        Assert.Equal(1.3 / 2.545584, Pp, 5)
        Assert.Equal(0.5 / 1.272792, Ppk, 5)
        ' Fitted: Φ((9.5 − 10)/s) = Φ(−1.1785) = 0.119296 ; 1 − Φ(0.8/s) = 1 − Φ(1.8856) = 0.029673.
        Assert.Equal(0.119296, resultat.p_H_Min, 5)
        Assert.Equal(0.029673, resultat.p_H_Max, 5)
        ' Sample: 9.4 of 6 values is below LSI, none above LSS.
        Assert.Equal(1 / 6, resultat.p_H_Min_ech, 10)
        Assert.Equal(0.0, resultat.p_H_Max_ech)
        Assert.Equal(10.0, resultat.parametre_loi(0), 6)
        Assert.Equal(Math.Sqrt(0.18), resultat.parametre_loi(1), 6)

        ' Probability plot: measurement against the fitted quantile of rank (i − 0.3)/(n + 0.4);
        ' rank 0.7/6.4 is z = −1.229859, so 10 − 1.229859 s = 9.478215.
        Assert.Equal(6, resultat.henry.Count)
        Assert.Equal(9.4, resultat.henry(0)(0))
        Assert.Equal(9.478215, resultat.ZtheoMin, 5)
        Assert.Equal(10.521785, resultat.ZtheoMax, 5)
        Assert.Equal(9.4, resultat.ZrealMin)
        Assert.Equal(10.6, resultat.ZrealMax)

        ' Curve drawn over the histogram: density × pas, with pas = n × class width = 6 × 0.5; the
        ' points are symmetric about the mean, so the middle one is the peak 3 φ(0)/s = 2.820948.
        resultat.tableau_trace_courbe(6 * 0.5)
        Assert.Equal(201, resultat.CY.Count)
        Assert.Equal(10.0, resultat.CX(100), 6)
        Assert.Equal(2.820948, resultat.CY(100), 5)
    End Sub

    ' 007 trace with the folded normal or Weibull 2P law chosen, on measurements far from 0 (the
    ' normal test's data / 100 + 9.9): each fit must give the law's own parameters, not a fallback.
    <Fact>
    Public Sub Capabilite_normale_repliee_et_Weibull2_loin_de_zero()
        Dim don As Capabilite.Hist_A_donner
        ' Mean 10, s = √(18E-6) = 0.00424264.
        don.Tableau = New Sample({9.994, 9.997, 10.0, 10.0, 10.003, 10.006})
        don.LSI = 9.995
        don.LSS = 10.008
        don.type_de_cote = Capabilite.TCote.Bilat

        ' Folded normal: μ/σ = 2357, the fold is nothing, so it is the normal law: Pp = 0.013 / 6 s.
        don.type_de_distrib = Capabilite.type_distrib.loi_FoldedNormal
        Dim replie As New Capabilite(don, True, True, True)
        Assert.Equal(10.0, replie.parametre_loi(0), 6)
        Assert.Equal(Math.Sqrt(0.000018), replie.parametre_loi(1), 8)
        Assert.Equal(0.510688, (don.LSS - don.LSI) / (replie.Q99865 - replie.Q0013499), 5)
        Assert.Equal(0.119296, replie.p_H_Min, 5)

        ' Weibull 2P by maximum likelihood: the shape k solves Σ x^k ln x / Σ x^k − 1/k = mean(ln x),
        ' k = 2802.91 (by bisection), scale (Σ x^k / n)^(1/k) = 10.001931; quantiles
        ' scale·(−ln(1 − p))^(1/k): 9.978382 and 10.008671, Pp = 0.013 / 0.030289 = 0.429196;
        ' 1 − e^(−(9.995 / scale)^k) = 0.133493 below LSI.
        don.type_de_distrib = Capabilite.type_distrib.loi_weibull2
        Dim weibull As New Capabilite(don, True, True, True)
        Assert.Equal(10.001931, weibull.parametre_loi(0), 6)
        Assert.Equal(2802.91, weibull.parametre_loi(1), 2)
        Assert.Equal(0.429196, (don.LSS - don.LSI) / (weibull.Q99865 - weibull.Q0013499), 5)
        Assert.Equal(0.133493, weibull.p_H_Min, 5)
        Assert.Equal(0.004187, weibull.p_H_Max, 5)
        Assert.InRange(weibull.p_value, 0.0, 1.0)
    End Sub

    ' 007 EnabledDistribAllowed greys out the laws not in the list (compared with getString(type.ToString)).
    <Fact>
    Public Sub GetDistribAllowed_refuse_Weibull2_normale_repliee_et_Rayleigh_pour_valeurs_negatives()
        Dim nom = Function(l As Capabilite.type_distrib) GestionLangues.GestionLangues.getString(l.ToString)
        ' Skewed to the right (min + max − 2·médiane = 2 > 0): the lognormal 3P transformation applies.
        Dim negatives As List(Of String) = Capabilite.GetDistribAllowed(New Sample({-1.0, -0.5, 0, 0.2, 3}))
        Assert.Equal({nom(Capabilite.type_distrib.loi_gauss), nom(Capabilite.type_distrib.loi_weibull3),
                      nom(Capabilite.type_distrib.Kernel), nom(Capabilite.type_distrib.loi_lognormal3)}, negatives)
        Dim positives As List(Of String) = Capabilite.GetDistribAllowed(New Sample({0.0, 0.5, 1, 1.2, 4}))
        Assert.Contains(nom(Capabilite.type_distrib.loi_weibull2), positives)
        Assert.Contains(nom(Capabilite.type_distrib.loi_FoldedNormal), positives)
        Assert.Contains(nom(Capabilite.type_distrib.loi_rayleigh), positives)
    End Sub

    ' 007 statistique_descriptive: median interval of the table and class width from the measurement step.
    <Fact>
    Public Sub Intervalle_median_et_resolution_des_mesures()
        ' n = 10, α = 5 %: P(B ≤ 1) = 11/1024 keeps 2·P ≤ 0.05, P(B ≤ 2) = 56/1024 does not: ranks 2 and 9.
        Dim ic() As Double = Function_stat.intervalle_median({5.0, 3, 1, 2, 4, 10, 9, 8, 7, 6}, 0.05)
        Assert.Equal({2.0, 9.0}, ic)
        ' Gauge read to the hundredth: gaps 0.02, 0.03, 0.06 give a step of 0.01.
        Assert.Equal(0.01, New Histogramme(New List(Of Double) From {10.01, 10.03, 10.06, 10.06, 10.12}).resolution, 10)
    End Sub

    ' 007 trace: the histogram axis from format_graphique(data min, data max, ..., 10).
    <Fact>
    Public Sub Format_graphique_encadre_les_donnees_par_un_pas_rond()
        Dim mini, maxi, intervalle As Double
        ' Range 0.68 / 10 = 0.068 rounds up to 0.1.
        GestionGraphique.format_graphique(9.73, 10.41, mini, maxi, intervalle, 10)
        Assert.Equal(9.7, mini, 10)
        Assert.Equal(10.5, maxi, 10)
        Assert.Equal(0.1, intervalle, 10)
        ' Range 0.064 / 10 = 0.0064 rounds up to 0.01.
        GestionGraphique.format_graphique(-0.0123, 0.0517, mini, maxi, intervalle, 10)
        Assert.Equal(-0.02, mini, 10)
        Assert.Equal(0.06, maxi, 10)
        Assert.Equal(0.01, intervalle, 10)
    End Sub

End Class
