' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's copy is an unimplemented stub that throws),
' written from its callers (002 statdes_2015, 007 Synth_capa): it keeps what the code gives it and draws each chart
' area with its axes, the columns, lines and points of its series, the annotation text, the legend and the titles.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        Line
        Column
    End Enum

    Public Enum MarkerStyle
        None
        Circle
    End Enum

    Public Enum ChartDashStyle
        Solid
        Dash
        Dot
        DashDotDot
    End Enum

    Public Enum AxisEnabled
        Auto
        [False]
    End Enum

    <Flags>
    Public Enum LabelAutoFitStyles
        DecreaseFont = 1
        StaggeredLabels = 2
        LabelsAngleStep30 = 4
        WordWrap = 8
    End Enum

    Public Enum IntervalAutoMode
        FixedCount
    End Enum

    Public Enum LegendStyle
        Row
    End Enum

    Public Enum LegendTableStyle
        Tall
    End Enum

    Public Enum Docking
        Bottom
    End Enum

    Public Enum BorderSkinStyle
        None
    End Enum

    ''' <summary>Position of an element in percent of the chart (X, Y, Width, Height); Auto lets the chart place it.</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single

        Public Sub New()
        End Sub

        Public Sub New(x As Single, y As Single, width As Single, height As Single)
            Me.X = x : Me.Y = y : Me.Width = width : Me.Height = height
            Auto = False
        End Sub

        Friend Function EnPixels(zone As Rectangle) As RectangleF
            Return New RectangleF(zone.Left + zone.Width * X / 100.0F, zone.Top + zone.Height * Y / 100.0F,
                                  zone.Width * Width / 100.0F, zone.Height * Height / 100.0F)
        End Function
    End Class

    Public Class BorderSkin
        Public Property SkinStyle As BorderSkinStyle
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property Enabled As Boolean = True
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
    End Class

    ''' <summary>An axis: its bounds and interval (NaN = from the data), labels, grid line and title.</summary>
    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double = Double.NaN
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        Public Property LabelStyle As New LabelStyle
        Public Property MajorGrid As New Grid
        Public Property LineColor As Color = Color.Black
        Public Property Title As String = ""
        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8)
        ''' <summary>
        ''' LabelAutoFitStyle and IntervalAutoMode are stored but never read here, so axis labels
        ''' are never shrunk, staggered, angled or wrapped. The library fits overlapping labels in
        ''' those ways.
        ''' </summary>
        Public Property LabelAutoFitStyle As LabelAutoFitStyles
        Public Property IntervalAutoMode As IntervalAutoMode

        ' Bounds used by the last drawing.
        Friend mini, maxi, pas As Double

        Friend ReadOnly Property Visible As Boolean
            Get
                Return Enabled <> AxisEnabled.False
            End Get
        End Property

        ''' <summary>Takes Minimum/Maximum/Interval where set, otherwise a rounded span of the data.</summary>
        Friend Sub Echelle(valeurs As List(Of Double), avecZero As Boolean, marge As Double)
            mini = If(Double.IsInfinity(Minimum), Double.NaN, Minimum)
            maxi = If(Double.IsInfinity(Maximum), Double.NaN, Maximum)
            If Double.IsNaN(mini) OrElse Double.IsNaN(maxi) Then
                Dim bas As Double = 0, haut As Double = 1
                If valeurs.Count > 0 Then bas = valeurs.Min() - marge : haut = valeurs.Max() + marge
                If avecZero Then bas = Math.Min(bas, 0) : haut = Math.Max(haut, 0)
                If Not Double.IsNaN(mini) Then bas = mini
                If Not Double.IsNaN(maxi) Then haut = maxi
                If haut <= bas Then haut = bas + 1
                Dim p As Double = If(Interval > 0, Interval, PasRond(haut - bas))
                If Double.IsNaN(mini) Then mini = Math.Floor(Math.Round(bas / p, 9)) * p
                If Double.IsNaN(maxi) Then maxi = Math.Ceiling(Math.Round(haut / p, 9)) * p
            End If
            If Not maxi > mini Then maxi = mini + 1
            pas = Interval
            If Not (pas > 0 AndAlso (maxi - mini) / pas <= 100) Then pas = PasRond(maxi - mini)
        End Sub

        Private Shared Function PasRond(etendue As Double) As Double
            Dim brut As Double = etendue / 6
            Dim p As Double = Math.Pow(10, Math.Floor(Math.Log10(brut)))
            Dim f As Double = brut / p
            Return p * If(f < 1.5, 1, If(f < 3, 2, If(f < 7, 5, 10)))
        End Function

        Friend Function Graduations() As List(Of Double)
            Dim l As New List(Of Double)
            Dim n As Double = Math.Floor((maxi - mini) / pas + 0.000000001)
            If Not (n >= 0 AndAlso n <= 1000) Then Return l
            For i As Integer = 0 To CInt(n)
                l.Add(Math.Round(mini + i * pas, 12))
            Next
            Return l
        End Function

        Friend Function Texte(v As Double) As String
            Return If(String.IsNullOrEmpty(LabelStyle.Format), v.ToString("G10"), v.ToString(LabelStyle.Format))
        End Function
    End Class

    ''' <summary>Common part of the chart's named elements.</summary>
    Public Class ChartElement
        Public Property Name As String = ""
        Friend Graphique As Chart
    End Class

    ''' <summary>Chart collections: Add(element) / Add(name), Clear, indexers by index and by name.</summary>
    Public Class ChartElementCollection(Of T As {ChartElement, New})
        Inherits Collection(Of T)

        Private ReadOnly proprietaire As Chart

        Friend Sub New(graphique As Chart)
            proprietaire = graphique
        End Sub

        Public Overloads Function Add(name As String) As T
            Dim element As New T With {.Name = name}
            Add(element)
            Return element
        End Function

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim element As T = Trouve(name)
                If element Is Nothing Then Throw New ArgumentException("No element named '" & name & "' in the collection.")
                Return element
            End Get
        End Property

        Friend Function Trouve(name As String) As T
            If String.IsNullOrEmpty(name) Then Return Nothing
            Return Me.FirstOrDefault(Function(e) e.Name = name)
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Graphique = proprietaire
            MyBase.InsertItem(index, item)
            proprietaire.Redessine()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Graphique = proprietaire
            MyBase.SetItem(index, item)
            proprietaire.Redessine()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            proprietaire.Redessine()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            proprietaire.Redessine()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public Property Position As New ElementPosition
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property BackColor As Color = Color.Empty
        ''' <summary>
        ''' ShadowColor is stored but never drawn, so no area shadow appears. AlignWithChartArea is
        ''' the only alignment setting this stub acts on: it copies the left edge and width of the
        ''' named area's plot.
        ''' </summary>
        Public Property ShadowColor As Color = Color.Empty
        Public Property AlignWithChartArea As String = ""

        ' Rectangle of the area and of its plot (inside the axes) at the last drawing.
        Friend cadre, trace As RectangleF

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property Color As Color = Color.Empty

        Public Sub New()
            YValues = {0.0}
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly serie As Series

        Friend Sub New(serie As Series)
            Me.serie = serie
        End Sub

        ''' <summary>Adds the point (x, y) and returns its index.</summary>
        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint(xValue, yValue))
            Return Count - 1
        End Function

        ''' <summary>Replaces the points with the pairs (xValue(i), yValues(0)(i)).</summary>
        Public Sub DataBindXY(xValue As IEnumerable, ParamArray yValues As IEnumerable())
            Clear()
            Dim xs As List(Of Object) = xValue.Cast(Of Object)().ToList()
            Dim ys As List(Of Object) = yValues(0).Cast(Of Object)().ToList()
            For i As Integer = 0 To Math.Min(xs.Count, ys.Count) - 1
                Add(New DataPoint(Convert.ToDouble(xs(i)), Convert.ToDouble(ys(i))))
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If serie.Graphique IsNot Nothing Then serie.Graphique.Redessine()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If serie.Graphique IsNot Nothing Then serie.Graphique.Redessine()
        End Sub
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public Property MarkerSize As Integer = 5
        Public Property IsVisibleInLegend As Boolean = True
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        ''' <summary>
        ''' ToolTip, Font, ShadowOffset, CustomProperties and YValuesPerPoint are kept but never
        ''' used when drawing. So no tooltip appears on hover, no shadow or point label is drawn,
        ''' and each point holds only its first Y value.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ShadowOffset As Integer
        Public Property CustomProperties As String = ""
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(name As String)
            Me.New()
            Me.Name = name
        End Sub
    End Class

    Public Class Legend
        Inherits ChartElement
        Public Property Enabled As Boolean = True
        Public Property LegendStyle As LegendStyle = LegendStyle.Row
        ''' <summary>
        ''' Among the legend settings, drawing reads only Enabled, Position, Alignment, BackColor
        ''' and Font. An automatic legend therefore always fills one row along the bottom edge of
        ''' the whole chart, and its font never shrinks to fit. In the library, DockedToChartArea
        ''' with IsDockedInsideChartArea places the legend inside the named area.
        ''' </summary>
        Public Property TableStyle As LegendTableStyle
        Public Property Position As New ElementPosition
        Public Property Docking As Docking = Docking.Bottom
        Public Property DockedToChartArea As String = ""
        Public Property IsDockedInsideChartArea As Boolean = True
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property BackColor As Color = Color.Empty
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property AutoFitMinFontSize As Integer = 7
        Public Property IsTextAutoFit As Boolean = True
        Public Property InterlacedRows As Boolean
        Public Property MaximumAutoSize As Single = 50

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    ''' <summary>A chart title, drawn centred at the top of the chart in its font.</summary>
    Public Class Title
        Inherits ChartElement
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    ''' <summary>A text placed at X, Y (percent of the chart), Width/Height in percent (NaN = fit the text).</summary>
    Public Class Annotation
        Inherits ChartElement
        Public Property X As Double = Double.NaN
        Public Property Y As Double = Double.NaN
        Public Property Width As Double = Double.NaN
        Public Property Height As Double = Double.NaN
        Public Property Text As String = ""
        Public Property ToolTip As String = ""
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property BackColor As Color = Color.Empty
        Public Property LineColor As Color = Color.Black
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ClipToChartArea As String = ""
    End Class

    Public Class RectangleAnnotation
        Inherits Annotation
    End Class

    ''' <summary>The chart control: draws its chart areas, series, annotations and legends.</summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private enInitialisation As Boolean
        ''' <summary>
        ''' When a series has no Color, its colour comes from this fixed list of eight. The
        ''' library's default palette is BrightPastel, so colours left unset differ from the
        ''' library's.
        ''' </summary>
        Private Shared ReadOnly paletteDefaut As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Firebrick,
                                                             Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.DimGray}

        Public ReadOnly Property ChartAreas As ChartElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartElementCollection(Of Series)
        Public ReadOnly Property Legends As ChartElementCollection(Of Legend)
        Public ReadOnly Property Titles As ChartElementCollection(Of Title)
        Public ReadOnly Property Annotations As ChartElementCollection(Of Annotation)
        Public Property PaletteCustomColors As Color() = {}
        ''' <summary>
        ''' BorderSkin, BackSecondaryColor and BorderlineWidth are stored but never drawn. The chart
        ''' gets no frame skin, no gradient and no border line.
        ''' </summary>
        Public Property BorderSkin As New BorderSkin
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BorderlineWidth As Integer = 1

        Public Sub New()
            ChartAreas = New ChartElementCollection(Of ChartArea)(Me)
            Series = New ChartElementCollection(Of Series)(Me)
            Legends = New ChartElementCollection(Of Legend)(Me)
            Titles = New ChartElementCollection(Of Title)(Me)
            Annotations = New ChartElementCollection(Of Annotation)(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            enInitialisation = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            enInitialisation = False
            Invalidate()
        End Sub

        Friend Sub Redessine()
            If Not enInitialisation Then Invalidate()
        End Sub

        ' ------------------------------------------------------------------ drawing

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim zone As Rectangle = ClientRectangle
            If zone.Width < 10 OrElse zone.Height < 10 Then Return

            ' Titles are docked at the top, one under the other.
            Dim haut As Single = zone.Top
            Dim cadresTitre As New Dictionary(Of Title, RectangleF)
            For Each t As Title In Titles
                If String.IsNullOrEmpty(t.Text) Then Continue For
                Dim h As Single = g.MeasureString(t.Text, t.Font, zone.Width).Height + 4
                cadresTitre(t) = New RectangleF(zone.Left, haut, zone.Width, h)
                haut += h
            Next
            ' A legend left in automatic position is docked at the bottom; automatic areas share the rest.
            Dim bas As Single = zone.Bottom
            Dim cadresLegende As New Dictionary(Of Legend, RectangleF)
            For Each l As Legend In Legends
                If l.Enabled AndAlso l.Position.Auto Then
                    Dim h As Single = l.Font.GetHeight(g) + 8
                    bas -= h
                    cadresLegende(l) = New RectangleF(zone.Left, bas, zone.Width, h)
                ElseIf l.Enabled Then
                    cadresLegende(l) = l.Position.EnPixels(zone)
                End If
            Next
            Dim automatiques As List(Of ChartArea) = ChartAreas.Where(Function(a) a.Position.Auto).ToList()
            For Each a As ChartArea In ChartAreas
                If a.Position.Auto Then
                    Dim h As Single = Math.Max(1, bas - haut) / automatiques.Count
                    a.cadre = New RectangleF(zone.Left, haut + automatiques.IndexOf(a) * h, zone.Width, h)
                Else
                    a.cadre = a.Position.EnPixels(zone)
                End If
                Prepare(g, a)
            Next
            For Each a As ChartArea In ChartAreas
                Dim modele As ChartArea = ChartAreas.Trouve(a.AlignWithChartArea)
                If modele IsNot Nothing AndAlso modele IsNot a Then
                    a.trace = New RectangleF(modele.trace.X, a.trace.Y, modele.trace.Width, a.trace.Height)
                End If
            Next
            For Each a As ChartArea In ChartAreas
                DessineZone(g, a)
            Next
            For Each an As Annotation In Annotations
                DessineAnnotation(g, zone, an)
            Next
            For Each l As Legend In cadresLegende.Keys
                DessineLegende(g, l, cadresLegende(l))
            Next
            Using b As New SolidBrush(ForeColor), f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                For Each t As Title In cadresTitre.Keys
                    g.DrawString(t.Text, t.Font, b, cadresTitre(t), f)
                Next
            End Using
        End Sub

        Private Function SeriesDe(a As ChartArea) As List(Of Series)
            Return Series.Where(Function(s) s.ChartArea = a.Name OrElse
                                    (s.ChartArea = "" AndAlso ChartAreas.IndexOf(a) = 0)).ToList()
        End Function

        Private Function CouleurDe(s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Dim palette As Color() = If(PaletteCustomColors IsNot Nothing AndAlso PaletteCustomColors.Length > 0,
                                        PaletteCustomColors, paletteDefaut)
            Return palette(Series.IndexOf(s) Mod palette.Length)
        End Function

        Private Shared Function Fini(v As Double) As Boolean
            Return Not (Double.IsNaN(v) OrElse Double.IsInfinity(v))
        End Function

        ''' <summary>Scales both axes from the series of the area and places the plot inside the axis labels.</summary>
        Private Sub Prepare(g As Graphics, a As ChartArea)
            Dim xs As New List(Of Double), ys As New List(Of Double)
            Dim colonnes As Boolean = False
            Dim largeur As Double = 0
            For Each s As Series In SeriesDe(a)
                Dim pts = s.Points.Where(Function(p) Fini(p.XValue) AndAlso Fini(p.YValues(0))).ToList()
                xs.AddRange(pts.Select(Function(p) p.XValue))
                ys.AddRange(pts.Select(Function(p) p.YValues(0)))
                If s.ChartType = SeriesChartType.Column Then
                    colonnes = True
                    largeur = Math.Max(largeur, EcartMin(pts) / 2)
                End If
            Next
            a.AxisX.Echelle(xs, False, largeur)
            a.AxisY.Echelle(ys, colonnes, 0)

            Dim c As RectangleF = a.cadre
            Dim gauche As Single = 4, dessous As Single = 4, droite As Single = 8
            If a.AxisY.Visible Then
                If a.AxisY.LabelStyle.Enabled Then
                    gauche += a.AxisY.Graduations().Select(Function(v) g.MeasureString(a.AxisY.Texte(v), a.AxisY.LabelStyle.Font).Width).DefaultIfEmpty(0).Max() + 4
                End If
                If a.AxisY.Title <> "" Then gauche += a.AxisY.TitleFont.GetHeight(g) + 2
            End If
            If a.AxisX.Visible Then
                If a.AxisX.LabelStyle.Enabled Then
                    dessous += a.AxisX.LabelStyle.Font.GetHeight(g) + 4
                    droite = Math.Max(droite, g.MeasureString(a.AxisX.Texte(a.AxisX.maxi), a.AxisX.LabelStyle.Font).Width / 2 + 2)
                End If
                If a.AxisX.Title <> "" Then dessous += a.AxisX.TitleFont.GetHeight(g) + 2
            End If
            Dim haut As Single = If(a.AxisY.Visible AndAlso a.AxisY.LabelStyle.Enabled, a.AxisY.LabelStyle.Font.GetHeight(g) / 2, 2)
            a.trace = New RectangleF(c.X + gauche, c.Y + haut, Math.Max(1, c.Width - gauche - droite), Math.Max(1, c.Height - haut - dessous))
        End Sub

        Private Shared Function EcartMin(pts As List(Of DataPoint)) As Double
            Dim x = pts.Select(Function(p) p.XValue).Distinct().OrderBy(Function(v) v).ToList()
            Dim ecart As Double = 1
            If x.Count > 1 Then ecart = Enumerable.Range(1, x.Count - 1).Min(Function(i) x(i) - x(i - 1))
            Return ecart
        End Function

        Private Shared Function Borne(v As Double) As Single
            Return CSng(Math.Max(-100000.0, Math.Min(100000.0, v)))
        End Function

        Private Shared Function EnX(a As ChartArea, x As Double) As Single
            Return Borne(a.trace.Left + (x - a.AxisX.mini) / (a.AxisX.maxi - a.AxisX.mini) * a.trace.Width)
        End Function

        Private Shared Function EnY(a As ChartArea, y As Double) As Single
            Return Borne(a.trace.Bottom - (y - a.AxisY.mini) / (a.AxisY.maxi - a.AxisY.mini) * a.trace.Height)
        End Function

        Private Sub DessineZone(g As Graphics, a As ChartArea)
            Dim t As RectangleF = a.trace
            If Not a.BackColor.IsEmpty Then
                Using b As New SolidBrush(a.BackColor)
                    g.FillRectangle(b, t)
                End Using
            End If
            ' Grid lines
            If a.AxisX.Visible AndAlso a.AxisX.MajorGrid.Enabled Then
                Using p As New Pen(a.AxisX.MajorGrid.LineColor)
                    For Each v As Double In a.AxisX.Graduations()
                        g.DrawLine(p, EnX(a, v), t.Top, EnX(a, v), t.Bottom)
                    Next
                End Using
            End If
            If a.AxisY.Visible AndAlso a.AxisY.MajorGrid.Enabled Then
                Using p As New Pen(a.AxisY.MajorGrid.LineColor)
                    For Each v As Double In a.AxisY.Graduations()
                        g.DrawLine(p, t.Left, EnY(a, v), t.Right, EnY(a, v))
                    Next
                End Using
            End If

            ' Series, clipped to the plot
            Dim clip As Region = g.Clip
            g.SetClip(RectangleF.Inflate(t, 1, 1))
            For Each s As Series In SeriesDe(a)
                DessineSerie(g, a, s)
            Next
            g.Clip = clip

            ' Axis lines, labels and titles
            If a.AxisX.Visible Then
                Using p As New Pen(a.AxisX.LineColor), b As New SolidBrush(ForeColor)
                    g.DrawLine(p, t.Left, t.Bottom, t.Right, t.Bottom)
                    Dim y As Single = t.Bottom + 4
                    For Each v As Double In a.AxisX.Graduations()
                        g.DrawLine(p, EnX(a, v), t.Bottom, EnX(a, v), t.Bottom + 3)
                        If a.AxisX.LabelStyle.Enabled Then
                            Dim texte As String = a.AxisX.Texte(v)
                            Dim w As Single = g.MeasureString(texte, a.AxisX.LabelStyle.Font).Width
                            g.DrawString(texte, a.AxisX.LabelStyle.Font, b, EnX(a, v) - w / 2, y)
                        End If
                    Next
                    If a.AxisX.Title <> "" Then
                        If a.AxisX.LabelStyle.Enabled Then y += a.AxisX.LabelStyle.Font.GetHeight(g) + 2
                        Dim w As Single = g.MeasureString(a.AxisX.Title, a.AxisX.TitleFont).Width
                        g.DrawString(a.AxisX.Title, a.AxisX.TitleFont, b, t.Left + (t.Width - w) / 2, y)
                    End If
                End Using
            End If
            If a.AxisY.Visible Then
                Using p As New Pen(a.AxisY.LineColor), b As New SolidBrush(ForeColor)
                    g.DrawLine(p, t.Left, t.Top, t.Left, t.Bottom)
                    For Each v As Double In a.AxisY.Graduations()
                        g.DrawLine(p, t.Left - 3, EnY(a, v), t.Left, EnY(a, v))
                        If a.AxisY.LabelStyle.Enabled Then
                            Dim texte As String = a.AxisY.Texte(v)
                            Dim taille As SizeF = g.MeasureString(texte, a.AxisY.LabelStyle.Font)
                            g.DrawString(texte, a.AxisY.LabelStyle.Font, b, t.Left - 4 - taille.Width, EnY(a, v) - taille.Height / 2)
                        End If
                    Next
                    If a.AxisY.Title <> "" Then
                        Dim etat As GraphicsState = g.Save()
                        Dim w As Single = g.MeasureString(a.AxisY.Title, a.AxisY.TitleFont).Width
                        g.TranslateTransform(a.cadre.Left + 2, t.Top + (t.Height + w) / 2)
                        g.RotateTransform(-90)
                        g.DrawString(a.AxisY.Title, a.AxisY.TitleFont, b, 0, 0)
                        g.Restore(etat)
                    End If
                End Using
            End If
        End Sub

        Private Sub DessineSerie(g As Graphics, a As ChartArea, s As Series)
            Dim couleur As Color = CouleurDe(s)
            Dim pts = s.Points.Where(Function(p) Fini(p.XValue) AndAlso Fini(p.YValues(0))).ToList()
            Select Case s.ChartType
                ' Each column series is drawn across the full slot at its X. Columns from several
                ' series at the same X therefore overlap, with later series painted over earlier
                ' ones. The library sets them side by side within the slot.
                Case SeriesChartType.Column
                    Dim w As Single = CSng(Math.Max(1, 0.8 * EcartMin(pts) / (a.AxisX.maxi - a.AxisX.mini) * a.trace.Width))
                    Dim zero As Single = EnY(a, Math.Max(a.AxisY.mini, Math.Min(a.AxisY.maxi, 0)))
                    For Each p As DataPoint In pts
                        Dim y As Single = EnY(a, p.YValues(0))
                        Using b As New SolidBrush(If(p.Color.IsEmpty, couleur, p.Color))
                            g.FillRectangle(b, EnX(a, p.XValue) - w / 2, Math.Min(y, zero), w, Math.Abs(zero - y))
                        End Using
                    Next
                Case SeriesChartType.Line
                    If pts.Count > 1 Then
                        Using crayon As New Pen(couleur, Math.Max(1, s.BorderWidth))
                            crayon.DashStyle = TraitDe(s.BorderDashStyle)
                            g.DrawLines(crayon, pts.Select(Function(p) New PointF(EnX(a, p.XValue), EnY(a, p.YValues(0)))).ToArray())
                        End Using
                    End If
                    If s.MarkerStyle <> MarkerStyle.None Then DessineMarques(g, a, s, pts, couleur)
                Case SeriesChartType.Point
                    DessineMarques(g, a, s, pts, couleur)
            End Select
        End Sub

        Private Shared Sub DessineMarques(g As Graphics, a As ChartArea, s As Series, pts As List(Of DataPoint), couleur As Color)
            Dim d As Single = Math.Max(1, s.MarkerSize)
            For Each p As DataPoint In pts
                Using b As New SolidBrush(If(p.Color.IsEmpty, couleur, p.Color))
                    g.FillEllipse(b, EnX(a, p.XValue) - d / 2, EnY(a, p.YValues(0)) - d / 2, d, d)
                End Using
            Next
        End Sub

        Private Shared Function TraitDe(style As ChartDashStyle) As DashStyle
            Select Case style
                Case ChartDashStyle.Dash : Return DashStyle.Dash
                Case ChartDashStyle.Dot : Return DashStyle.Dot
                Case ChartDashStyle.DashDotDot : Return DashStyle.DashDotDot
                Case Else : Return DashStyle.Solid
            End Select
        End Function

        Private Sub DessineAnnotation(g As Graphics, zone As Rectangle, an As Annotation)
            Dim taille As SizeF = g.MeasureString(an.Text, an.Font)
            Dim x As Single = zone.Left + zone.Width * CSng(If(Fini(an.X), an.X, 0)) / 100
            Dim y As Single = zone.Top + zone.Height * CSng(If(Fini(an.Y), an.Y, 0)) / 100
            Dim w As Single = If(Fini(an.Width), zone.Width * CSng(an.Width) / 100, taille.Width + 6)
            Dim h As Single = If(Fini(an.Height), zone.Height * CSng(an.Height) / 100, taille.Height + 4)
            Dim r As New RectangleF(x, y, w, h)
            Dim clip As Region = g.Clip
            Dim zoneClip As ChartArea = ChartAreas.Trouve(an.ClipToChartArea)
            If zoneClip IsNot Nothing Then g.SetClip(zoneClip.trace)
            If Not an.BackColor.IsEmpty Then
                Using b As New SolidBrush(an.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            If Not an.LineColor.IsEmpty AndAlso an.LineColor.A > 0 Then
                Using p As New Pen(an.LineColor)
                    g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                End Using
            End If
            Using b As New SolidBrush(an.ForeColor), f As New StringFormat()
                ' The column is taken from the base-2 logarithm of the flag mod 4, and the row
                ' from the same logarithm integer-divided by 4. For example, MiddleCenter is 32,
                ' whose logarithm is 5, giving column 1 (Center) and row 1 (Center) as
                ' StringAlignment values.
                Dim colonne As Integer = CInt(Math.Log(an.Alignment, 2)) Mod 4    ' Left, Center, Right in each row of ContentAlignment
                Dim ligne As Integer = CInt(Math.Log(an.Alignment, 2)) \ 4       ' Top, Middle, Bottom
                f.Alignment = CType(colonne, StringAlignment)
                f.LineAlignment = CType(ligne, StringAlignment)
                g.DrawString(an.Text, an.Font, b, r, f)
            End Using
            g.Clip = clip
        End Sub

        Private Sub DessineLegende(g As Graphics, l As Legend, r As RectangleF)
            If Not l.BackColor.IsEmpty Then
                Using b As New SolidBrush(l.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            ' Series shown here: those naming this legend, or naming no existing legend when it is the first one.
            Dim entrees As List(Of Series) = Series.Where(Function(s) s.IsVisibleInLegend AndAlso
                (s.Legend = l.Name OrElse (Legends.Trouve(s.Legend) Is Nothing AndAlso Legends.IndexOf(l) = 0))).ToList()
            If entrees.Count = 0 Then Return
            Dim textes As List(Of String) = entrees.Select(Function(s) If(s.LegendText <> "", s.LegendText, s.Name)).ToList()
            Dim largeurs As List(Of Single) = textes.Select(Function(t) 26 + g.MeasureString(t, l.Font).Width + 10).ToList()
            Dim x As Single = r.Left + 2
            If l.Alignment = StringAlignment.Center Then x = r.Left + (r.Width - largeurs.Sum()) / 2
            If l.Alignment = StringAlignment.Far Then x = r.Right - largeurs.Sum() - 2
            Dim milieu As Single = r.Top + r.Height / 2
            Using b As New SolidBrush(ForeColor)
                For i As Integer = 0 To entrees.Count - 1
                    Dim s As Series = entrees(i)
                    Dim couleur As Color = CouleurDe(s)
                    Select Case s.ChartType
                        Case SeriesChartType.Column
                            Using bc As New SolidBrush(couleur)
                                g.FillRectangle(bc, x, milieu - 5, 20, 10)
                            End Using
                        Case SeriesChartType.Line
                            Using crayon As New Pen(couleur, Math.Max(1, s.BorderWidth))
                                crayon.DashStyle = TraitDe(s.BorderDashStyle)
                                g.DrawLine(crayon, x, milieu, x + 20, milieu)
                            End Using
                        Case SeriesChartType.Point
                            Using bc As New SolidBrush(couleur)
                                g.FillEllipse(bc, x + 6, milieu - 4, 8, 8)
                            End Using
                    End Select
                    Dim taille As SizeF = g.MeasureString(textes(i), l.Font)
                    g.DrawString(textes(i), l.Font, b, x + 26, milieu - taille.Height / 2)
                    x += largeurs(i)
                Next
            End Using
        End Sub
    End Class

End Namespace
