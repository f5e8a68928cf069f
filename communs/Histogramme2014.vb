' The maker's library Histogramme2014 (not in the checkout): the Histo_2014 histogram control, written from its
' caller (008 FenSimulationCapa1.Designer.vb:29-31, FenSimulationCapa1.vb:143-201).
Imports Meta.Numerics.Statistics

Namespace Histogramme2014

    ''' <summary>
    ''' Histogram of a sample against its tolerance: the classes of the values (red outside the limits), the
    ''' fitted density of the chosen law, the limit lines LSI/LSS and the target line. affiche() takes the data.
    ''' </summary>
    Public Class Histo_2014
        Inherits UserControl

        ''' <summary>What to draw: the values, their name, the limits, the target.</summary>
        Public Class Hist_A_donner
            Public Tableau As Sample
            Public Nom As String
            Public LSS As Double
            Public LSI As Double
            ''' <summary>Largest standard deviation the tolerance allows (the caller gives (LSS-LSI)/6, or /3 for a
            ''' one-sided limit): the axis keeps this margin around the limits.</summary>
            Public IMax As Double
            Public cible As Double
            ''' <summary>1 two-sided, 2 upper limit only, 3 lower limit only.</summary>
            Public type_de_cote As Integer
        End Class

        Public don() As Hist_A_donner

        Private ReadOnly loi As Math_Stat_C.Capabilite.type_distrib
        ' Copied by affiche(): the caller reuses and clears the same Sample for the next histogram.
        Private valeurs As Double() = New Double() {}
        Private donnee As Hist_A_donner
        Private effectifs As Integer() = New Integer() {}
        Private debut, largeur, moyenne, ecart_type As Double

        Public Sub New(loi As Math_Stat_C.Capabilite.type_distrib)
            Me.loi = loi
            Me.DoubleBuffered = True
            Me.ResizeRedraw = True
            Me.BackColor = Color.White
        End Sub

        ''' <summary>Takes don(0), sorts its values into classes and draws.</summary>
        Public Sub affiche()
            donnee = Nothing
            valeurs = New Double() {}
            effectifs = New Integer() {}
            If don IsNot Nothing AndAlso don.Length > 0 AndAlso don(0) IsNot Nothing Then
                donnee = don(0)
                If donnee.Tableau IsNot Nothing Then valeurs = donnee.Tableau.ToArray()
            End If
            Dim n As Integer = valeurs.Length
            If n > 0 Then
                moyenne = valeurs.Average()
                ecart_type = If(n > 1, Math.Sqrt(valeurs.Sum(Function(v) (v - moyenne) ^ 2) / (n - 1)), 0)
                ' Square root of n classes, 4 to 15, spread over the range of the values.
                Dim nb_classes As Integer = Math.Max(4, Math.Min(15, CInt(Math.Round(Math.Sqrt(n)))))
                Dim mini As Double = valeurs.Min(), maxi As Double = valeurs.Max()
                largeur = (maxi - mini) / nb_classes
                If largeur <= 0 Then
                    largeur = If(donnee.IMax > 0, donnee.IMax / 2, 1)
                    nb_classes = 1
                    mini -= largeur / 2
                End If
                debut = mini
                ReDim effectifs(nb_classes - 1)
                For Each v In valeurs
                    effectifs(Math.Min(nb_classes - 1, CInt(Math.Floor((v - debut) / largeur)))) += 1
                Next
            End If
            Invalidate()
            Update()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If donnee Is Nothing Then Return
            Dim g As Graphics = e.Graphics
            Dim police As New Font("Arial", 8)
            g.DrawString(donnee.Nom, New Font("Arial", 10, FontStyle.Bold), Brushes.Black, 4, 2)
            Dim n As Integer = valeurs.Length
            g.DrawString("n = " & n & If(n > 0, "   moy = " & moyenne.ToString("0.0000") & "   s = " & ecart_type.ToString("0.0000"), ""), police, Brushes.Black, 4, 20)
            Dim zone As New Rectangle(10, 40, Math.Max(10, Width - 20), Math.Max(10, Height - 60))
            g.DrawLine(Pens.Gray, zone.Left, zone.Bottom, zone.Right, zone.Bottom)
            If n = 0 Then Return

            ' Horizontal scale: the limits and every class, with IMax (or a tenth of the span) beyond them.
            Dim gauche As Double = Math.Min(debut, donnee.LSI), droite As Double = Math.Max(debut + effectifs.Length * largeur, donnee.LSS)
            Dim marge As Double = If(donnee.IMax > 0, donnee.IMax, (droite - gauche) / 10)
            gauche -= marge : droite += marge
            Dim X = Function(v As Double) CSng(zone.Left + (v - gauche) / (droite - gauche) * zone.Width)

            ' Vertical scale: the highest class or the top of the fitted density.
            Dim densite_max As Double = If(ecart_type > 0, n * largeur / (ecart_type * Math.Sqrt(2 * Math.PI)), 0)
            Dim haut As Double = Math.Max(effectifs.Max(), densite_max) * 1.1
            Dim Y = Function(v As Double) CSng(zone.Bottom - v / haut * zone.Height)

            For k As Integer = 0 To effectifs.Length - 1
                Dim centre As Double = debut + (k + 0.5) * largeur
                Dim dehors As Boolean = (donnee.type_de_cote <> 3 AndAlso centre > donnee.LSS) OrElse (donnee.type_de_cote <> 2 AndAlso centre < donnee.LSI)
                Dim x1 As Single = X(debut + k * largeur), x2 As Single = X(debut + (k + 1) * largeur)
                Dim y1 As Single = Y(effectifs(k))
                g.FillRectangle(If(dehors, Brushes.Salmon, Brushes.LightSteelBlue), x1, y1, x2 - x1, zone.Bottom - y1)
                g.DrawRectangle(Pens.SteelBlue, x1, y1, x2 - x1, zone.Bottom - y1)
            Next

            ' The fitted law (the callers ask for the normal law): the density of the sample's mean and standard
            ' deviation, as class counts.
            If ecart_type > 0 AndAlso loi = Math_Stat_C.Capabilite.type_distrib.Normal Then
                Dim points As New List(Of PointF)
                For p As Integer = 0 To 100
                    Dim v As Double = gauche + (droite - gauche) * p / 100
                    Dim f As Double = n * largeur * MathNet.Numerics.Distributions.Normal.PDF(moyenne, ecart_type, v)
                    points.Add(New PointF(X(v), Y(f)))
                Next
                g.DrawLines(New Pen(Color.DarkBlue, 2), points.ToArray())
            End If

            Dim stylo_limite As New Pen(Color.Red, 2)
            If donnee.type_de_cote <> 3 Then
                g.DrawLine(stylo_limite, X(donnee.LSS), zone.Top, X(donnee.LSS), zone.Bottom)
                g.DrawString(donnee.LSS.ToString("0.###"), police, Brushes.Red, X(donnee.LSS) - 12, zone.Bottom + 2)
            End If
            If donnee.type_de_cote <> 2 Then
                g.DrawLine(stylo_limite, X(donnee.LSI), zone.Top, X(donnee.LSI), zone.Bottom)
                g.DrawString(donnee.LSI.ToString("0.###"), police, Brushes.Red, X(donnee.LSI) - 12, zone.Bottom + 2)
            End If
            g.DrawLine(New Pen(Color.Green, 2) With {.DashStyle = Drawing2D.DashStyle.Dash}, X(donnee.cible), zone.Top, X(donnee.cible), zone.Bottom)
        End Sub
    End Class

End Namespace
