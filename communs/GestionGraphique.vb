' GestionGraphique / GraphRender: the maker's chart helpers called by 007 (format_graphique, Valider_graphique, GraphSelector).
Namespace GestionGraphique

    Public Module GestionGraphique

        ''' <summary>
        ''' Round axis bounds for data running from dataMin to dataMax: the interval is 1, 2, 2.5 or
        ''' 5 times a power of ten, chosen so that the range takes at most nb_intervalles intervals,
        ''' and min and max are the multiples of it just outside the data.
        ''' </summary>
        Public Sub format_graphique(dataMin As Double, dataMax As Double, ByRef min As Double, ByRef max As Double,
                                    ByRef interval As Double, nb_intervalles As Integer)
            If dataMin > dataMax Then
                Dim t As Double = dataMin : dataMin = dataMax : dataMax = t
            End If
            Dim etendue As Double = dataMax - dataMin
            ' A single value gets a range of a tenth of itself (or 1 around zero).
            If etendue = 0 Then etendue = If(dataMax = 0, 1.0, Math.Abs(dataMax) / 10)
            If nb_intervalles < 1 Then nb_intervalles = 1
            Dim brut As Double = etendue / nb_intervalles
            Dim puissance As Double = 10 ^ Math.Floor(Math.Log10(brut))
            interval = 10 * puissance
            For Each facteur In {1.0, 2.0, 2.5, 5.0}
                If facteur * puissance >= brut * (1 - 0.000000001) Then
                    interval = facteur * puissance
                    Exit For
                End If
            Next
            ' Rounding to the interval's decimals removes the binary noise of the products.
            Dim decimales As Integer = Math.Max(0, Math.Min(15, 2 - CInt(Math.Floor(Math.Log10(interval)))))
            min = Math.Round(Math.Floor(dataMin / interval + 0.000000001) * interval, decimales)
            max = Math.Round(Math.Ceiling(dataMax / interval - 0.000000001) * interval, decimales)
            If max = min Then max = min + interval
            interval = Math.Round(interval, decimales)
        End Sub

        ''' <summary>Ends the building of a chart: its new series and areas are drawn at once.</summary>
        Public Sub Valider_graphique(graphique As Control)
            graphique.Invalidate()
        End Sub

    End Module

End Namespace

Namespace GraphRender

    ''' <summary>Chooser of the chart to render; 007 only creates it.</summary>
    Public Class GraphSelector

        Public Sub New()
        End Sub

    End Class

End Namespace
