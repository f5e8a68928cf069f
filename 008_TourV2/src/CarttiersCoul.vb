' Shows control charts for one of three dimensions, chosen with OptionDiam, OptionLong or
' OptionCirc (Numcote 1, 2 or 3). The chart covers the sampled parts: a grid of sample numbers,
' medians, means, ranges and adjustment marks sits above a painted chart of individual values,
' means or medians, and ranges. Each activation rebuilds the grid and scrolls to the last 17
' samples. The option buttons and the scrollbar only update the shared Numcote and
' Position_curseur and then repaint. All computation happens in the Paint handler, which sets the
' pixel scales used by YC and YC1, draws zones and limits, and fills grid values and colours
' column by column.
Option Strict Off
Option Explicit On
Friend Class CarttiersCoul
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Pixels per data unit on the main chart. It is recomputed by every paint before any YC call,
	''' so YC results match the scale of the latest paint.
	''' </summary>
	Dim Unité As Double
	''' <summary>
	''' Pixels per range unit on the lower range chart, also set during paint before YC1 is used.
	''' </summary>
	Dim UnitéR As Double


    Private Sub Command3D1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Shared by the scrollbar and reachable only through Defil_Scroll. It stores the first visible
    ''' sample, then repaints with Numcote taken from whichever option button is checked. If none is
    ''' checked, nothing is redrawn.
    ''' </summary>
    Private Sub Defil_Change(ByVal newScrollValue As Integer)
        Position_curseur = newScrollValue
        If OptionDiam.Checked Then
            Numcote = 1
            dessin_carte.Refresh()
        End If
        If OptionLong.Checked Then
            Numcote = 2
            dessin_carte.Refresh()
        End If
        If OptionCirc.Checked Then
            Numcote = 3
            dessin_carte.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Each option handler acts only on the button becoming checked. This way the button being
    ''' unchecked at the same moment does not repaint a second time with a stale Numcote.
    ''' </summary>
    Private Sub Optioncirc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionCirc.CheckedChanged
        Dim newValue As Boolean = CType(eventSender.Checked, Boolean)
        If newValue Then
            Numcote = 3
            dessin_carte.Refresh()
        End If
    End Sub

    Private Sub Optiondiam_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionDiam.CheckedChanged
        Dim newValue As Boolean = CType(eventSender.Checked, Boolean)
        If newValue Then
            Numcote = 1
            dessin_carte.Refresh()
        End If
    End Sub

    Private Sub Optionlong_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionLong.CheckedChanged
        Dim newValue As Boolean = CType(eventSender.Checked, Boolean)
        If newValue Then
            Numcote = 2
            dessin_carte.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' Converts a data value to a pixel row: Y0 is the pixel row of value 0, and larger values
    ''' rise. For example, Y0 = 97, X = 20 and Unité = 3.75 give 97 - 75 = 22. Int floors the
    ''' result, so fractional pixels always round upward on screen.
    ''' </summary>
    Public Function YC(ByRef Y0 As Object, ByRef X As Object) As Integer
        YC = Int(Y0 - X * Unité)
    End Function
    ''' <summary>
    ''' Same conversion as YC but with the range chart scale. Y0 is the bottom edge of the range
    ''' zone, where a range of 0 sits.
    ''' </summary>
    Public Function YC1(ByRef Y0 As Object, ByRef X As Object) As Integer
        YC1 = Int(Y0 - X * UnitéR)
    End Function
    ''' <summary>
    ''' Reacts only when scrolling ends, so dragging the thumb does not repaint on every
    ''' intermediate position.
    ''' </summary>
    Private Sub Defil_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Defil.Scroll
        Dim newScrollValue As Integer
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                newScrollValue = eventArgs.NewValue
                Defil_Change(newScrollValue)
        End Select
    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, so the grid is rebuilt each time it is shown again;
    ''' also on Load, since under Mono the chart may paint before the form is activated.
    ''' </summary>
    Private Sub CarttiersCoul_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Load
        ecrit_tableau()

        don.Refresh()
        ' The grid was just cleared: when the chosen dimension is already checked, no CheckedChanged redraws it.
        dessin_carte.Refresh()

    End Sub
    ''' <summary>
    ''' Rebuilds the data grid from scratch: sets the title from TypedeCarte, creates header and
    ''' data cells, clears all values, and resets the scroll window so the last samples are shown.
    ''' The grid values themselves are written later by the Paint handler.
    ''' </summary>
    Sub ecrit_tableau()
        Dim I, J, taill As Short
        Dim ColHeaders As SourceGrid.Cells.ColumnHeader
        Dim RowHeaders As SourceGrid.Cells.RowHeader
        Dim MyCell As SourceGrid.Cells.Cell

        Select Case TypedeCarte
            Case "Moy_couleur"
                Text = "Cartes de contrôle Moyennes/Etendues"
            Case "Mediane"
                Text = "Cartes de contrôle Médianes/Etendues"
            Case "Tiers"
                Text = "Cartes de contrôle au tiers central"
        End Select

        ' 5 rows (header, median, mean, range, adjustment) by 18 columns: one header column plus
        ' 17 sample columns, matching the 17 columns drawn on the chart.
        don.Redim(5, 18)
        taill = don.Width
        For I = 0 To 4
            RowHeaders = New SourceGrid.Cells.RowHeader("")
            don(I, 0) = RowHeaders
            don(I, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleLeft
            don.Rows(I).Height = 15

        Next I

        don(0, 0).Value = "N°"
        don(1, 0).Value = "Med"
        don(2, 0).Value = "Moy"
        don(3, 0).Value = "R"
        don(4, 0).Value = "Regl"

        don.Columns.Item(0).Width = 40
        For J = 1 To 17
            ColHeaders = New SourceGrid.Cells.ColumnHeader("")
            don(0, J) = ColHeaders
            don(0, J).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        Next J
        For I = 1 To 4

            For J = 1 To 17

                ' Splits the grid width left after the 40-pixel header column evenly across the 17
                ' sample columns. The extra 1 is taken off so the columns fit inside the grid.
                don.Columns(J).Width = (taill - 41) / 17 - 1
                MyCell = New SourceGrid.Cells.Cell()
                don(I, J) = MyCell
                don(I, J).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                don(I, J).Value = ""
            Next J
        Next I
        don(3, 2).View.BackColor = System.Drawing.Color.LightSeaGreen
        don(0, 0).View.Font = New Font("Microsoft Sans Serif", 9)
        don(0, 1).View.Font = New Font("Microsoft Sans Serif", 9)
        don(3, 2).View.Font = New Font("Microsoft Sans Serif", 9)
        ' Starts at row 0, so the sample-number headers are cleared as well; the Paint handler
        ' refills them for the visible window.
        For I = 0 To 4
            For J = 1 To 17
                don(I, J).Value = ""
            Next J
        Next I
        ' Puts the window on the last 17 samples. For example, nb_echant = 30 gives a first
        ' visible sample of 14, showing 14 to 30; values below 1 are raised to 1 at paint time.
        Position_curseur = nb_echant - 16
        ' A scrollbar's highest reachable Value is Maximum - LargeChange + 1. Setting Maximum to 1
        ' + LargeChange - 1 limits the position to 1 when there are no more than 17 samples.
        Defil.Maximum = 1 + Defil.LargeChange - 1

        If Position_curseur > 1 Then
            ' With 30 samples, Maximum becomes 14 + LargeChange - 1, so the furthest scroll
            ' position is 14, the same start computed above.
            Defil.Maximum = nb_echant - 16 + Defil.LargeChange - 1
        End If
        ' Checking a button fires its CheckedChanged handler only if its state actually changes. A
        ' Numcote of 0 falls back to the first dimension, whose handler then sets Numcote to 1.
        Select Case Numcote
            Case 0, 1

                OptionDiam.Checked = True
            Case 2

                OptionLong.Checked = True
            Case 3

                OptionCirc.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Recomputes everything on each paint. It draws a top zone and a bottom zone (one zone for
    ''' Shainin), sets the value scale for the chosen dimension, and draws the tolerance band,
    ''' centre and adjustment lines. It then walks the visible samples, plotting points and lines
    ''' and writing median, mean, range and adjustment marks into the grid.
    ''' </summary>
    Private Sub dessin_carte_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dessin_carte.Paint
        Dim Zone_de_dessin As Graphics = e.Graphics
        Dim tahoma10 As Font = New Font("Arial", 10)
        Dim tahoma8 As Font = New Font("Arial", 8)
        Dim tahomaG As Font = New Font("Arial", 12, FontStyle.Bold)
        Dim Black As SolidBrush = New SolidBrush(Color.Black)
        Dim Rouge As SolidBrush = New SolidBrush(Color.Red)
        Dim Vert As SolidBrush = New SolidBrush(Color.LightGreen)
        Dim Orangered As SolidBrush = New SolidBrush(Color.OrangeRed)
        Dim Orange As SolidBrush = New SolidBrush(Color.Orange)
        Dim BSeth As SolidBrush = New SolidBrush(Color.Blue)
        Dim Magenta As SolidBrush = New SolidBrush(Color.Magenta)
        Dim Bei As SolidBrush = New SolidBrush(Color.Bisque)
        Dim format As StringFormat = New StringFormat
        Dim formatD As StringFormat = New StringFormat
        Dim CroixPen As Pen = New Pen(Color.Blue)
        Dim Carrepen As Pen = New Pen(Color.Blue)
        Dim encaastrait As Pen = New Pen(Color.Green)
        Dim moyennePen As Pen = New Pen(Color.Red)
        Dim etenduePen As Pen = New Pen(Color.OrangeRed)
        Dim DefautdrapeauPen As Pen = New Pen(Color.Red)
        Dim Limitepen As Pen = New Pen(Color.Black)
        Dim etenduePenmagenta As Pen = New Pen(Color.Magenta)

        Dim T, Y, HautZone As Short
        Dim k, Limi, ValeurCopie As Short
        Dim largeur As Integer = dessin_carte.Width
        Dim hauteur As Integer = dessin_carte.Height
        Dim texte As String
        Dim ReglagePen As Pen = New Pen(Color.Blue)
        ReglagePen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        DefautdrapeauPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        DefautdrapeauPen.Width = 2
        etenduePenmagenta.Width = 2
        Dim derniere, OrigineR, YPoint, X, J, I, c, Rmoy As Integer
        Dim ecartx As Integer = 0
        Dim eTT As Double = 0
        Dim ecartRn As Double = 0
        Dim temp As Object
        Dim Centre As Integer = 0
        Dim YM(3) As Double
        Dim tabValX(6) As Double
        Dim tabMoy(100), TabMoyDer(100), TabEtenduee(100), tabEtenduerelle(100), tabMed(100) As Object
        Dim taill, kk As Short

        Select Case TypedeCarte
            Case "Moy_couleur", "Mediane", "Tiers"
                T = 50
                Y = 2
                ' Conversions to Short round the Double results of /, allowed because Option
                ' Strict is off. The top zone takes two thirds of the height and the range zone
                ' the last third.
                HautZone = 2 * (hauteur / 3) - 10
                Zone_de_dessin.FillRectangle(Orangered, T, Y, largeur - 52, HautZone)

                Zone_de_dessin.DrawRectangle(Limitepen, T, Y, largeur - 52, HautZone)

                T = 50
                Y = 6 + HautZone
                HautZone = hauteur / 3
                Zone_de_dessin.FillRectangle(Orangered, T, Y, largeur - 52, HautZone)
                Zone_de_dessin.DrawRectangle(Limitepen, T, Y, largeur - 52, HautZone)
            Case "Shainin"
                T = 50
                Y = 2
                HautZone = hauteur - 10
                Zone_de_dessin.FillRectangle(Orangered, T, Y, largeur - 52, HautZone)
                Zone_de_dessin.DrawRectangle(Limitepen, T, Y, largeur - 52, HautZone)
        End Select
        ' Zone de réglage ou de dessin des tolérances
        Select Case TypedeCarte
            Case "Moy_couleur", "Mediane", "Tiers"
                T = 50
                Y = 22
                HautZone = 2 * (hauteur / 3) - 50
                Zone_de_dessin.FillRectangle(Orange, T, Y, largeur - 52, HautZone)
                Zone_de_dessin.DrawRectangle(Limitepen, T, Y, largeur - 52, HautZone)
            Case "Shainin"
                T = 50
                Y = 22
                HautZone = hauteur - 50
                Zone_de_dessin.FillRectangle(Orange, T, Y, largeur - 52, HautZone)
                Zone_de_dessin.DrawRectangle(Limitepen, T, Y, largeur - 52, HautZone)
        End Select
        ' Only YM(3) is ever set, so Centre stays 0 for dimensions 1 and 2. That is why their
        ' scales run symmetrically from -k to k.
        YM(3) = 10 + Tab_S(Numcote) / Cm * 0.1
        Select Case TypedeCarte
            Case "Moy_couleur"
                ' eTT is the half-width of the band around the centre: a sample-size factor from
                ' A2 and d2 times Tab_S(Numcote) / Cm, plus half the widening for this dimension.
                ' Mediane uses A2T in place of A2.
                eTT = A2(Taille_ech) * d2(Taille_ech) * (Tab_S(Numcote) / Cm) + 0.5 * Elargissement(Numcote)
            Case "Mediane"
                eTT = A2T(Taille_ech) * d2(Taille_ech) * (Tab_S(Numcote) / Cm) + 0.5 * Elargissement(Numcote)

            Case "Tiers"
                If Numcote < 3 Then
                    ' For Tiers on dimensions 1 and 2, the half-width is a sixth of Tab_T rather
                    ' than the statistical formula.
                    eTT = Tab_T(Numcote) / 6
                Else
                    eTT = A2(Taille_ech) * d2(Taille_ech) * (Tab_S(Numcote) / Cm) + 0.5 * Elargissement(Numcote)
                End If
        End Select

        ' Average range line from d2 times Tab_S / Cm. Assigning it to an Integer rounds it, so
        ' its label always ends in .0.
        Rmoy = Tab_S(Numcote) * d2(Taille_ech) / Cm
        ' Upper limit of the range chart (D4 times the average range); it is also the threshold
        ' for colouring range cells.
        ecartRn = D4(Taille_ech) * (Tab_S(Numcote) * d2(Taille_ech) / Cm)

        If TypedeCarte <> "Shainin" Then
            T = 50
            Y = 6 + 2 * (hauteur / 3) - 10 + 0.4 * (hauteur / 3)
            HautZone = hauteur / 3 * 0.6

            Zone_de_dessin.FillRectangle(Vert, T, Y, largeur - 52, HautZone)
            Zone_de_dessin.DrawRectangle(Limitepen, T, Y, largeur - 52, HautZone)
        End If
        ' The range chart maps 0 to the bottom of the green zone and ecartRn to its top. If
        ' hauteur = 300, HautZone is 60 and ecartRn = 4 gives 15 pixels per unit. For Shainin, no
        ' range zone is drawn and these values go unused.
        UnitéR = HautZone / ecartRn
        OrigineR = Y + HautZone

        Select Case Numcote
            Case 1
                ' The scale fits -20..20 into the orange zone. With hauteur = 300: Unité = 75 / 20
                ' = 3.75 and ecartx = 97, so 20 maps to row 22 (top of the orange zone) and -20
                ' maps to 172 (its bottom).
                Unité = (hauteur / 3 - 25) / 20
                k = 20
                Limi = -20
                ecartx = 2 + hauteur / 3 - 5
            Case 2
                Unité = (hauteur / 3 - 25) / 30
                k = 30
                Limi = -30
                ecartx = 2 + hauteur / 3 - 5

            Case 3
                ' Dimension 3 uses 0..50 over the whole orange zone. With hauteur = 300: Unité =
                ' 150 / 50 = 3 and ecartx = 172, so 0 sits at the bottom and 50 at row 22.
                Unité = (2 * (hauteur / 3) - 50) / 50
                k = 50
                Limi = 0
                ecartx = 22 + 2 * (hauteur / 3) - 50
        End Select

        Centre = YM(Numcote)

        If TypedeCarte = "Shainin" Then
            ' Shainin replaces the statistical band with half the scale span (10, 15 or 25). Its
            ' scales use half the height, because there is a single full-height zone.
            eTT = (k / 2)

            Select Case Numcote
                Case 1
                    Unité = (hauteur / 2 - 25) / 20
                    k = 20
                    Limi = -20
                    ecartx = 2 + hauteur / 2 - 5

                Case 2
                    Unité = (hauteur / 2 - 25) / 30
                    k = 30
                    Limi = -30
                    ecartx = 2 + hauteur / 2 - 5

                Case 3
                    Unité = (2 * (hauteur / 2) - 50) / 50
                    k = 50
                    Limi = 0
                    ecartx = 22 + 2 * (hauteur / 2) - 50
            End Select
        End If


        YPoint = YC(ecartx, Centre + eTT)
        Y = YC(ecartx, Centre - eTT)
        ' On dimension 3 the scale starts at 0, so a band edge below 0 is clipped to the bottom of
        ' the scale.
        If Numcote = 3 And Centre - eTT < 0 Then
            Y = YC(ecartx, Limi)
        End If
        Zone_de_dessin.FillRectangle(Vert, T, YPoint, largeur - 52, Y - YPoint)
        Zone_de_dessin.DrawRectangle(Limitepen, T, YPoint, largeur - 52, Y - YPoint)
        Zone_de_dessin.DrawLine(DefautdrapeauPen, T, YC(ecartx, Centre), T + largeur - 52, YC(ecartx, Centre))
        If TypedeCarte <> "Shainin" Then
            Zone_de_dessin.DrawLine(DefautdrapeauPen, T, YC1(OrigineR, Rmoy), T + largeur - 52, YC1(OrigineR, Rmoy))
        End If

        If TypedeCarte <> "Shainin" Then
            ' Adjustment lines sit inside the band at Centre ± eTT / RatioRéglage. For example, a
            ' ratio of 2 puts them halfway between the centre and each limit.
            Zone_de_dessin.DrawLine(ReglagePen, T, YC(ecartx, Centre + eTT / RatioRéglage), T + largeur - 52, YC(ecartx, Centre + eTT / RatioRéglage))
            Zone_de_dessin.DrawLine(ReglagePen, T, YC(ecartx, Centre - eTT / RatioRéglage), T + largeur - 52, YC(ecartx, Centre - eTT / RatioRéglage))

        End If

        texte = CStr(Centre)
        T = 10
        Y = YC(ecartx, Centre) - 5
        ' Labels go in the left margin in 25x15 boxes, raised 5 pixels so the text sits centred on
        ' its line.
        Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
        texte = CStr(k)
        T = 10
        Y = YC(ecartx, k) - 5
        Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
        texte = CStr(Limi)
        T = 10
        Y = YC(ecartx, Limi) - 5

        Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
        texte = Strings.Format(Centre - eTT, "0.0")
        T = 10
        Y = YC(ecartx, Centre - eTT) - 5
        Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
        texte = Strings.Format(Centre + eTT, "0.0")
        T = 10
        Y = YC(ecartx, Centre + eTT) - 5
        Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
        If TypedeCarte <> "Shainin" Then
            texte = Strings.Format(Rmoy, "0.0")
            T = 10
            Y = YC1(OrigineR, Rmoy) - 5
            Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
            texte = Strings.Format(ecartRn, "0.0")
            T = 10
            Y = YC1(OrigineR, ecartRn) - 5
            Zone_de_dessin.DrawString(texte, tahoma8, Black, New Rectangle(T, Y, 25, 15), format)
        End If

        taill = (largeur - 52) / 17
        If Position_curseur < 1 Then
            Position_curseur = 1
        End If

        ' Keeps the scrollbar in step with a position that was clamped above, or set by
        ' ecrit_tableau.
        Defil.Value = Position_curseur
        Y = 0
        If nb_echant > 17 Then
            ' At most 17 samples are shown, starting at Position_curseur, matching grid columns kk
            ' = 1..17.
            derniere = Position_curseur + 16
        Else
            derniere = nb_echant
        End If

        For I = Position_curseur To derniere
            kk = I + 1 - Position_curseur
            tabMoy(I) = 0
            TabMoyDer(I) = tab_carte.valeur(I, 1, Numcote)
            TabEtenduee(I) = tab_carte.valeur(I, 1, Numcote)

            ' The sample number comes from slot 7 of tab_carte.valeur. It is formatted as three
            ' digits, then read back into ValeurCopie as a number.
            don(0, kk).Value = Strings.Format(tab_carte.valeur(I, 7, Numcote), "000")
            Dim Precedent As Short = ValeurCopie
            ValeurCopie = don(0, kk).Value
            don(4, kk).Value = ""
            ' Marks "R" if any adjustment was recorded after the previous column's sample number,
            ' up to and including this one. If the previous was 012 and this is 015, entries 13,
            ' 14 and 15 are checked. The first column checks from 1, since ValeurCopie starts at
            ' 0.
            For J = Precedent + 1 To ValeurCopie
                If tab_regl(J, Numcote) <> 0 Then
                    don(4, kk).Value = "R"
                End If
            Next J

            X = 62 + taill * (I - Position_curseur)
            ' Each individual value is plotted as a blue dot, copied into tabValX for sorting, and
            ' summed to get the sample mean.
            For J = 1 To tab_carte.taille(I)
                YPoint = YC(ecartx, tab_carte.valeur(I, J, Numcote))
                tabValX(J) = tab_carte.valeur(I, J, Numcote)
                Zone_de_dessin.FillEllipse(BSeth, X - 2, YPoint - 2, 5, 5)
                tabMoy(I) = tabMoy(I) + tab_carte.valeur(I, J, Numcote)
            Next J
            tabMoy(I) = tabMoy(I) / tab_carte.taille(I)
            ' Exchange sort of the sample's values into ascending order. tabValX(1) becomes the
            ' minimum and tabValX(n) the maximum, giving the range and the median.
            For J = 1 To tab_carte.taille(I) - 1
                For c = J + 1 To tab_carte.taille(I)
                    If tabValX(c) < tabValX(J) Then
                        temp = tabValX(J)
                        tabValX(J) = tabValX(c)
                        tabValX(c) = temp
                    End If
                Next c
            Next J
            tabEtenduerelle(I) = tabValX(tab_carte.taille(I)) - tabValX(1)
            ' The median is the middle sorted value for odd sizes and the mean of the two middle
            ' ones for even sizes; for size 2 that equals the mean. Sizes outside 2..6 leave the
            ' median unset.
            Select Case tab_carte.taille(I)
                Case 2

                    tabMed(I) = tabMoy(I)
                Case 3

                    tabMed(I) = tabValX(2)
                Case 4

                    tabMed(I) = (tabValX(2) + tabValX(3)) / 2
                Case 5

                    tabMed(I) = tabValX(3)
                Case 6

                    tabMed(I) = (tabValX(4) + tabValX(3)) / 2
            End Select
            don(1, kk).Value = Strings.Format(tabMed(I), "0.0")
            don(2, kk).Value = Strings.Format(tabMoy(I), "0.0")
            ' The mean cell is green only when strictly inside Centre ± eTT; a value exactly on a
            ' limit is red.
            If tabMoy(I) < (YM(Numcote) + eTT) And tabMoy(I) > (YM(Numcote) - eTT) Then
                don(2, kk).View = FonctionsGenerales.vert
            Else
                don(2, kk).View = FonctionsGenerales.rouge
            End If
            don(3, kk).Value = Strings.Format(tabEtenduerelle(I), "0.0")
            If tabEtenduerelle(I) < ecartRn Then
                don(3, kk).View = FonctionsGenerales.vert
            Else
                don(3, kk).View = FonctionsGenerales.rouge

            End If
            ' Moy_couleur and Tiers plot means and Mediane plots medians. The magenta point is
            ' drawn 4 pixels right of the individual values so the two do not overlap.
            Select Case TypedeCarte
                Case "Moy_couleur", "Tiers"
                    YPoint = YC(ecartx, tabMoy(I))
                Case "Mediane"
                    YPoint = YC(ecartx, tabMed(I))
            End Select

            If TypedeCarte <> "Shainin" Then
                Zone_de_dessin.FillEllipse(Magenta, X + 4, YPoint - 3, 6, 6)
            End If

            ' From the second visible column on, a magenta segment joins the previous sample's
            ' point, recomputed from its stored mean or median.
            If I > Position_curseur Then
                Select Case TypedeCarte
                    Case "Moy_couleur", "Tiers"
                        Y = YC(ecartx, tabMoy(I - 1))
                    Case "Mediane"
                        Y = YC(ecartx, tabMed(I - 1))

                End Select
                If TypedeCarte <> "Shainin" Then
                    Zone_de_dessin.DrawLine(etenduePenmagenta, X + 6 - taill, Y, X + 6, YPoint)
                End If


            End If
            If TypedeCarte <> "Shainin" Then
                ' The range point goes in the lower zone and is joined to the previous column's
                ' range, one column width to the left.
                YPoint = YC1(OrigineR, tabEtenduerelle(I))

                Zone_de_dessin.FillEllipse(BSeth, X - 2, YPoint - 2, 6, 6)

                If I > Position_curseur Then
                    Y = YC1(OrigineR, tabEtenduerelle(I - 1))
                    Zone_de_dessin.DrawLine(etenduePenmagenta, X - taill, Y, X, YPoint)

                End If
            End If

        Next I
        ' Every font, brush, pen and format created at the start of this paint is released here,
        ' including unused ones, so they do not pile up between repaints.
        tahoma10.Dispose() : tahoma8.Dispose() : tahomaG.Dispose() : format.Dispose() : formatD.Dispose()
        Black.Dispose() : Rouge.Dispose() : Vert.Dispose() : Orangered.Dispose() : Orange.Dispose() : BSeth.Dispose() : Magenta.Dispose() : Bei.Dispose()
        CroixPen.Dispose() : Carrepen.Dispose() : encaastrait.Dispose() : moyennePen.Dispose() : etenduePen.Dispose()
        DefautdrapeauPen.Dispose() : Limitepen.Dispose() : etenduePenmagenta.Dispose() : ReglagePen.Dispose()

    End Sub
    ''' <summary>
    ''' Only a user close is cancelled and turned into a hide, keeping this instance for the next
    ''' showing. Closes for other reasons, such as application exit, go through.
    ''' </summary>
    Private Sub CarttiersCoul_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Hide()
    End Sub
    ''' <summary>
    ''' The zones and scales all derive from dessin_carte's size, so a resize needs a full repaint.
    ''' </summary>
    Private Sub CarttiersCoul_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        dessin_carte.Refresh()
    End Sub

    Private Sub Stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stat.Click
        statistique_des_echant()
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Close()
    End Sub
    ''' <summary>
    ''' Sends this form to ClassImpression for printing; any nonzero result from Imprime is reported
    ''' to the user as a printer problem.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim test As ClassImpression = New ClassImpression
        test.SetDocument(Me)
        If test.Imprime(True, False) <> 0 Then
            MsgBox("Impossible d'imprimer, verfiez qu'une imprimante est installée !")
        End If
    End Sub
End Class
