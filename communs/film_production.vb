' The maker's library film_production (not in the checkout): the production-film control, written from its callers
' (005 Fen_simulation.vb, Fen_simulation_film.Designer.vb; 008 FenFilmProd).
Namespace film_production

    ''' <summary>The library's general declarations; the programs import it, nothing in it is called.</summary>
    Public Module Déclarations_générales
    End Module

    ''' <summary>
    ''' Production film: the run chart of one characteristic, one point per part in production order, with the
    ''' target line, the lower and upper limit lines and a mark before each part that follows an adjustment.
    ''' The caller sets the fields, then calls Refresh.
    ''' </summary>
    Public Class film_production
        Inherits UserControl

        ''' <summary>The values, in production order.</summary>
        Public Valeurs As Double()
        ''' <summary>Same index as Valeurs (plus one slot after the last part): a non-empty entry marks an
        ''' adjustment made before that part, and the text is written beside the mark.</summary>
        Public journal As String()
        Public Titre As String = ""
        Public caractéristique As String = ""
        Public cible As Double
        Public mini As Double
        Public maxi As Double

        Public Sub New()
            Me.DoubleBuffered = True
            Me.ResizeRedraw = True
            Me.BackColor = Color.White
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim police As New Font("Arial", 8)
            Dim policeTitre As New Font("Arial", 11, FontStyle.Bold)
            Dim gauche As Integer = 60, droite As Integer = 20, haut As Integer = 45, bas As Integer = 35
            Dim zone As New Rectangle(gauche, haut, Math.Max(10, Width - gauche - droite), Math.Max(10, Height - haut - bas))
            Dim n As Integer = If(Valeurs Is Nothing, 0, Valeurs.Length)

            g.DrawString(Titre, policeTitre, Brushes.Black, gauche, 8)
            g.DrawString(caractéristique, police, Brushes.Black, 4, haut - 16)
            g.DrawString("Pièces", police, Brushes.Black, zone.Right - 40, zone.Bottom + 16)
            g.DrawRectangle(Pens.Gray, zone)

            ' Vertical scale: the limits, the target and every value, with a tenth of the span as margin.
            Dim bas_y As Double = Math.Min(mini, cible), haut_y As Double = Math.Max(maxi, cible)
            For i As Integer = 0 To n - 1
                bas_y = Math.Min(bas_y, Valeurs(i))
                haut_y = Math.Max(haut_y, Valeurs(i))
            Next
            If haut_y - bas_y <= 0 Then haut_y = bas_y + 1
            Dim marge As Double = (haut_y - bas_y) / 10
            bas_y -= marge : haut_y += marge
            Dim Y = Function(v As Double) CSng(zone.Bottom - (v - bas_y) / (haut_y - bas_y) * zone.Height)
            Dim pas As Single = CSng(zone.Width / Math.Max(n, 1))
            Dim X = Function(i As Integer) CSng(zone.Left + (i + 0.5) * pas)

            ' Limit and target lines, labelled on the left.
            Dim stylo_limite As New Pen(Color.Red, 2)
            Dim stylo_cible As New Pen(Color.Green, 2) With {.DashStyle = Drawing2D.DashStyle.Dash}
            For Each ligne In {New KeyValuePair(Of Double, Pen)(maxi, stylo_limite), New KeyValuePair(Of Double, Pen)(mini, stylo_limite), New KeyValuePair(Of Double, Pen)(cible, stylo_cible)}
                g.DrawLine(ligne.Value, zone.Left, Y(ligne.Key), zone.Right, Y(ligne.Key))
                g.DrawString(ligne.Key.ToString("0.###"), police, Brushes.Black, 2, Y(ligne.Key) - 7)
            Next

            ' Adjustment marks: between the part before and the part after the adjustment.
            Dim stylo_reglage As New Pen(Color.DarkOrange, 1) With {.DashStyle = Drawing2D.DashStyle.Dot}
            If journal IsNot Nothing Then
                For i As Integer = 0 To Math.Min(journal.Length - 1, n)
                    If Not String.IsNullOrEmpty(journal(i)) Then
                        Dim xr As Single = zone.Left + i * pas
                        g.DrawLine(stylo_reglage, xr, zone.Top, xr, zone.Bottom)
                        g.DrawString(journal(i), police, Brushes.DarkOrange, xr + 1, zone.Top + 1)
                    End If
                Next
            End If

            ' The run itself: a line through the parts, each part a dot, red when outside the limits.
            Dim stylo_courbe As New Pen(Color.SteelBlue, 1)
            For i As Integer = 0 To n - 1
                If i > 0 Then g.DrawLine(stylo_courbe, X(i - 1), Y(Valeurs(i - 1)), X(i), Y(Valeurs(i)))
            Next
            Dim rayon As Single = If(pas >= 6, 3.0F, 1.5F)
            For i As Integer = 0 To n - 1
                Dim pinceau As Brush = If(Valeurs(i) < mini OrElse Valeurs(i) > maxi, Brushes.Red, Brushes.Blue)
                g.FillEllipse(pinceau, X(i) - rayon, Y(Valeurs(i)) - rayon, 2 * rayon, 2 * rayon)
            Next
            If n > 0 Then
                g.DrawString("1", police, Brushes.Black, X(0) - 3, zone.Bottom + 3)
                g.DrawString(n.ToString(), police, Brushes.Black, X(n - 1) - 8, zone.Bottom + 3)
            End If
        End Sub
    End Class

End Namespace
