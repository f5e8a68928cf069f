Imports Meta.Numerics.Statistics
Imports Synth_capa2014

''' <summary>007 Synth_capa, driven the way 005 and 008 drive it: New Synth_capa(False), don, Affiche().</summary>
Public Class SynthCapaTests

    ' 30 diameters, slightly right-skewed (so every law, lognormal 3P included, applies).
    Private Shared ReadOnly Diametres() As Double = {
        9.995, 10.002, 10.0, 9.999, 10.007, 10.001, 10.0, 10.013, 9.999, 9.996,
        9.995, 9.999, 10.005, 10.006, 10.008, 10.014, 10.013, 10.005, 10.01, 10.005,
        9.999, 10.006, 10.002, 10.0, 10.016, 10.006, 9.999, 10.001, 10.019, 10.0}

    Private Shared Function Capa(valeurs() As Double, lsi As Double, lss As Double) As Synth_capa
        Dim c As New Synth_capa(False)
        c.don.Tableau = New Sample(valeurs)
        c.don.pas_de_perte = True
        c.don.LSI = lsi
        c.don.LSS = lss
        c.don.Nom = "Diamètre"
        c.don.Titre = "Diamètre"
        c.don.type_de_cote = Math_Stat_C.Capabilite.TCote.Bilat
        c.don.pas_autre_transformation = True
        c.Affiche()
        Return c
    End Function

    ''' <summary>The control in a shown form, as the callers show it (its Load runs Affiche again).</summary>
    Private Shared Function Hote(c As Synth_capa) As Form
        Dim f As New Form With {.Width = 1200, .Height = 800}
        f.Controls.Add(c)
        c.Dock = DockStyle.Fill
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Trouve(Of T As Control)(parent As Control, nom As String) As T
        Return DirectCast(parent.Controls.Find(nom, True)(0), T)
    End Function

    Private Shared Function Grille(c As Control) As DataGridView
        For Each enfant As Control In c.Controls
            If TypeOf enfant Is DataGridView Then Return DirectCast(enfant, DataGridView)
            Dim g As DataGridView = Grille(enfant)
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    Private Shared Function Courbe(c As Synth_capa) As Double()
        Return c.RetrieveChart().Series("G").Points.Select(Function(p) p.YValues(0)).ToArray()
    End Function

    <Fact>
    Public Sub Affiche_donne_moyenne_sigma_Pp_et_Ppk()
        ' 10..14: mean 12, s = √(10 / 4) = 1.5811; tolerance 6..20 under a normal law:
        ' Pp = 14 / (6 s) = 1.48, Ppk = min(20 − 12, 12 − 6) / (3 s) = 1.26.
        Using c As Synth_capa = Capa({10.0, 11.0, 12.0, 13.0, 14.0}, 6, 20)
            Dim d As Dictionary(Of String, String) = c.RetrieveData()
            Assert.Equal(12.0, CDbl(d("average")), 4)
            Assert.Equal(1.5811, CDbl(d("sigma")), 4)
            Assert.Equal(1.48, CDbl(d("pp")), 2)
            Assert.Equal(1.26, CDbl(d("ppk")), 2)
        End Using
    End Sub

    <Fact>
    Public Sub Choisir_une_loi_change_la_courbe_et_la_p_value()
        Dim c As Synth_capa = Capa(Diametres, 9.98, 10.02)
        Using f As Form = Hote(c)
            Dim courbeNormale As Double() = Courbe(c)
            Dim pNormale As String = c.RetrieveData()("p-law")

            Trouve(Of RadioButton)(c, "RadioButton5_Kernel").PerformClick()

            Assert.NotEqual(courbeNormale, Courbe(c))
            Assert.NotEqual(pNormale, c.RetrieveData()("p-law"))
        End Using
    End Sub

    <Fact>
    Public Sub InitParametreLoi_Weibull_3P_fait_monter_la_position_jusqu_au_minimum()
        ' Near zero the search starts at min − 2 s = 0.2 − 2.3, past −min, and must still climb towards min.
        Dim valeurs() As Double = {0.2, 0.5, 0.9, 1.2, 1.4, 1.8, 2.1, 2.5, 3.0, 3.8}
        Using c As Synth_capa = Capa(valeurs, 0, 10)
            c.InitParametreLoi(Math_Stat_C.Capabilite.type_distrib.loi_weibull3)
            Dim loi = DirectCast(GetType(Synth_capa).GetField("parametre_loi", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(c), Double())
            Dim depart As Double = 0.2 - 2 * Math_Stat_C.Function_stat.STD(New Sample(valeurs))
            Assert.InRange(loi(2), depart + 0.000001, 0.2)
        End Using
    End Sub

    <Fact>
    Public Sub Redessin_garde_une_p_value_et_la_courbe_lognormale_a_l_echelle_des_classes()
        Dim c As Synth_capa = Capa(Diametres, 9.98, 10.02)
        Using f As Form = Hote(c)
            Dim picNormal As Double = Courbe(c).Max()
            Trouve(Of RadioButton)(c, "RadioButton_log3").PerformClick()

            ' Each law draws density × n × class width, so both peaks are near the tallest class.
            Dim rapport As Double = Courbe(c).Max() / picNormal
            Assert.InRange(rapport, 0.5, 2.0)
            ' Affiche (twice) and the click each redrew the chart: one "p value" box is left.
            Assert.Equal(1, c.RetrieveChart().Annotations.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Bascule_court_terme_renomme_les_lignes_de_capabilite()
        Using c As Synth_capa = Capa(Diametres, 9.98, 10.02)
            Dim g As DataGridView = Grille(c)
            Assert.Equal("Cp", g(0, 10).Value)
            Assert.Equal("Pp", g(0, 11).Value)

            Trouve(Of JCS.ToggleSwitch)(c, "ToggleSwitch1").Checked = True

            Assert.Equal("", g(0, 10).Value)
            Assert.Equal("Cp", g(0, 11).Value)
            Assert.Equal("Cpk", g(0, 12).Value)
        End Using
    End Sub
End Class
