' Shows a control chart for measured samples as a five-row grid (number, median, mean, range,
' adjustment flag) over 17 sample columns, plus a chart painted in dessin_carte. Activating or
' resizing the form calls ecrit_tableau, which rebuilds the grid, sets the scroll range and checks
' the option button that matches Numcote; checking an option sets Numcote and repaints. The paint
' handler draws the limit zones, computes the limits and pixel scales, then fills the grid and
' plots the 17 samples that start at Position_curseur. Unité and UnitéR are set during painting
' and then read by YC and YC1, so they only hold valid scales once a paint has run.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Drawing.Drawing2D
Imports SourceGridView
Imports Synth_Control_Capabilite
Imports SourceGrid

Friend Class CartMoyCoul
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pixels per data unit for the upper mean/median chart (Unité) and the lower range band
    ''' (UnitéR); both are recomputed on every paint before YC or YC1 is called.
    ''' </summary>
    Dim Unité, UnitéR As Double
    ''' <summary>
    ''' Stores the new first visible sample, then sets Numcote from whichever option is checked and
    ''' repaints; the paint handler reads Position_curseur as the first column's sample.
    ''' </summary>
    Private Sub Defil_Change(ByVal newScrollValue As Integer)
        Position_curseur = newScrollValue

        If OptionDiam.Checked = True Then
            Numcote = 1
            dessin_carte.Refresh()
        End If
        If Optionlong.Checked = True Then
            Numcote = 2
            dessin_carte.Refresh()
        End If
        If Optioncirc.Checked = True Then
            Numcote = 3
            dessin_carte.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button being unchecked, so acting only on Checked gives one
    ''' repaint per switch; 3 selects the Circ column of Tab_S, Elargissement and Tab_carte.valeur.
    ''' </summary>
    Private Sub Optioncirc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionCirc.CheckedChanged
        If eventSender.Checked Then
            Numcote = 3
            dessin_carte.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Numcote 1 selects the Diam data column and the symmetric -20..20 scale in the paint handler.
    ''' </summary>
    Private Sub Optiondiam_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionDiam.CheckedChanged
        If eventSender.Checked Then
            Numcote = 1
            dessin_carte.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Numcote 2 selects the Long data column and the symmetric -30..30 scale in the paint handler.
    ''' </summary>
    Private Sub Optionlong_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionLong.CheckedChanged
        If eventSender.Checked Then
            Numcote = 2
            dessin_carte.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Maps a value to a pixel row: Y0 is the row where value 0 sits and larger values go up; e.g.
    ''' Y0=97, Unité=3.75, X=20 gives 22. Int floors, also for negative results.
    ''' </summary>
    Public Function YC(ByRef Y0, ByRef X) As Integer

        ' Convertit le diamètre en Y 
        YC = Int(Y0 - X * Unité)

    End Function

    ''' <summary>
    ''' Same mapping for the range band, with Y0 the band's bottom row (y1) so a range of 0 sits on
    ''' the bottom edge.
    ''' </summary>
    Public Function YC1(ByRef Y0, ByRef X) As Integer

        ' Convertit le diamètre en Y 
        YC1 = Int(Y0 - X * UnitéR)

    End Function

    ''' <summary>
    ''' Only EndScroll is handled, so the chart repaints once when the thumb is released rather than
    ''' on every intermediate scroll event.
    ''' </summary>
    Private Sub Defil_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles Defil.Scroll
        With eventArgs
            Select Case .Type
                Case Windows.Forms.ScrollEventType.EndScroll
                    Defil_Change(.NewValue)
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch and puts the view on the newest samples, so every activation
    ''' or resize resets the scroll position.
    ''' </summary>
    Public Sub ecrit_tableau()
        Dim i, j As Short
        'entetes
        Select Case TypedeCarte
            Case "Moy_couleur"
                Me.Text = "Cartes de contrôle Moyennes/Etendues"
            Case "Mediane"
                Me.Text = "Cartes de contrôle Médianes/Etendues"
        End Select
        ' 18 columns are the header column plus 17 sample columns, matching the 17 samples the
        ' paint handler shows per page.
        don.Redim(5, 18)
        Dim Width As Short = don.Width
        For i = 0 To 4
            don(i, 0) = New SourceGrid.Cells.RowHeader("")
            don(i, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleLeft
            don.Rows(i).Height = 15
        Next i
        don(0, 0).Value = "N°"
        don(1, 0).Value = "Med"
        don(2, 0).Value = "Moy"
        don(3, 0).Value = "R"
        don(4, 0).Value = "Regl"
        don.Columns(0).Width = 40
        For i = 1 To 17
            don(0, i) = New SourceGrid.Cells.ColumnHeader("")
            don(0, i).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        Next
        For i = 1 To 4
            For j = 1 To 17
                ' Splits the width left after the 40-px header column into 17 equal columns minus
                ' 1 px each; e.g. a grid width of 720 gives (679/17)-1 ≈ 38.9, rounded to 39.
                don.Columns(j).Width = ((Width - 41) / 17) - 1
                don(i, j) = New SourceGrid.Cells.Cell
                don(i, j).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                don(i, j).Value = ""
            Next
        Next
        don(3, 2).View.BackColor = Color.LightSeaGreen

        don(0, 0).View.Font = New Font("Arial", 8)
        don(0, 1).View.Font = New Font("Arial", 8)
        don(3, 2).View.Font = New Font("Arial", 8)
        'autres cases
        For i = 0 To 4
            For j = 1 To 17
                don(i, j).Value = ""
            Next
        Next i
        ' Starts on the last page so the newest 17 samples show: with 40 samples the view covers
        ' samples 24 to 40; with 17 or fewer the value is ≤ 1 and the paint handler clamps it to
        ' 1.
        Position_curseur = nb_echant - 16
        'Changement du bouton de défilement
        Defil.Maximum = 1 + (Defil.LargeChange - 1)
        If Position_curseur > 1 Then
            Defil.Maximum = nb_echant - 16 + (Defil.LargeChange - 1)
        End If
        ' Numcote 0 is shown as the Diam option; setting Checked fires the option's CheckedChanged
        ' handler only when the state actually changes.
        Select Case Numcote
            Case 0, 1
                'Diam
                OptionDiam.Checked = True
            Case 2
                OptionLong.Checked = True
            Case 3
                OptionCirc.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Draws in a fixed order: background zones, limit computation, scale labels, then the
    ''' per-sample loop that also fills the grid. For Moy_couleur and Mediane the upper two thirds
    ''' hold the mean/median chart and the lower third the range chart; Shainin uses the whole
    ''' height for one chart.
    ''' </summary>
    Private Sub dessin_carte_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dessin_carte.Paint
        Dim Graphics1 As System.Drawing.Graphics = e.Graphics
        Dim y1 As Integer 'base de la zone des etendues
        Dim y2 As Short
        Dim i As Integer
        Dim Font9 As New System.Drawing.Font("Arial", 9)
        Dim Font8 As New System.Drawing.Font("Arial", 8)
        Dim Font10B As New System.Drawing.Font("Arial", 10, FontStyle.Bold)

        Dim Brush1 As New System.Drawing.SolidBrush(Color.Black)
        Dim Brush2 As New System.Drawing.SolidBrush(Color.Red)
        Dim ejelibre As New System.Drawing.SolidBrush(Color.LightGreen)
        Dim ejeregl As New System.Drawing.SolidBrush(Color.OrangeRed)
        Dim ejeinact As New System.Drawing.SolidBrush(Color.Orange)
        Dim prise_mesurebrush As New System.Drawing.SolidBrush(Color.Blue)
        Dim Brush_Med As New System.Drawing.SolidBrush(Color.Magenta)
        Dim Brush_etape As New System.Drawing.SolidBrush(Color.Bisque)
        Dim sf As New System.Drawing.StringFormat
        '*** Create a StringFormat object for the text.

        Dim sf1 As New System.Drawing.StringFormat
        Dim prise_mesurePen As New System.Drawing.Pen(Color.Blue)
        Dim InfSupPen As New System.Drawing.Pen(Color.Blue)
        Dim PtTinactPen As New System.Drawing.Pen(Color.Green)
        Dim RefPen As New System.Drawing.Pen(Color.Red)
        Dim IsoPen As New System.Drawing.Pen(Color.OrangeRed)
        Dim EtalPen As New System.Drawing.Pen(Color.Red)
        Dim RegPen As New System.Drawing.Pen(Color.Black)
        Dim PenMed As New System.Drawing.Pen(Color.Magenta)
        Dim largeur_max As Integer = dessin_carte.Width
        Dim hauteur_max As Integer = dessin_carte.Height
        Dim InitLabelY0, InitLabelX0 As Short

        Dim TextSpec As String
        Dim PenL As New System.Drawing.Pen(Color.Blue)
        Dim pas_ordonnee As Short

        PenL.DashStyle = DashStyle.Dot
        EtalPen.DashStyle = DashStyle.Dot
        EtalPen.Width = 2
        PenMed.Width = 2
        Dim StecDiaEtal, StecDiaEtalhaut, StecDiaEtalBas, MoySurEtal As Double
        Dim YMoy(3) As Double, XR As Integer ' valeur des ordonnnées
        Dim DMoy, DR As Double ' valeur des diam
        Dim TabMES(6) As Double ' mesures de l'echantillon
        Dim Tab_Moy(100), Tab_Max(100), Tab_Min(100) As Double
        Dim Tab_R(100) As Double 'etendue
        Dim Tab_Med(100) As Double ' Tableau des médianes
        Dim dernier, YA, XA, j, k, m As Integer
        Dim swap As Double
        Dim pasLigeX, col, oh, prec_oh As Short

        don.Refresh()
        Select Case TypedeCarte
            Case "Moy_couleur", "Mediane"
                'champ de mesure specification
                InitLabelX0 = 50
                InitLabelY0 = 2
                ' Upper area height is two thirds of the panel minus 10; e.g. a height of 300
                ' gives 190, so the area spans rows 2 to 192 and the next one starts at 196.
                pas_ordonnee = 2 * (hauteur_max / 3) - 10
                Graphics1.FillRectangle(ejeregl, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
                Graphics1.DrawRectangle(RegPen, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)

                'champ de mesure distribution
                InitLabelX0 = 50
                InitLabelY0 = 6 + pas_ordonnee
                pas_ordonnee = hauteur_max / 3
                Graphics1.FillRectangle(ejeregl, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
                Graphics1.DrawRectangle(RegPen, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
            Case "Shainin"
                'champ de mesure specification
                InitLabelX0 = 50
                InitLabelY0 = 2
                pas_ordonnee = hauteur_max - 10
                Graphics1.FillRectangle(ejeregl, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
                Graphics1.DrawRectangle(RegPen, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
        End Select

        'champ d'ecran avec ref et reglage
        Select Case TypedeCarte
            Case "Moy_couleur", "Mediane"
                InitLabelX0 = 50
                InitLabelY0 = 22
                ' The orange area is inset 20 px from the top and ends 50 px above the upper
                ' area's nominal bottom; for a height of 300 it spans rows 22 to 172, which the
                ' scales below map onto exactly.
                pas_ordonnee = 2 * (hauteur_max / 3) - 50
                Graphics1.FillRectangle(ejeinact, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
                Graphics1.DrawRectangle(RegPen, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
            Case "Shainin"
                'champ de mesure specification
                InitLabelX0 = 50
                InitLabelY0 = 22
                pas_ordonnee = hauteur_max - 50
                Graphics1.FillRectangle(ejeinact, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
                Graphics1.DrawRectangle(RegPen, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
        End Select

        'coefficient selon le type de carte
        Select Case TypedeCarte
            Case "Moy_couleur"
                ' Only the two chart types pick a factor here, indexed by sample size Taille_ech.
                StecDiaEtal = A2(Taille_ech)
            Case "Mediane"
                StecDiaEtal = A2T(Taille_ech)
        End Select
        ' Only index 3 is filled, so the centre line is 0 for Diam and Long (the local array
        ' starts at zero) and 10 + Tab_S(3)/Cm*0.1 for Circ.
        YMoy(3) = 10 + Tab_S(Numcote) / Cm * 0.1
        ' Half-width of the limit band around the centre; e.g. factor 0.5, d2 2, Tab_S/Cm 4 and
        ' Elargissement 2 give 0.5*2*4 + 1 = 5.
        StecDiaEtalhaut = StecDiaEtal * d2(Taille_ech) * (Tab_S(Numcote) / Cm) + 0.5 * Elargissement(Numcote)
        ' XR is an Integer, so the centre value of the range band is rounded; with d2 2 and
        ' Tab_S/Cm 4 it is 8.
        XR = Tab_S(Numcote) * d2(Taille_ech) / Cm
        ' This upper range limit is both the full scale of the range band (via UnitéR) and the
        ' threshold that turns a range cell red.
        StecDiaEtalBas = (D4(Taille_ech) * ((Tab_S(Numcote)) * d2(Taille_ech) / Cm)) 'determination de la limite haute des etendues.
        'Trace de la zone des etendues
        If TypedeCarte <> "Shainin" Then InitLabelX0 = 50 : InitLabelY0 = 6 + 2 * (hauteur_max / 3) - 10 + 2 / 5 * (hauteur_max / 3) : pas_ordonnee = 3 / 5 * (hauteur_max / 3) : Graphics1.FillRectangle(ejelibre, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee) : Graphics1.DrawRectangle(RegPen, InitLabelX0, InitLabelY0, largeur_max - 52, pas_ordonnee)
        ' Scales the band so the range limit lands on its top edge; e.g. 60 px for a limit of 16
        ' gives 3.75 px per unit.
        UnitéR = pas_ordonnee / StecDiaEtalBas
        y1 = InitLabelY0 + pas_ordonnee
        ' i is the pixel row of value 0. With a height of 300, Diam gives i=97 and Unité=3.75, so
        ' 20 maps to row 22 and -20 to 172; Circ gives i=172 and Unité=3, so 50 maps to 22 and 0
        ' to 172.
        Select Case Numcote
            Case 1
                Unité = (hauteur_max / 3 - 25) / 20
                DMoy = 20
                DR = -20
                i = 2 + hauteur_max / 3 - 5
            Case 2
                Unité = (hauteur_max / 3 - 25) / 30
                DMoy = 30
                DR = -30
                i = 2 + hauteur_max / 3 - 5
            Case 3
                Unité = (2 * (hauteur_max / 3) - 50) / 50
                DMoy = 50
                DR = 0
                i = 22 + 2 * (hauteur_max / 3) - 50
        End Select

        MoySurEtal = (YMoy(Numcote))

        'ABSCISSE
        If TypedeCarte = "Shainin" Then
            StecDiaEtalhaut = DMoy / 2
            Select Case Numcote
                Case 1
                    Unité = (hauteur_max / 2 - 25) / 20
                    DMoy = 20
                    DR = -20
                    i = 2 + hauteur_max / 2 - 5
                Case 2
                    Unité = (hauteur_max / 2 - 25) / 30
                    DMoy = 30
                    DR = -30
                    i = 2 + hauteur_max / 2 - 5
                Case 3
                    Unité = (2 * (hauteur_max / 2) - 50) / 50
                    DMoy = 50
                    DR = 0
                    i = 22 + 2 * (hauteur_max / 2) - 50
            End Select
        End If
        ' YA is the top row of the limit band and InitLabelY0 its bottom; for Circ a negative
        ' lower limit is clipped to the scale bottom DR = 0.
        YA = YC(i, (MoySurEtal + StecDiaEtalhaut))
        InitLabelY0 = YC(i, (MoySurEtal - StecDiaEtalhaut))
        If Numcote = 3 And (MoySurEtal - StecDiaEtalhaut) < 0 Then InitLabelY0 = YC(i, DR)
        'Trace champ de liberte distribu-------------------------------------------------------------------------------
        Graphics1.FillRectangle(ejelibre, InitLabelX0, YA, largeur_max - 52, InitLabelY0 - YA)
        Graphics1.DrawRectangle(RegPen, InitLabelX0, YA, largeur_max - 52, InitLabelY0 - YA)

        'trace ligne médiane

        Graphics1.DrawLine(EtalPen, InitLabelX0, YC(i, MoySurEtal), InitLabelX0 + largeur_max - 52, YC(i, MoySurEtal))
        'trait reperes
        If TypedeCarte <> "Shainin" Then Graphics1.DrawLine(EtalPen, InitLabelX0, YC1(y1, XR), InitLabelX0 + largeur_max - 52, YC1(y1, XR))

        'Trace des lignes isoFidelité moyenne------------------------------------------------------------------------------------------------
        If TypedeCarte <> "Shainin" Then Graphics1.DrawLine(PenL, InitLabelX0, YC(i, (MoySurEtal + (StecDiaEtalhaut / RatioRéglage))), InitLabelX0 + largeur_max - 52, YC(i, (MoySurEtal + (StecDiaEtalhaut / RatioRéglage))))
        If TypedeCarte <> "Shainin" Then Graphics1.DrawLine(PenL, InitLabelX0, YC(i, (MoySurEtal - (StecDiaEtalhaut / RatioRéglage))), InitLabelX0 + largeur_max - 52, YC(i, (MoySurEtal - (StecDiaEtalhaut / RatioRéglage))))

        'Trace des axe de symétrie Haut de la Limite de distribution
        TextSpec = MoySurEtal
        InitLabelX0 = 10
        InitLabelY0 = YC(i, MoySurEtal) - 5 'Trace de la Moyenne
        Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)

        TextSpec = DMoy
        InitLabelX0 = 10
        InitLabelY0 = YC(i, DMoy) - 5 'Trace du haut de l'echelle
        Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)
        TextSpec = DR
        InitLabelX0 = 10
        InitLabelY0 = YC(i, DR) - 5 'Trace du bas de l'echelle
        Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)
        'Trace de la limite basse
        TextSpec = Format(MoySurEtal - StecDiaEtalhaut, "0.0")
        InitLabelX0 = 10
        InitLabelY0 = YC(i, MoySurEtal - StecDiaEtalhaut) - 5
        Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)
        'Trace de la limite haute
        TextSpec = Format(MoySurEtal + StecDiaEtalhaut, "0.0")
        InitLabelX0 = 10
        InitLabelY0 = YC(i, MoySurEtal + StecDiaEtalhaut) - 5
        Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)
        'Trace des axe de symétrie Bas de la Limite de distribution
        If TypedeCarte <> "Shainin" Then
            TextSpec = Format(XR, "0.0")
            InitLabelX0 = 10
            InitLabelY0 = YC1(y1, XR) - 5 'Trace de l'etendue moyenne
            Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)

            TextSpec = Format(StecDiaEtalBas, "0.0")
            InitLabelX0 = 10
            InitLabelY0 = YC1(y1, StecDiaEtalBas) - 5 'Trace de la limite des etendues
            Graphics1.DrawString(TextSpec, Font8, Brush1, New Rectangle(InitLabelX0, InitLabelY0, 25, 15), sf)
        End If

        'Calcul de pasLigeX/nombre d'echantillons
        pasLigeX = (largeur_max - 52) / 17

        'Verifier que la position du curseur n'est pas inférieure à 1
        If Position_curseur < 1 Then Position_curseur = 1
        Defil.Value = Position_curseur
        y2 = 0
        ' With more than 17 samples, 17 are shown starting at the cursor; otherwise all samples
        ' from 1 are shown.
        If nb_echant > 17 Then dernier = Position_curseur + 16 Else dernier = nb_echant
        For j = Position_curseur To dernier
            ' col maps the sample index to grid column 1..17.
            col = j + 1 - Position_curseur
            Tab_Moy(j) = 0
            Tab_Max(j) = Tab_carte.valeur(j, 1, Numcote)
            Tab_Min(j) = Tab_carte.valeur(j, 1, Numcote)

            'champ des cotes
            don(0, col).Value = Format(Tab_carte.valeur(j, 7, Numcote), "000")
            prec_oh = oh
            oh = don(0, col).Value
            don(4, col).Value = ""
            For k = prec_oh + 1 To oh
                If Tab_regl(k, Numcote) <> 0 Then don(4, col).Value = "R"
            Next
            ' Column x position is the 50-px plot edge plus 12 px, then one step per sample.
            XA = 62 + pasLigeX * (j - Position_curseur)

            ' Plots each measurement as a blue dot, copies it into TabMES (indices 1..6) and sums
            ' it for the mean.
            For k = 1 To Tab_carte.taille(j)
                YA = YC(i, Tab_carte.valeur(j, k, Numcote))
                TabMES(k) = Tab_carte.valeur(j, k, Numcote)
                Graphics1.FillEllipse(prise_mesurebrush, XA - 2, YA - 2, 5, 5)
                Tab_Moy(j) = (Tab_Moy(j) + Tab_carte.valeur(j, k, Numcote))

            Next
            Tab_Moy(j) = Tab_Moy(j) / Tab_carte.taille(j)

            'tri croissant des valeurs
            For k = 1 To (Tab_carte.taille(j) - 1)
                For m = k + 1 To Tab_carte.taille(j)
                    If TabMES(m) < TabMES(k) Then
                        swap = TabMES(k)
                        TabMES(k) = TabMES(m)
                        TabMES(m) = swap
                    End If
                Next
            Next
            'Determination du range
            Tab_R(j) = TabMES(Tab_carte.taille(j)) - TabMES(1)

            ' Odd sizes take the middle value; even sizes average the two middle ones (the mean
            ' equals that for two values). E.g. sorted 3,5,6,9 gives 5.5. Sizes outside 2..6 leave
            ' the median at 0.
            Select Case Tab_carte.taille(j)
                Case 2
                    Tab_Med(j) = Tab_Moy(j)
                Case 3
                    Tab_Med(j) = TabMES(2)
                Case 4
                    Tab_Med(j) = (TabMES(2) + TabMES(3)) / 2
                Case 5
                    Tab_Med(j) = TabMES(3)
                Case 6
                    Tab_Med(j) = (TabMES(4) + TabMES(3)) / 2
            End Select
            'Affichage de la mediane, de la moyenne et du range sur la grille****************************-----------------------------------
            don(1, col).Value = Format(Tab_Med(j), "0.0")
            If TypedeCarte = "Mediane" Then
                ' The charted statistic is green only when strictly inside centre ± half-width;
                ' with centre 0 and half-width 6, 5.9 is green and 6.0 is red.
                If Tab_Med(j) < YMoy(Numcote) + StecDiaEtalhaut And Tab_Med(j) > YMoy(Numcote) - StecDiaEtalhaut Then
                    don(1, col).View = vert
                Else
                    don(1, col).View = rouge
                End If
            End If
            don(2, col).Value = Format(Tab_Moy(j), "0.0")
            If TypedeCarte = "Moy_couleur" Then
                If Tab_Moy(j) < YMoy(Numcote) + StecDiaEtalhaut And Tab_Moy(j) > YMoy(Numcote) - StecDiaEtalhaut Then
                    don(2, col).View = vert
                Else
                    don(2, col).View = rouge
                End If
            End If
            don(3, col).Value = Format(Tab_R(j), "0.0")
            ' A range is green only when strictly below the range limit, so a range equal to the
            ' limit is red.
            If Tab_R(j) < StecDiaEtalBas Then
                don(3, col).View = vert
            Else
                don(3, col).View = rouge
            End If


            ' The mean or median point sits 4 px right of the measurement dots so both stay
            ' visible.
            Select Case TypedeCarte
                Case "Moy_couleur"
                    YA = YC(i, Tab_Moy(j))
                Case "Mediane"
                    YA = YC(i, Tab_Med(j))
            End Select
            If TypedeCarte <> "Shainin" Then Graphics1.FillEllipse(Brush_Med, XA + 4, YA - 3, 6, 6)
            ' From the second column on, a line joins the previous point to this one; the previous
            ' value was filled in the earlier pass, and XA + 6 - pasLigeX is the previous point's
            ' x.
            If j > Position_curseur Then
                'trace des reperes à partir de la deuxieme case
                Select Case TypedeCarte
                    Case "Moy_couleur"
                        y2 = YC(i, Tab_Moy(j - 1))
                    Case "Mediane"
                        y2 = YC(i, Tab_Med(j - 1))
                End Select
                If TypedeCarte <> "Shainin" Then Graphics1.DrawLine(PenMed, XA + 6 - pasLigeX, y2, XA + 6, YA)
            End If

            ' Range dot in the lower band, joined to the previous sample's range from the second
            ' column on.
            If TypedeCarte <> "Shainin" Then
                YA = YC1(y1, Tab_R(j))
                Graphics1.FillEllipse(prise_mesurebrush, XA - 2, YA - 2, 6, 6)

                If j > Position_curseur Then
                    y2 = YC1(y1, Tab_R(j - 1))
                    'Trace ligne d'etendue
                    Graphics1.DrawLine(PenMed, XA - pasLigeX, y2, XA, YA)
                End If
            End If
        Next 'fin du remplissage de la grille
        ' Every font, brush, pen and string format is created on each paint, so all are disposed
        ' before returning.
        Font9.Dispose() : Font8.Dispose() : Font10B.Dispose()
        Brush1.Dispose() : Brush2.Dispose() : ejelibre.Dispose() : ejeregl.Dispose() : ejeinact.Dispose()
        prise_mesurebrush.Dispose() : Brush_Med.Dispose() : Brush_etape.Dispose() : sf.Dispose() : sf1.Dispose()
        prise_mesurePen.Dispose() : InfSupPen.Dispose() : PtTinactPen.Dispose() : RefPen.Dispose() : IsoPen.Dispose()
        EtalPen.Dispose() : RegPen.Dispose() : PenMed.Dispose() : PenL.Dispose()

    End Sub
    ''' <summary>
    ''' A close started by the user only hides the form, so it keeps its state and can be shown
    ''' again; closes for other reasons, such as application exit, go ahead.
    ''' </summary>
    Private Sub CartMoyCoul_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True 'annule la fermeture du form
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The statistics button is hidden for Shainin; each activation rebuilds the grid and repaints,
    ''' which returns the view to the newest samples.
    ''' </summary>
    Private Sub CartMoyCoul_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Statistique.Visible = True
        If TypedeCarte = "Shainin" Then Statistique.Visible = False

        ecrit_tableau()
        dessin_carte.Refresh()
    End Sub

    Private Sub CartMoyCoul_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ecrit_tableau()
        dessin_carte.Refresh()
    End Sub

    Private Sub Stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Statistique.Click
        statistique_des_echant()
    End Sub

    ''' <summary>
    ''' Close goes through the FormClosing handler above.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Close()
    End Sub

    ''' <summary>
    ''' A True result from Imprime shows the message that printing failed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim ImpressionDocument As New ClassImpression
        ImpressionDocument.SetDocument(Me)
        If ImpressionDocument.Imprime(True, False) Then MsgBox("Impossible d'imprimer, verfiez qu'une imprimante est installée !")
    End Sub
End Class
