' ralredor_design: the graphic charter (colours and font) read by 002.
Namespace ralredor_design

    ''' <summary>
    ''' Colours and font of the charts and result tables. palette_color gives the series colours,
    ''' okCol and warningCol colour what is within or out of limits, gris0 and gris3 the backgrounds
    ''' and grid lines, gris2 the table headers (white text on it, so it is a dark grey).
    ''' </summary>
    Public Class Design

        Public palette_color() As Color = {
            Color.FromArgb(79, 98, 140), Color.FromArgb(192, 80, 77), Color.FromArgb(118, 146, 60),
            Color.FromArgb(96, 74, 123), Color.FromArgb(49, 133, 156), Color.FromArgb(228, 108, 10)}
        Public okCol As Color = Color.FromArgb(169, 208, 142)
        Public warningCol As Color = Color.FromArgb(240, 96, 96)
        Public gris0 As Color = Color.FromArgb(242, 242, 242)
        Public gris2 As Color = Color.FromArgb(105, 105, 105)
        Public gris3 As Color = Color.FromArgb(191, 191, 191)
        ''' <summary>Font family name of titles, legends and labels.</summary>
        Public font As String = "Verdana"

        ''' <summary>Colour i of the palette (the palette repeats past its end).</summary>
        Public Function getColor(i As Integer) As Color
            Return palette_color(Math.Abs(i) Mod palette_color.Length)
        End Function

    End Class

End Namespace
