Imports Meta.Numerics.Statistics
Imports stat_descriptive_2015

''' <summary>002 statdes_2015: the descriptive-statistics sheet a host gets from affiche().</summary>
Public Class StatdesTests

    Private Shared Function Grille(c As Control) As DataGridView
        For Each enfant As Control In c.Controls
            If TypeOf enfant Is DataGridView Then Return DirectCast(enfant, DataGridView)
            Dim g As DataGridView = Grille(enfant)
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Affiche_ecrit_effectif_moyenne_ecart_type_et_mediane()
        ' 1, 2, 3, 4, 10: n = 5, median 3, mean 4, s = √(50 / 4) = 3.5355.
        Using stat As New statdes_2015()
            stat.don.Tableau = New Sample()
            For Each x In {1.0, 2.0, 3.0, 4.0, 10.0}
                stat.don.Tableau.Add(x)
            Next
            stat.don.Nom = "x"
            stat.don.Titre = "essai"
            stat.affiche()

            Dim g As DataGridView = Grille(stat)
            Assert.Equal("5", g(1, 1).Value.ToString())
            Assert.Equal((3.0).ToString("0.0000"), g(1, 2).Value)
            Assert.Equal((4.0).ToString("0.0000"), g(1, 3).Value)
            Assert.Equal((3.5355).ToString("0.0000"), g(1, 4).Value)
            ' Row labels come from the traductions resource.
            Assert.False(String.IsNullOrEmpty(CStr(g(0, 3).Value)))

            ' A single value analysed next gets its own histogram bar, and the table no longer shows the five values.
            stat.don.Tableau = New Sample()
            stat.don.Tableau.Add(7.0)
            stat.affiche()
            Dim graphique = stat.Controls.Find("chart1", True).OfType(Of DataVisualization.Charting.Chart)().First()
            Assert.Contains(graphique.Series("x").Points, Function(p) p.YValues(0) = 1)
            Assert.NotEqual("5", CStr(g(1, 1).Value))
        End Using
    End Sub
End Class
