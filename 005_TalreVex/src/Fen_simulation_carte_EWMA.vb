''' <summary>
''' Shows, for one of two series, three stacked charts of the same samples: individual values, EWMA
''' values and moving ranges. It also fills a grid with the numbers for a window of up to 17
''' samples. A scrollbar moves that window. The option buttons pick the series. Both set the shared
''' index, target and sigma, then repaint. image_Paint does all the drawing and writes the window's
''' values into the grid cells, so ecrit_tableau must have built the grid before the first repaint.
''' Position_curseur is the first sample of the window and is shared with the grid, the scrollbar
''' and the drawing loop.
''' </summary>
Public Class Fen_simulation_carte_EWMA
    ''' <summary>
    ''' Series picked by the option buttons, 1 or 2; Tab_X and Tab_S are read at this number plus
    ''' one.
    ''' </summary>
    Dim NumSelect As Int16
    ''' <summary>
    ''' Index into CarteEWMA of the series that is drawn; it is 0 until Load or an option sets it,
    ''' and image_Paint draws nothing while it is 0.
    ''' </summary>
    Dim numcote As Int16
    ''' <summary>
    ''' Target and sigma of the chosen series; together they set the centre line, the limits and the
    ''' pixel scale of all three charts.
    ''' </summary>
    Dim cible As Double
    Dim sigma As Double

    ''' <summary>
    ''' Moves the window to the released scroll value and reloads target and sigma for the current
    ''' series before repainting.
    ''' </summary>
    Private Sub Defil_Change(newScrollValue As Integer)
        Position_curseur = newScrollValue
        numcote = NumSelect
        Cible = Tab_X(numselect + 1)
        Sigma = Tab_S(numselect + 1)

        Image.Refresh()
    End Sub
    ''' <summary>
    ''' The grid is built first, then series 1 is chosen, so the paint that follows has cells to
    ''' write into.
    ''' </summary>
    Private Sub EWMA_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ecrit_tableau()
        numselect = 1 : numcote = 1
        Cible = Tab_X(2)
        Sigma = Tab_S(2)
        Image.Refresh()
    End Sub

    ''' <summary>
    ''' Builds a 6 x 18 grid: a 40-pixel label column plus 17 sample columns. It then sets the
    ''' window so it ends on the last sample and sets the scrollbar range to match.
    ''' </summary>
    Public Sub ecrit_tableau()
        Dim la_police As New Font("Arial", 8)
        Dim la_police2 As New Font("Arial", 6)
        Dim i, j As Int16
        Dim largeur As Int16
        With Don1
            .Redim(6, 18)
            largeur = Don1.Width
        End With

        For i = 0 To 5
            Don1(i, 0) = New SourceGrid.Cells.RowHeader("")
            Don1(i, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleLeft
            Don1.Rows(i).Height = 15
        Next i

        Don1(0, 0).Value = "N°"
        Don1(1, 0).Value = "Xi"
        Don1(3, 0).Value = "Mi"
        Don1(4, 0).Value = "R"
        Don1(5, 0).Value = "Jo"

        Don1.Columns(0).Width = 40

        For i = 1 To 17
            Don1(0, i) = New SourceGrid.Cells.ColumnHeader("")
            Don1(0, i).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
            Don1(0, i).View.Font = la_police2
        Next

        For i = 1 To 5
            For j = 1 To 17
                ' The width left after the label column is shared over 17 columns, e.g. a width of
                ' 720 gives (679 / 17) - 1 ≈ 38.9, stored as 39 in the Int16 width.
                Don1.Columns(j).Width = ((largeur - 41) / 17) - 1
                Don1(i, j) = New SourceGrid.Cells.Cell
                Don1(i, j).Value = ""
                Yellow.Font = la_police
                Don1(i, j).View = Yellow
            Next j
        Next i

        For i = 0 To 5
            For j = 1 To 17
                Don1(i, j).Value = ""
            Next
        Next

        ' Curseur de défilement

        Position_curseur = Nb_ds_ewma - 16
        ' The window runs from Position_curseur to Position_curseur + 16, so with 30 samples it
        ' starts at 14; with 17 or fewer samples it starts at 1.
        If Position_curseur < 1 Then Position_curseur = 1

        ' Setting the maximum to the start of the last window stops the scrollbar from going past
        ' the final sample.
        Defil.Maximum = Position_curseur
        Defil.Value = Position_curseur
    End Sub

    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' Unchecking a button also raises this event, so only the button that became checked
        ' switches the series.
        If eventSender.Checked Then
            NumSelect = 1 : numcote = 1
            cible = tab_x(2)
            Sigma = Tab_S(2)
            Image.Refresh()
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If eventSender.Checked Then
            NumSelect = 2 : numcote = 2
            cible = Tab_X(3)
            Sigma = Tab_S(3)
            Image.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the user releases the scrollbar, so the grid and charts are redrawn once per
    ''' move rather than at every step of a drag.
    ''' </summary>
    Private Sub Defil_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Defil.Scroll
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                Defil_Change(eventArgs.NewValue)
        End Select
    End Sub

    ''' <summary>
    ''' Draws the three charts top to bottom, each HauteurCarte high, with green bands between the
    ''' limits and a dotted red centre line. It then plots the samples in the window and writes
    ''' their values into the grid.
    ''' </summary>
    Private Sub image_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Image.Paint
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim la_police As New Font("Arial", 10)
        Dim la_police2 As New Font("Arial", 9)
        Dim la_police3 As New Font("Arial", 12, FontStyle.Bold)
        Dim campinceau As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(Color.Black)
        Dim campinceau2 As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(Color.Red)
        Dim campinceau3 As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(Color.Blue)
        Dim structureau As System.Drawing.StringFormat = New StringFormat()
        Dim structureau2 As System.Drawing.StringFormat = New StringFormat()
        Dim bleu As SolidBrush = New SolidBrush(Color.Black)
        Dim rouge As SolidBrush = New SolidBrush(Color.Red)
        Dim vert As SolidBrush = New SolidBrush(Color.LightGreen)
        Dim orange2 As SolidBrush = New SolidBrush(Color.OrangeRed)
        Dim orange As SolidBrush = New SolidBrush(Color.Orange)
        Dim beige As SolidBrush = New SolidBrush(Color.LightYellow)
        Dim bleu_fonce As SolidBrush = New SolidBrush(Color.Blue)
        Dim rose As SolidBrush = New SolidBrush(Color.Magenta)
        Dim pink As SolidBrush = New SolidBrush(Color.Bisque)
        Dim my_pen As Pen = New Pen(Color.Blue)
        Dim my_pen2 As Pen = New Pen(Color.Green)
        Dim my_pen3 As Pen = New Pen(Color.Red)
        Dim pen_jaune As Pen = New Pen(Color.Red)
        Dim pen_noir As Pen = New Pen(Color.Black)
        Dim w As Integer
        Dim h As Integer

        Dim Mx, My, a2, a3, Ry, Py, x3 As Integer
        Dim Px, Rx, Rx3, X, Y, R1, R3, R5, y_point_sq, y_point_df, y_point_r As Int16
        Dim limite As Double
        Dim coef2 As Double
        Dim lim_df As Double
        Dim coef4 As Double
        Dim lim_r As Double

        w = Image.Width
        h = Image.Height

        ' The fonts, brushes and pens are released on this early exit as well as at the end.
        If numcote = 0 Then Liberer(la_police, la_police2, la_police3, campinceau, campinceau2, campinceau3, structureau, structureau2, bleu, rouge, vert, orange2, orange, beige, bleu_fonce, rose, pink, my_pen, my_pen2, my_pen3, pen_jaune, pen_noir) : Exit Sub

        Don1.Refresh()

        ' rectangle 1

        Dim premiere_colonne As Int32 = 50
        Dim premiere_ligne As Int32 = 5

        ' Each chart gets a third of the height minus 10 pixels, e.g. h = 330 gives 100, with the
        ' charts starting at y = 5, 115 and 225.
        Dim HauteurCarte As Int32 = (h / 3) - 10

        g.FillRectangle(orange, premiere_colonne, premiere_ligne, w - 52, HauteurCarte)

        premiere_colonne = 50
        premiere_ligne = 5 + HauteurCarte + 10

        g.FillRectangle(orange, premiere_colonne, premiere_ligne, w - 52, HauteurCarte)

        'rectangle intermediaire

        premiere_colonne = 50
        premiere_ligne = 5 + (HauteurCarte * 2) + 20

        g.FillRectangle(orange, premiere_colonne, premiere_ligne, w - 52, HauteurCarte)

        ' titre carte
        premiere_colonne = (w / 2) - 50
        premiere_ligne = 10

        Dim Titre As String

        Titre = "Carte aux valeurs individuelles"

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, premiere_ligne, w, 15), structureau)

        ' limites de la carte

        limite = Fix(((h / 3) - 10) / (10 * sigma))

        premiere_colonne = 50

        ' limite is pixels per unit, chosen so that ±3 sigma spans about six tenths of the chart.
        ' For example, sigma 0.5 and height 100 give limite 20, and the band runs from y 25 to y
        ' 85 around the centre at 55.
        premiere_ligne = 5 + HauteurCarte / 2 - (3 * sigma * limite)

        Mx = 6 * sigma * limite

        g.FillRectangle(vert, premiere_colonne, premiere_ligne, w - 52, Mx)

        ' ligne cible

        pen_jaune.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        pen_jaune.Width = 2

        premiere_colonne = 50
        Mx = 5 + HauteurCarte / 2
        premiere_ligne = w - 2
        My = 5 + HauteurCarte / 2

        g.DrawLine(pen_jaune, premiere_colonne, Mx, premiere_ligne, My)

        ' légende graduation y
        Titre = Format(cible, "0.000")

        premiere_colonne = 2
        ' Each label box is shifted up 5 pixels to straddle its line. Screen y grows downward, so
        ' target - 3 sigma is placed below the centre and target + 3 sigma above it.
        Mx = Mx - 5

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        Titre = Format(cible - (3 * sigma), "0.000")

        premiere_colonne = 2
        Mx = Mx + (3 * sigma * limite)

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        Titre = Format(cible + (3 * sigma), "0.000")

        premiere_colonne = 2
        Mx = Mx - (6 * sigma * limite)

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)


        ' titre rectangle 2
        premiere_colonne = (w / 2) - 10
        premiere_ligne = HauteurCarte + 15

        Titre = "Carte EWMA"

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, premiere_ligne, w, 15), structureau)

        ' Limites de contrôle

        coef2 = 3 * sigma * Math.Sqrt(lambda / (2 - lambda))
        ' The EWMA limits are target ± 3 sigma √(λ/(2−λ)). lim_df scales the band to about 0.6 of
        ' the chart, e.g. λ 0.2 and sigma 0.5 give coef2 0.5 and lim_df 60, so the band is 60
        ' pixels high.
        lim_df = Fix(((h / 3) - 10) / (3.333333 * coef2))

        premiere_colonne = 50

        premiere_ligne = 15 + HauteurCarte + (HauteurCarte / 2) - (coef2 * lim_df)

        a2 = 2 * coef2 * lim_df

        g.FillRectangle(vert, premiere_colonne, premiere_ligne, w - 52, a2)

        premiere_colonne = 50
        Mx = 15 + HauteurCarte + (HauteurCarte / 2)
        premiere_ligne = w - 2
        My = 15 + HauteurCarte + (HauteurCarte / 2)

        g.DrawLine(pen_jaune, premiere_colonne, Mx, premiere_ligne, My)

        ' légende graduation
        Titre = Format(cible, "0.000")

        premiere_colonne = 2
        Mx = Mx - 5

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        Titre = Format(cible - coef2, "0.000")

        premiere_colonne = 2
        Mx = Mx + (coef2 * lim_df)

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        Titre = Format(cible + coef2, "0.000")

        premiere_colonne = 2
        Mx = Mx - (2 * coef2 * lim_df)

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        ' Titre rectangle 3

        premiere_colonne = (w / 2) - 20
        premiere_ligne = (HauteurCarte * 2) + 30
        Titre = "Etendues glissantes"

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, premiere_ligne, w, 15), structureau)

        ' limites de contrôle

        coef4 = 3.686 * sigma
        ' The moving-range chart has zero on its bottom edge. The upper limit is 3.686 sigma and
        ' the centre line is 1.128 sigma. Sigma 0.5 and height 100 give lim_r 40, so the band is
        ' about 74 pixels high.
        lim_r = Fix((HauteurCarte) / (sigma * 5))

        premiere_colonne = 50

        premiere_ligne = 5 + (HauteurCarte * 2) + 20 + HauteurCarte - (coef4 * lim_r)

        Ry = coef4 * lim_r

        g.FillRectangle(vert, premiere_colonne, premiere_ligne, w - 52, Ry)

        premiere_colonne = 50
        Mx = 5 + (HauteurCarte * 2) + 20 + HauteurCarte - (Sigma * 1.128 * lim_r)
        premiere_ligne = w - 2
        My = 5 + (HauteurCarte * 2) + 20 + HauteurCarte - (Sigma * 1.128 * lim_r)

        g.DrawLine(pen_jaune, premiere_colonne, Mx, premiere_ligne, My)

        ' légende graduation
        Titre = Format(Sigma * 1.128, "0.000")

        premiere_colonne = 2
        Mx = Mx - 5

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        Titre = Format(coef4, "0.000")

        premiere_colonne = 2
        Mx = 5 + (HauteurCarte * 2) + 20 + HauteurCarte - (coef4 * lim_r) - 5

        g.DrawString(Titre, la_police2, campinceau, New Rectangle(premiere_colonne, Mx, 40, 15), structureau)

        a3 = 0
        Py = 0
        y_point_sq = 0
        y_point_r = 0

        ' With more than 17 samples, 17 are drawn from the window start; otherwise all samples up
        ' to Nb_ds_ewma are drawn.
        If nb_ds_ewma > 17 Then
            Rx3 = (Position_curseur + 16)
        Else
            Rx3 = nb_ds_ewma
        End If

        For Rx = Position_curseur To Rx3
            ' Maps sample Rx to grid column 1 to 17 of the window.
            R3 = Rx + 1 - Position_curseur
            Don1(0, R3).Value = CStr(CarteEWMA(numcote).NumPiece(Rx))
            Don1(1, R3).Value = Format(CarteEWMA(numcote).X(Rx), "0.00")
            Don1(3, R3).Value = Format(CarteEWMA(numcote).M(Rx), "0.00")
            ' A range is shown only for samples flagged by CalcRi; other samples leave the R cell
            ' empty and get no range point.
            If CarteEWMA(numcote).CalcRi(Rx) = True Then
                Don1(4, R3).Value = Format(CarteEWMA(numcote).R(Rx), "0.00")
            Else
                Don1(4, R3).Value = ""
            End If
            Don1(5, R3).Value = CarteEWMA(numcote).Intervention(Rx)

            ' The offset from target is turned into pixels, clamped to half the chart and then
            ' moved onto the chart centre. For example, target 10, value 10.5 and limite 20 give
            ' -10, which is drawn at y 45, above the centre at 55.
            X = Int((cible - CarteEWMA(numcote).X(Rx)) * limite)
            If X > ((HauteurCarte / 2)) Then X = (HauteurCarte / 2)
            If X < -((HauteurCarte) / 2) Then X = -(HauteurCarte / 2)

            X = X + 5 + HauteurCarte / 2

            ' Samples are spaced w/18 apart, starting 5 pixels inside the chart's left edge at 50.
            Px = 55 + (w / 18) * (Rx - Position_curseur)

            g.FillEllipse(bleu_fonce, Px - 3, X - 3, 6, 6) 'point
            x3 = Px - (w / 18)
            ' a3 starts at 0 and plotted y values are always positive, so no line is drawn before
            ' the first point.
            If a3 > 0 Then g.DrawLine(my_pen, x3, a3, Px, X) ' ligne

            a3 = X

            ' Carte EWMA par moyennes

            Y = Int((cible - CarteEWMA(numcote).M(Rx)) * lim_df)
            If Y > ((HauteurCarte / 2)) Then Y = (HauteurCarte / 2)
            If Y < -((HauteurCarte) / 2) Then Y = -(HauteurCarte / 2)

            ' The same clamping is used, then the point is moved onto the centre of the second
            ' chart, which starts HauteurCarte + 10 below the first.
            Y = Y + 5 + HauteurCarte + 10 + HauteurCarte / 2

            g.FillEllipse(bleu_fonce, Px - 3, Y - 3, 6, 6) 'point
            If y_point_df > 0 Then g.DrawLine(my_pen, x3, y_point_df, Px, Y) ' ligne
            y_point_df = Y

            ' Carte des étendues glissantes

            R1 = Int(CarteEWMA(numcote).R(Rx) * lim_r)
            ' Ranges are drawn upward from the bottom edge of the third chart at 5 +
            ' 3·HauteurCarte + 20 and are capped at the chart height.
            If R1 > HauteurCarte Then R1 = HauteurCarte
            R5 = 5 + (3 * HauteurCarte) + 20 - R1

            If CarteEWMA(numcote).CalcRi(Rx) = True Then g.FillEllipse(bleu_fonce, Px - 3, R5 - 3, 6, 6) 'point

            ' A segment joins two ranges only when both the current and the previous sample have a
            ' computed range.
            If y_point_sq > 0 AndAlso (CarteEWMA(numcote).CalcRi(Rx) = True And CarteEWMA(numcote).CalcRi(Rx - 1)) Then g.DrawLine(my_pen, x3, y_point_sq, Px, R5) ' ligne
            y_point_sq = R5


        Next Rx
        ' All the GDI objects created for this paint are released once drawing ends.
        Liberer(la_police, la_police2, la_police3, campinceau, campinceau2, campinceau3, structureau, structureau2, bleu, rouge, vert, orange2, orange, beige, bleu_fonce, rose, pink, my_pen, my_pen2, my_pen3, pen_jaune, pen_noir)
    End Sub

    ''' <summary>
    ''' Disposes each object passed, in order; the paint handler passes every font, brush, pen and
    ''' string format it creates.
    ''' </summary>
    Private Shared Sub Liberer(ByVal ParamArray objets() As IDisposable)
        For Each o As IDisposable In objets
            o.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Moves the window to the last samples and rebuilds the grid and charts, for use after the
    ''' sample count changes.
    ''' </summary>
    Public Sub EWMA_init()
        Position_curseur = Nb_ds_ewma - 16
        If Position_curseur < 1 Then Position_curseur = 1

        Defil.Maximum = Position_curseur
        Defil.Value = Position_curseur

        ecrit_tableau()
        Don1.Refresh()
        Image.Refresh()
    End Sub

End Class
