' Shows a simulated Shewhart mean and range control chart for the characteristic `numcote` as a
' grid of sample values and a drawn chart. `ecrit_tableau` rebuilds the grid on load and on
' resize. `Image_Paint` draws both chart panes, fills the grid and plots each point on every
' repaint. Both read the shared `Position_curseur`, the first sample shown. Activation, the
' `Defil` scroll bar and the chart-type check boxes change that cursor and then refresh `Image`.
' All drawing is therefore done in `Image_Paint`.
Option Strict Off
Option Explicit On
Partial Public Class Fen_simulation_cartes_Shewhart

    ''' <summary>
    ''' Index of the characteristic being charted. It selects the slice of `Tab_S`, `Elargissement`
    ''' and `Tab_carte` used in the limits and the plotted points.
    ''' </summary>
    Dim numcote As Short = 1
    ''' <summary>
    ''' Moves the window to the chosen first sample. Refresh invalidates `Image`, so `Image_Paint`
    ''' redraws the curves and refills the grid columns for the new range.
    ''' </summary>
    Private Sub Defil_Change(ByVal newScrollValue As Integer)

        Position_curseur = newScrollValue
        Me.Image.Refresh()  'provoque l'écriture dans l'image

    End Sub
    ''' <summary>
    ''' Resets the view to the latest samples each time the window is activated. It is also called
    ''' directly when the mean/range chart is switched in.
    ''' </summary>
    Private Sub carte1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' With 17 columns, starting at `nb_echant - 16` shows the last 17 samples. With 40 samples
        ' the cursor is 24 and samples 24 to 40 are shown. The value may be 1 or less here;
        ' `Image_Paint` raises it to 1.
        Position_curseur = nb_echant - 16         ' Modifié le 14/10/2016
        ' A scroll bar's user-reachable value is `Maximum - LargeChange + 1`. This sets the
        ' reachable maximum to 1, so with 17 samples or fewer there is nothing to scroll.
        Defil.Maximum = 1 + Defil.LargeChange - 1
        ' Makes the reachable maximum equal `nb_echant - 16`, so the thumb can reach the last full
        ' window and no further.
        If Position_curseur > 1 Then Defil.Maximum = nb_echant - 16 + Defil.LargeChange - 1
        Image.Refresh()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch. It has one header column, rows for the sample number, six
    ''' values, mean and range, and 17 sample columns. It then resets the cursor and scroll range in
    ''' the same way as activation.
    ''' </summary>
    Public Sub ecrit_tableau()

        '----Remplissage du tableau des coordonnées-----
        Dim Cell As Short, i As Short
        Dim font_titre_petit, firth As Font

        font_titre_petit = New Font("Arial", 8)
        firth = New Font("Arial", 6)

        ' `Redim` discards previous cells. Every cell and view below is therefore recreated on
        ' each call, including on every resize.
        Don.Redim(9, 18) 'Nbre de colonnes et de lignes
        ' Width captured before the columns are resized. The 17 data columns share it after the
        ' 40-pixel header column.
        Dim largeur_ini As Short = Don.Width

        For Cell = 0 To 8
            'ajout en-tete     Saisie en-tetes de colonnes     
            Don(Cell, 0) = New SourceGrid.Cells.RowHeader("")
            Don(Cell, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleLeft
            Don.Rows(Cell).Height = 15
        Next

        '********************************************************

        Don(0, 0).Value = "N°"
        Don(1, 0).Value = "X1"
        Don(2, 0).Value = "X2"
        Don(3, 0).Value = "X3"
        Don(4, 0).Value = "X4"
        Don(5, 0).Value = "X5"
        Don(6, 0).Value = "X6"
        Don(7, 0).Value = "Moy"
        Don(8, 0).Value = "R"

        Don.Columns(0).Width = 40
        For Cell = 1 To 17
            Don(0, Cell) = New SourceGrid.Cells.ColumnHeader("")
            Don(0, Cell).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
            Don(0, Cell).View.Font = firth
        Next Cell
        '*****************************************

        ' col 0       col 1     col 2         col 3       ......
        ' Don (0 , 0)             Don (1 , 0)             Don(2,0)
        '         Don(0,1)                 Don(1,1)
        'Don(0,2)                 Don(1,2)
        '----

        For Cell = 1 To 8
            For i = 1 To 17

                ' For a grid 560 pixels wide: (560 − 41) / 17 − 1 ≈ 29.5, rounded to 30 pixels per
                ' column.
                Don.Columns(i).Width = CInt((largeur_ini - 41) / 17 - 1)   ' attention si marge située 
                'grille initiale

                Don(Cell, i) = New SourceGrid.Cells.Cell()
                Don(Cell, i).Value = ""
                With Yellow
                    .Font = font_titre_petit
                End With
                ' Each data cell takes the `Yellow` view, after that view's font is set to Arial
                ' 8.
                Don(Cell, i).View = Yellow
            Next i
        Next Cell

        '---Cas spéficique colonnes moyenne et étendue-----
        For Cell = 7 To 8
            For i = 1 To 17

                With cyan
                    .Font = font_titre_petit
                End With
                Don(Cell, i).View = cyan
            Next i
        Next Cell

        Position_curseur = nb_echant - 16           '  Modifié le 10/09/2016
        If Position_curseur < 1 Then Position_curseur = 1
        Defil.Maximum = 1 + Defil.LargeChange - 1
        If Position_curseur > 1 Then Defil.Maximum = nb_echant - 16 + Defil.LargeChange - 1

    End Sub


    ''' <summary>
    ''' Draws the mean pane in the upper half and the range pane in the lower half, each `Ysup`
    ''' pixels high. It then walks the visible samples, writing each sample to its grid column and
    ''' plotting its mean and range. Consecutive points are joined with lines.
    ''' </summary>
    Private Sub Image_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Image.Paint

        Dim ESpace, DEspace As Integer
        Dim i, j, actuel As Short
        Dim k, ymax0, ymin0, ymax1, ymin1, Y0, ET, R, uo, al, largeur, lambda As Double
        Dim moyenne(100), echant_max(100), echant_min(100), ecart(100) As Double
        Dim Y1, X1, X0, Y_pointer, Mg As Short
        Dim y2 As Short
        Dim fontlibelle, fontlecture As Font
        Dim fontTitemini, FontTitre, FontCapa, FontS As Font
        Dim Color1, Color2, Color3 As System.Drawing.SolidBrush
        Dim sf, sf1 As Drawing.StringFormat
        Dim Color_fonte, Color_color As System.Drawing.SolidBrush
        Dim Color_color_bleu, Color_color_gris, Color_color_rouge, Color_color_vert As System.Drawing.SolidBrush
        Dim Color_color_rose, Color_color_cremeclair As System.Drawing.SolidBrush
        Dim Color_color_bleu_fonce, Color_color_vert_fonce, Color_color_rouge_fonce As System.Drawing.Pen
        Dim Color_color_jaune, Color_color_noir As System.Drawing.Pen
        Dim g As System.Drawing.Graphics

        g = e.Graphics

        fontlibelle = New Font("Arial", 10)
        fontlecture = New Font("Arial", 9)
        FontTitre = New Font("Arial", 12, FontStyle.Bold)

        Color_fonte = New SolidBrush(Color.Black)
        Color_color = New SolidBrush(Color.Red)
        Color_color_bleu = New SolidBrush(Color.Blue)
        sf = New StringFormat()
        sf1 = New StringFormat()

        Color_fonte.Dispose()
        Color_fonte = New SolidBrush(Color.Black)
        Color_color_rouge = New SolidBrush(Color.Red)
        Color_color_vert = New SolidBrush(Color.LightGreen)
        Color_color_gris = New SolidBrush(Color.OrangeRed)
        Color_color_rose = New SolidBrush(Color.Orange)
        Color_color_cremeclair = New SolidBrush(Color.LightYellow)
        Color_color_bleu.Dispose()
        Color_color_bleu = New SolidBrush(Color.Blue)
        Color_color.Dispose()
        Color_color = New SolidBrush(Color.Magenta)
        Dim Color_couleur_capa As New SolidBrush(Color.Bisque)

        Color_color_bleu_fonce = New Pen(Color.Blue)
        Color_color_vert_fonce = New Pen(Color.Green)
        Color_color_rouge_fonce = New Pen(Color.Red)
        Color_color_jaune = New Pen(Color.Red)
        Color_color_noir = New Pen(Color.Black)

        Dim Imagewidth, Imageheight As Integer

        Dim x_pos, y_pos, ancienx As Integer
        Dim ancienx0, ancienx_pointer As Integer
        Dim x_pos0, y_pos0 As Integer
        Dim y0pos As Integer
        Dim Ysup, Yinf, Yinf0, Yinf1 As Integer
        Dim nb_echant_affiche As Short
        Dim j_image As Short


        Imagewidth = Image.Width
        Imageheight = Image.Height

        'Creation de la couche de couleur rose et verte
        '--------------------------------------------------------------------------

        Don.Refresh()
        '--------------------------
        'Definition des limites pour les deux fenetres : graphique Moyennes et graphique Etendues
        x_pos = 50
        y_pos = 5
        ' Height of each pane. For an image 400 pixels high, `Ysup` is 190. The mean pane spans y
        ' 5 to 195 and the range pane starts at y 205.
        Ysup = Imageheight / 2 - 10
        ' Remplissage fenetre graphique moyennes 
        g.FillRectangle(Color_color_rose, x_pos, y_pos, Imagewidth - 52, Ysup)
        ' Remplissage fenetre graphique etendues 
        x_pos = 50
        y_pos = 5 + Ysup + 10
        g.FillRectangle(Color_color_rose, x_pos, y_pos, Imagewidth - 52, Ysup)

        'Indication du type de carte
        '----------------------
        x_pos = Imagewidth / 2 - 50
        y_pos = 5
        ' Libellé de moyennes 
        Dim A1 As String
        A1 = "Carte des moyennes"
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos, y_pos, Imagewidth, 15), sf)

        '///////////moyennes//////////////

        '####### Graduations de moyennes ########################
        uo = (A2(Taille_ech) * d2(Taille_ech) * (Tab_S(numcote) / Cm)) + (0.5 * Elargissement(numcote))
        ' Pixels per measurement unit. Fix truncates, so the band 2·uo·k takes at most `Ysup /
        ' 1.45` pixels, about 69 % of the pane. With `Ysup` 190 and `uo` 0.2, k = Fix(327.6) =
        ' 327. If 2.9·uo exceeds `Ysup`, k is 0 and every mean is drawn on the centre line.
        k = Fix((Ysup) / (2.9 * uo)) ' multiple d'u0 le plus grand du max des echantillons de moyenne pour tenir dans la fenetre
        ' Elargissement : missette  numcote 

        ''' par sur de la machine car on n'a pas d'info sur la pleine echelle 

        'Indication de la ligne centrale ( en pointillé) graduée avec moyenne globale
        x_pos = 50
        ' Top of the green band: `uo·k` pixels above the pane's vertical middle, which is the
        ' centre line.
        y_pos = 5 + (Ysup / 2) - uo * k
        g.FillRectangle(Color_color_vert, x_pos, y_pos, Imagewidth - 52, CInt(2 * uo * k)) ' couleur de fond moyenne

        Color_color_jaune.DashStyle = Drawing2D.DashStyle.Dot
        Color_color_jaune.Width = 2
        x_pos0 = 50
        y_pos0 = 5 + (Ysup / 2)
        x_pos = Imagewidth - 2
        y_pos = 5 + (Ysup / 2)
        g.DrawLine(Color_color_jaune, x_pos0, y_pos0, x_pos, y_pos)
        '-------------------------------------------
        '----------Labels verticales------------------------
        A1 = Format(Tab_X(1), "0.000")
        x_pos0 = 2
        y_pos0 = y_pos0 - 5
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos0, y_pos0, 40, 15), sf)
        '--Label borne inférieur-----
        A1 = Format(Tab_X(1) - uo, "0.000") 'cote
        x_pos0 = 2
        ' Screen y grows downward. Moving `uo·k` down places the lower value, target − uo, level
        ' with the band's lower edge.
        y_pos0 = y_pos0 + uo * k
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos0, y_pos0, 40, 15), sf)
        '--Label borne supérieur-----
        A1 = Format(Tab_X(1) + uo, "0.000") 'cote
        x_pos0 = 2
        ' Starting from the lower label, going up 2·uo·k reaches the band's upper edge, where
        ' target + uo is written.
        y_pos0 = y_pos0 - 2 * uo * k  'larg haut est egal au bas
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos0, y_pos0, 40, 15), sf)
        '////////////////////////////////////
        ''''''''''''''''''Graphique des ecart types moyens du film'''''''''''''''''

        ' Libellé de -------etendues--------- 
        x_pos = Imagewidth / 2 - 50
        y_pos = 5 + Ysup + 10 + 1
        A1 = "Carte des étendues"
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos, y_pos, Imagewidth, 15), sf)
        '--Calcul de l'ecart type moyen---------
        Y0 = Tab_S(numcote) * d2(Taille_ech) / Cm
        ' Upper limit for the ranges: the `D4` factor times the centre line.
        R = D4(Taille_ech) * Y0
        ' Scale chosen so the upper limit sits at 80 % of the pane height. With `Ysup` 190 and R =
        ' 2, lambda is 76 and the limit is 152 pixels above the pane bottom. The range pane has no
        ' lower band; the green fill runs from the bottom edge up to R.
        lambda = (Ysup * 0.8) / R
        x_pos = 50
        ' Pane bottom is 5 + Ysup + 10 + Ysup. Values are drawn upward from it by `value · lambda`
        ' pixels.
        y_pos = 5 + Ysup + 10 + Ysup - R * lambda
        g.FillRectangle(Color_color_vert, x_pos, y_pos, Imagewidth - 52, CInt(R * lambda))
        Color_color_jaune.DashStyle = Drawing2D.DashStyle.Dot
        Color_color_jaune.Width = 2
        x_pos0 = 50
        y_pos0 = 5 + Ysup + 10 + Ysup - Y0 * lambda
        x_pos = Imagewidth - 2
        y_pos = 5 + Ysup + 10 + Ysup - Y0 * lambda
        g.DrawLine(Color_color_jaune, x_pos0, y_pos0, x_pos, y_pos)
        '---------Labelling ligne centrale---------
        A1 = Format(Y0, "0.000")
        x_pos0 = 2
        y_pos0 = y_pos0 - 5
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos0, y_pos0, 40, 15), sf)
        '---------Labelling borne superieur---------
        A1 = Format(R, "0.000")  ' limite haute
        x_pos0 = 2
        y_pos0 = 5 + Ysup + 10 + Ysup - R * lambda - 5
        g.DrawString(A1, fontlecture, Color_fonte, New Rectangle(x_pos0, y_pos0, 40, 15), sf)
        ''''''''''''''''''''''''''''''''''
        ''''courbes etendues'''
        'Affichage des derniers echantillons
        '---------------------------------
        ' pos_curseur doit etre compris entre 1 et nbre éch
        If Position_curseur < 1 Then Position_curseur = 1
        ' Keeps the scroll bar thumb in step with a cursor changed elsewhere, such as by
        ' activation or a resize.
        Defil.Value = Position_curseur

        'nombre d'echantillons affiches sur la fenetre
        DEspace = 0

        ' With more than 17 samples, exactly 17 are shown from the cursor on. Otherwise the cursor
        ' has just been forced to 1, so all samples fit and are shown.
        If nb_echant > 17 Then
            nb_echant_affiche = Position_curseur + 16
        Else
            nb_echant_affiche = nb_echant
        End If

        For i = Position_curseur To nb_echant_affiche
            ' Grid column for this sample: 1 for the first sample shown, up to 17.
            j_image = i + 1 - Position_curseur

            ' calcul des min, max et moyenne
            moyenne(i) = 0
            ' Min and max start at the first value, so the range is max − min over the
            ' `Taille_ech` values. The grid has value rows for up to six of them.
            echant_max(i) = Tab_carte(i, 1, numcote)
            echant_min(i) = Tab_carte(i, 1, numcote)
            ' Slot 7 of the sample's record is shown in the N° row, separate from the values in
            ' slots 1 to `Taille_ech`.
            Don(0, j_image).Value = Format$(Tab_carte(i, 7, numcote), "000")
            For j = 1 To Taille_ech
                Don(j, j_image).Value = Format$(Tab_carte(i, j, numcote), "0.0")
                moyenne(i) = moyenne(i) + Tab_carte(i, j, numcote) ' Tab_carte (la bonne) ==> (-29/07/2016 ) correction de '' MOyenne(i) = moyenne(i) + Tab_carte(i, j)''
                If Tab_carte(i, j, numcote) > echant_max(i) Then echant_max(i) = Tab_carte(i, j, numcote)
                If Tab_carte(i, j, numcote) < echant_min(i) Then echant_min(i) = Tab_carte(i, j, numcote)
            Next j
            ecart(i) = echant_max(i) - echant_min(i)
            moyenne(i) = moyenne(i) / Taille_ech
            Don(7, j_image).Value = Format$(moyenne(i), "0.00")
            Don(8, j_image).Value = Format$(ecart(i), "0.00")

            '---Affichage de la courbe des moyennes
            Y1 = Int((moyenne(i) - Tab_X(numcote)) * k)

            ' Clamping to half the pane keeps out-of-scale means on the pane's top or bottom edge
            ' instead of drawing outside it.
            If Y1 > Ysup / 2 Then Y1 = Ysup / 2
            If Y1 < -Ysup / 2 Then Y1 = -Ysup / 2
            ' Flips to screen coordinates around the centre line. With `Ysup` 190, a deviation of
            ' 32 lands at y = −32 + 5 + 95 = 68.
            Y1 = -Y1 + 5 + Ysup / 2

            ' Samples are spaced `Imagewidth / 18` apart, starting 5 pixels inside the pane. With
            ' a width of 540 that is 30 pixels, so x runs 55, 85, … 535.
            X1 = 55 + ((Imagewidth / 18)) * (i - Position_curseur)
            g.FillEllipse(Color_color_bleu, X1 - 3, Y1 - 3, 6, 6)
            ' The previous point's x is one spacing to the left, so lines join neighbouring
            ' samples.
            x_pos = X1 - (Imagewidth / 18)    'x_poS (precedent)
            ' trace de la courbe des moyennes
            If ancienx > 0 Then
                g.DrawLine(Color_color_bleu_fonce, x_pos, ancienx, X1, Y1)
            End If
            ancienx = Y1
            '---Affichage de la courbe des étendues
            Y1 = Int(ecart(i) * lambda)
            If Y1 > Ysup Then Y1 = Ysup

            Y1 = -Y1 + 5 + 2 * Ysup + 10
            X1 = 55 + (Imagewidth / 18) * CShort(i - Position_curseur)
            g.FillEllipse(Color_color_bleu, X1 - 3, Y1 - 3, 6, 6)
            x_pos = X1 - (Imagewidth / 18)       'x_poS (precedent)
            ' Joins consecutive range points in the same way, starting from the second visible
            ' sample.
            If ancienx0 > 0 Then g.DrawLine(Color_color_bleu_fonce, x_pos, ancienx0, X1, Y1)
            ancienx0 = Y1
        Next

        fontlibelle.Dispose()
        fontlecture.Dispose()
        FontTitre.Dispose()
        sf.Dispose()
        sf1.Dispose()
        Color_fonte.Dispose()
        Color_color.Dispose()
        Color_color_bleu.Dispose()
        Color_color_rouge.Dispose()
        Color_color_vert.Dispose()
        Color_color_gris.Dispose()
        Color_color_rose.Dispose()
        Color_color_cremeclair.Dispose()
        Color_couleur_capa.Dispose()
        Color_color_bleu_fonce.Dispose()
        Color_color_vert_fonce.Dispose()
        Color_color_rouge_fonce.Dispose()
        Color_color_jaune.Dispose()
        Color_color_noir.Dispose()

    End Sub

    ''' <summary>
    ''' Acts only on EndScroll. While the thumb is dragged nothing is redrawn; the chart updates
    ''' once when the drag ends.
    ''' </summary>
    Private Sub Defil_Scroll(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Defil.Scroll

        Dim newScrollValue As Integer

        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                newScrollValue = eventArgs.NewValue
                Call Defil_Change(newScrollValue)

        End Select
    End Sub

    Private Sub carte1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ecrit_tableau()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid so its column widths follow the new width, then repaints the chart at the
    ''' new size.
    ''' </summary>
    Private Sub carte1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        'redimensionnement (provoqué par la taille de la fentre Grille_carte

        ecrit_tableau()
        Image.Refresh()

    End Sub


    ''' <summary>
    ''' Acts only when the box becomes checked, so unchecking it does not rearrange the panels.
    ''' </summary>
    Private Sub Carte_XR_CheckedChanged(sender As Object, e As EventArgs) Handles Carte_XR.CheckedChanged
        If Not Carte_XR.Checked Then Exit Sub
        FenPrincipale.efface()
        ' efface leaves the panels while Capabilité is checked: the other chart goes here.
        FenPrincipale.PanelCentral.Controls.Remove(Fen_simulation_carte_EWMA.PanelCentral)

        ' This window's chart and button panels are moved into the main window's panels and shown
        ' there.
        FenPrincipale.PanelCentral.Controls.Add(Me.PanelCentral)
        FenPrincipale.PanelButTertiaires.Controls.Add(Me.PanelButTertiaires)
        ' Resets the cursor to the latest samples and repaints, as activation does.
        carte1_Activated(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Runs on every change of `Carte_EW`, checked or not. It swaps the EWMA chart into the central
    ''' panel.
    ''' </summary>
    Private Sub Carte_EW_CheckedChanged(sender As Object, e As EventArgs) Handles Carte_EW.CheckedChanged
        FenPrincipale.efface()
        FenPrincipale.PanelCentral.Controls.Remove(Me.PanelCentral)

        Fen_simulation_carte_EWMA.EWMA_init()
        FenPrincipale.PanelCentral.Controls.Add(Fen_simulation_carte_EWMA.PanelCentral)
        ' The button panel added here is this window's, so the same buttons stay shown alongside
        ' the EWMA chart.
        FenPrincipale.PanelButTertiaires.Controls.Add(Me.PanelButTertiaires)

        Fen_simulation_carte_EWMA.EWMA_init()

    End Sub
End Class
