' elli_design: the maker's graphic charter (colours and font) read by 003 and 007.
Namespace elli_design

    ''' <summary>
    ''' Colours and font of the charts and result tables. palette_color gives the series colours,
    ''' okCol and warningCol colour what is within or out of limits, gris0, gris2, gris3 (light to
    ''' darker) the backgrounds and grid lines, gris1 the table headers (white text on it, so it is a
    ''' dark grey) and gris5 the darkest lines.
    ''' </summary>
    Public Class Design

        Public palette_color() As Color = {
            Color.FromArgb(31, 78, 121), Color.FromArgb(214, 96, 26), Color.FromArgb(46, 139, 87),
            Color.FromArgb(65, 131, 196), Color.FromArgb(128, 72, 160), Color.FromArgb(140, 140, 140),
            Color.FromArgb(191, 48, 48), Color.FromArgb(0, 150, 136)}
        Public okCol As Color = Color.FromArgb(146, 208, 146)
        Public warningCol As Color = Color.FromArgb(232, 92, 80)
        Public gris0 As Color = Color.FromArgb(245, 245, 245)
        Public gris1 As Color = Color.FromArgb(105, 105, 105)
        Public gris2 As Color = Color.FromArgb(208, 208, 208)
        Public gris3 As Color = Color.FromArgb(184, 184, 184)
        Public gris5 As Color = Color.FromArgb(96, 96, 96)
        ''' <summary>Font family name of titles, legends and labels.</summary>
        Public font As String = "Arial"

        ''' <summary>Colour i of the palette (the palette repeats past its end).</summary>
        Public Function getColor(i As Integer) As Color
            Return palette_color(Math.Abs(i) Mod palette_color.Length)
        End Function

    End Class

End Namespace
