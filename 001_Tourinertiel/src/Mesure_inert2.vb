' Runs a measuring bench for a production run of parts. Each Mesure click appends the current
' part's values from Tab_Val to the current sample in Tab_cart. affiche_result then fills the grid
' with each dimension's values, mean, standard deviation, drift and filtered offset, and stores
' the offsets in the shared mesure_moy. calcul_correction turns mesure_moy into ten corrector
' values in tab_correcteur through the pilotage and incidence matrices. T2_Click and
' Dér_le_plus_prob_Click offer other ways to choose correctors. The option controls write shared
' global flags and redraw the last sample, and PictureBox1 plots each dimension against its
' tolerance bands, row by row beside the grid.
Imports math_stat.Math_stat
Imports math_stat.calcul_matrice

Partial Public Class Mesure_inert2
    ''' <summary>
    ''' Cell styles assigned to grid cells to colour them; the Load handler sets their colours and
    ''' alignment before any cell uses them.
    ''' </summary>
    Private blanche As New DataGridViewCellStyle
    Private cyan As New DataGridViewCellStyle
    Private green As New DataGridViewCellStyle
    Private LightSalmon As New DataGridViewCellStyle
    Private Aquamarine As New DataGridViewCellStyle
    Private blue As New DataGridViewCellStyle
    Private gray As New DataGridViewCellStyle
    Private rouge As New DataGridViewCellStyle
    Private blanc As New DataGridViewCellStyle
    ''' <summary>
    ''' Image loaded from the resources on Load and placed in column 13 of each row by Init_affich.
    ''' </summary>
    Dim car As Image
    ''' <summary>
    ''' Index in Tab_Val of the part measured last. Mesure_Click_1 sets it before counting
    ''' Piece_cont down, and Poubelle_Click_1 removes that entry.
    ''' </summary>
    Dim piece_mesuree As Short
    ''' <summary>
    ''' Cuts ExecutablePath at its last backslash to get the program's folder; for example
    ''' "D:\prog\app.exe" gives "D:\prog\" with EndWithBackSlach and "D:\prog" without.
    ''' </summary>
    Public Function AppPath(EndWithBackSlach As Boolean) As String
        Dim ApplicationPath As String = Windows.Forms.Application.ExecutablePath
        If EndWithBackSlach Then
            Return ApplicationPath.Substring(0, (ApplicationPath.LastIndexOf("\") + 1))
        Else
            Return ApplicationPath.Substring(0, (ApplicationPath.LastIndexOf("\")))
        End If
    End Function
    Private Sub Mesure_inert2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close by the user is turned into a hide, so the instance and its grid survive for
        ' the next Show; any other close reason lets the form close.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Sets up the styles and grid layout, copies the shared option flags into the controls, then
    ''' clears the grid for the current sample.
    ''' </summary>
    Private Sub Mesure_inert2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim c As Integer
        car = My.Resources.ResourceManager.GetObject("cartes.gif")
        ' Leaves 140 pixels to the right of the splitter; ResizeEnd applies the same rule.
        SplitContainer1.SplitterDistance = Me.Width - 140
        cyan.BackColor = Color.LightCyan
        cyan.Alignment = DataGridViewContentAlignment.MiddleCenter
        blanche.BackColor = Color.WhiteSmoke
        blanche.Alignment = DataGridViewContentAlignment.MiddleCenter
        green.BackColor = Color.Green
        green.Alignment = DataGridViewContentAlignment.MiddleCenter
        rouge.BackColor = Color.Red
        Aquamarine.BackColor = Color.Aquamarine
        gray.BackColor = Color.Gray
        GridView1.RowHeadersVisible = False
        GridView1.BackgroundColor = Me.BackColor
        GridView1.BorderStyle = BorderStyle.None
        GridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridView1.AllowUserToAddRows = False
        ' One grid row per dimension; cotes_plan is zero-based, hence the +1.
        GridView1.RowCount = UBound(piece.cotes_plan) + 1
        For c = 0 To 13
            GridView1.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
            GridView1.Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
        ' Setting Checked or Value to a value that differs from the control's current one raises
        ' the change handlers, which write the flag back and may redraw the results.
        CheckBox1.Checked = pondération_inertielle
        CheckBox2.Checked = pondération_réglage
        CheckBox3.Checked = Filtrage_écarts
        modif_beta.Value = beta
        cor_complete.Checked = correction_complete
        Me.Text = "Banc de mesure"
        Init_affich()
    End Sub
    ''' <summary>
    ''' Clears the grid for a fresh sample: equal column widths, colour bands, the fixed plan
    ''' columns 0 to 3, blank measurement and statistic columns, and a progress bar reset to 0 of
    ''' Taille_ech. Called on Load, by Newec and on activation when echantillon_actuel lies past the
    ''' end of Tab_cart.
    ''' </summary>
    Public Sub Init_affich()
        Dim c, c1 As Integer
        Dim texte As String
        For c = 0 To 13
            ' Fourteen equal columns share the splitter width minus 7; a splitter of 707 pixels
            ' gives 50 pixels per column.
            GridView1.Columns(c).Width = CInt((SplitContainer1.SplitterDistance - 7) / 14)
        Next
        Label1.Text = piece.nom
        Label2.Text = piece.Ord_fab
        For c = 0 To UBound(piece.cotes_plan)
            ' Columns 0 to 3 hold plan data, 4 to 8 the five individual measurements, 9 and 10 the
            ' mean and standard deviation, and 11 and 12 the drift and the filtered offset.
            For c1 = 0 To 12
                Select Case c1
                    Case 0 To 3
                        GridView1(c1, c).Style = Aquamarine
                    Case 4 To 8
                        GridView1(c1, c).Style = cyan
                    Case 9 To 10
                        GridView1(c1, c).Style = Aquamarine
                    Case 11 To 12
                        GridView1(c1, c).Style = blanche
                    Case 13
                        GridView1(c1, c).Style = gray
                End Select
            Next
            GridView1(13, c).Value = car
        Next
        With piece
            For c = 0 To UBound(piece.cotes_plan)
                ' Column 0 shows the tolerance width; USL 10.05 and LSL 9.95 give "0.100".
                texte = Format(.cotes_plan(c).USL - .cotes_plan(c).LSL, "0.000")
                GridView1(0, c).Value = texte
                texte = Format(.cotes_plan(c).IMax, "0.0000")
                GridView1(1, c).Value = texte
                GridView1(2, c).Value = .cotes_plan(c).Cible
                GridView1(3, c).Value = .cotes_plan(c).Nom
                ' Clears columns 4 to 12 and leaves the image in column 13.
                For c1 = 1 To 9
                    GridView1(3 + c1, c).Value = ""
                Next
            Next
        End With
        ProgressBar1.Maximum = Taille_ech
        ProgressBar1.Value = 0
    End Sub
    ''' <summary>
    ''' num is the index, within the current sample, of the measurement just added. The method
    ''' writes that measurement into column 4+num and re-checks all measurements 0..num against the
    ''' limits. It computes the statistics over those num+1 values, fills mesure_moy and recomputes
    ''' the correctors. In complete-correction mode it then refilters and recomputes a second time.
    ''' </summary>
    Public Sub affiche_result(ByVal num As Integer)
        Dim c, c1, L As Integer
        Dim Texte As String
        Dim Moyenne, ecart_type, U_moy, U_ecart As Double
        ' Holds one dimension's values 0..num for stat_des.
        Dim tableau(num) As Double
        ' Keeps each dimension's raw mean so the complete-correction pass can refilter without
        ' recomputing the statistics.
        Dim moyenne_pour_correcteurs(UBound(piece.cotes_plan)) As Double
        For c = 0 To 13
            GridView1.Columns(c).Width = CInt((SplitContainer1.SplitterDistance - 7) / 14)
        Next
        Label1.Text = piece.nom
        Label2.Text = piece.Ord_fab
        For c = 0 To UBound(piece.cotes_plan)
            For c1 = 0 To 12
                Select Case c1
                    Case 0 To 3
                        GridView1(c1, c).Style = Aquamarine
                    Case 4 To 8
                        GridView1(c1, c).Style = cyan
                    Case 9 To 10
                        GridView1(c1, c).Style = Aquamarine
                    Case 11 To 12
                        GridView1(c1, c).Style = blanche
                    Case 13
                        GridView1(c1, c).Style = gray
                End Select
            Next
        Next
        ' For samples smaller than five, the unused measurement columns are greyed; Taille_ech 3
        ' greys columns 7 and 8.
        If Taille_ech < 5 Then
            For c = Taille_ech + 1 To 5
                For c1 = 0 To 11
                    GridView1(c + 3, c1).Style = gray
                Next
            Next
        End If
        L = num
        ' Steps num back one if it points past the last measurement of the current sample, so the
        ' reads below stay inside ech.
        If num > UBound(Tab_cart(echantillon_actuel).ech) Then num = num - 1
        With piece
            For c = 0 To UBound(piece.cotes_plan)
                Texte = Format(.cotes_plan(c).USL - .cotes_plan(c).LSL, "0.000")
                GridView1(0, c).Value = Texte
                Texte = Format(.cotes_plan(c).IMax, "0.0000")
                GridView1(1, c).Value = Texte
                GridView1(2, c).Value = .cotes_plan(c).Cible
                GridView1(3, c).Value = .cotes_plan(c).Nom
                Texte = Format(Tab_cart(echantillon_actuel).ech(num).x(c), "0.000")
                GridView1(4 + num, c).Value = Texte
            Next
            For c = 0 To UBound(piece.cotes_plan)
                ' Dead-band filtering is re-enabled for every dimension on each call; only the
                ' complete-correction loop below turns it off.
                tab_filtrage_cote(c) = True
                ' Every measurement taken so far is checked again. Its cell turns red when above
                ' USL or below LSL, because the styles were reset at the top of the method.
                For c1 = 0 To num
                    If Tab_cart(echantillon_actuel).ech(c1).x(c) > .cotes_plan(c).USL _
                    Or Tab_cart(echantillon_actuel).ech(c1).x(c) < .cotes_plan(c).LSL Then
                        GridView1(4 + c1, c).Style = rouge
                    End If
                    tableau(c1) = Tab_cart(echantillon_actuel).ech(c1).x(c)
                Next
                ' stat_des returns, through its arguments, the mean and standard deviation of
                ' tableau.
                stat_des(tableau, Moyenne, ecart_type, U_moy, U_ecart)
                moyenne_pour_correcteurs(c) = Moyenne
                Texte = Format(Moyenne, "0.000")
                GridView1(9, c).Value = Texte
                Texte = Format(ecart_type, "0.0000")
                ' The standard deviation is shown only once there are at least two measurements.
                If num > 0 Then GridView1(10, c).Value = Texte
                ' Column 11 is mean minus target and column 12 is target minus mean, so their
                ' signs are opposite. Target 10 and mean 10.02 give 0.020 in column 11 and -0.020
                ' in column 12 before filtering.
                Texte = Format(Moyenne - .cotes_plan(c).Cible, "0.000")
                GridView1(11, c).Value = Texte
                ' mesure_moy is indexed from 1 to match the 1-based matrices in calcul_correction,
                ' and N is the num+1 measurements taken so far.
                mesure_moy(c + 1) = filtrage(.cotes_plan(c).Cible - Moyenne, c, num + 1)
                Texte = Format(mesure_moy(c + 1), "0.000")
                GridView1(12, c).Value = Texte
                ' The drift cell turns red only when an offset survives filtering.
                If mesure_moy(c + 1) = 0 Then
                    GridView1(11, c).Style = Aquamarine
                Else
                    GridView1(11, c).Style = rouge
                End If
            Next
        End With
        calcul_correction()
        ' Every dimension touched by a non-zero corrector, meaning a non-zero entry in that
        ' corrector's column of Matrice_incidence, loses its dead band. Offsets are then
        ' refiltered and the correctors recomputed. tab_correcteur does not change inside the Do
        ' loop, so its second pass clears nothing and the loop ends after at most two passes.
        If correction_complete Then
            Dim fin_boucle As Boolean = False
            Dim c2 As Integer

            Do Until fin_boucle = True
                fin_boucle = True
                For c = 0 To 9
                    If tab_correcteur(c) <> 0 Then
                        For c1 = 0 To UBound(piece.cotes_plan)
                            If Matrice_incidence(c1 + 1, c + 1) <> 0 Then
                                If tab_filtrage_cote(c1) Then
                                    tab_filtrage_cote(c1) = False
                                    fin_boucle = False
                                End If
                            End If
                        Next
                    End If
                Next
            Loop
            With piece
                For c2 = 0 To UBound(piece.cotes_plan)
                    ' With the dead band off for affected dimensions, filtrage returns their full
                    ' offset, still scaled when pondération_réglage is set.
                    mesure_moy(c2 + 1) = filtrage(.cotes_plan(c2).Cible - moyenne_pour_correcteurs(c2), c2, num + 1)
                    Texte = Format(mesure_moy(c2 + 1), "0.000")
                    GridView1(12, c2).Value = Texte
                    If mesure_moy(c2 + 1) = 0 Then
                        GridView1(11, c2).Style = Aquamarine
                    Else
                        GridView1(11, c2).Style = rouge
                    End If
                Next
            End With
            calcul_correction()
        End If
        ' Forces PictureBox1_Paint1 to redraw with the new sample.
        PictureBox1.Refresh()
    End Sub
    ''' <summary>
    ''' moyenne is an offset, target minus mean. Within the dead band, the larger of 3·SigCT/√N and
    ''' √(IMax²−SigCT²)−t_beta·SigCT/√N, the result is 0 unless filtering is off for that dimension.
    ''' With SigCT 0.01 and N = 4 the first bound is 0.015, so an offset of 0.01 becomes 0 when the
    ''' second bound is not larger.
    ''' </summary>
    Private Function filtrage(moyenne As Double, num_cote As Integer, N As Integer) As Double
        Dim filtrage_ecarts As Double
        If Filtrage_écarts Then
            Dim t_beta As Double
            Dim borne_ecart As Double
            Dim borne_ecartI As Double
            t_beta = loinormale_inverse(1 - beta)
            borne_ecart = 3 * piece.cotes_plan(num_cote).SigCT / Math.Sqrt(N)
            ' If IMax is below SigCT, Math.Sqrt returns NaN. Math.Max then gives NaN, the
            ' comparison below is false, and the offset passes unfiltered.
            borne_ecartI = Math.Sqrt(piece.cotes_plan(num_cote).IMax ^ 2 - piece.cotes_plan(num_cote).SigCT ^ 2) - t_beta * piece.cotes_plan(num_cote).SigCT / Math.Sqrt(N)
            ' Without filtre_beta only the 3·SigCT/√N bound applies.
            If filtre_beta = False Then borne_ecartI = 0
            filtrage_ecarts = Math.Max(borne_ecart, borne_ecartI)
            If Math.Abs(moyenne) < filtrage_ecarts And tab_filtrage_cote(num_cote) = True Then
                filtrage = 0
            Else
                filtrage = moyenne
            End If
        Else
            filtrage = moyenne
        End If
        ' Scales the offset by N·r²/(9+N·r²) with r = offset/SigCT. With N = 4 and offset =
        ' 1.5·SigCT, N·r² is 9 and the fraction is 0.5, so half the offset is kept. Large offsets
        ' keep close to all of it and small ones close to none.
        If pondération_réglage Then
            Dim rap_i_cor As Double
            Dim fraction As Double
            rap_i_cor = filtrage / piece.cotes_plan(num_cote).SigCT
            fraction = N * rap_i_cor ^ 2 / (9 + N * rap_i_cor ^ 2)
            filtrage = fraction * filtrage
        End If
    End Function
    ''' <summary>
    ''' Keeps the Load layout rule after a resize: splitter at width minus 140, 14 equal columns.
    ''' </summary>
    Private Sub Mesure_inert2_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Dim c As Integer
        SplitContainer1.SplitterDistance = Me.Width - 140
        For c = 0 To 13
            GridView1.Columns(c).Width = CInt((SplitContainer1.SplitterDistance - 7) / 14)
        Next
    End Sub
    ''' <summary>
    ''' Draws one band per dimension, aligned with the grid rows. Red fills the full width and light
    ''' green fills x0..X. Yellow and green inner bands come from the filtering bounds, blue dots
    ''' mark each measurement, magenta marks the mean, and a dashed red line marks the target. The
    ''' horizontal scale maps the tolerance width onto x0..X, centred on the target at XC.
    ''' </summary>
    Private Sub PictureBox1_Paint1(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Dim grTouteColonne As Graphics
        Dim Police10, police8 As Font
        Dim Attributs As SolidBrush
        Dim pinceauRouge As SolidBrush
        Dim Forma As StringFormat
        Dim critereverti, critererouge As Pen
        Dim ico As Short
        Dim ic As Short
        Dim X, x0, XC As Integer
        Dim y_debut_cote, y_fin_cote, DX As Integer
        Dim h, w As Integer
        Dim moyenne_tait, s_tait, U_moy, U_tait As Double
        Dim nb_mesures As Integer
        Dim taille_cote, ligne_min As Integer

        grTouteColonne = e.Graphics
        Police10 = New System.Drawing.Font("Arial", 10)
        police8 = New System.Drawing.Font("Arial", 8)
        Attributs = New SolidBrush(System.Drawing.Color.Black)
        pinceauRouge = New SolidBrush(System.Drawing.Color.Red)
        Forma = New StringFormat
        Forma.Alignment = StringAlignment.Center
        Forma.LineAlignment = StringAlignment.Center
        Forma.FormatFlags = StringFormatFlags.DirectionVertical
        critereverti = New Pen(System.Drawing.Color.Green, 2)
        critererouge = New Pen(System.Drawing.Color.Red, 1)
        critererouge.DashStyle = Drawing2D.DashStyle.Dash

        h = PictureBox1.Height
        w = PictureBox1.Width
        ' Any error while drawing, or a missing Tab_cart, jumps to err, where the fonts, brushes
        ' and pens are disposed.
        On Error GoTo err

        If Tab_cart Is Nothing Then GoTo err
        ' Holds the current sample's values of one dimension for stat_des.
        Dim moyenne(UBound(Tab_cart(echantillon_actuel).ech)) As Double

        x0 = 10 'le trait commence à 10 pixels du bord de l'écran
        ' The right end sits 10 pixels from the edge, and XC, midway between the ends, is where
        ' the target is drawn.
        X = w - 10
        XC = CInt((x0 + X) / 2)

        Attributs.Color = Drawing.Color.Green
        grTouteColonne.DrawString("Cible", police8, Attributs, XC - 15, 2)
        Attributs.Color = Drawing.Color.Blue
        grTouteColonne.DrawString("-IM", police8, Attributs, XC - 35, 2)
        grTouteColonne.DrawString("IM", police8, Attributs, XC + 18, 2)
        Attributs.Color = Drawing.Color.Red
        grTouteColonne.DrawString("LSL", police8, Attributs, 0, 2)
        grTouteColonne.DrawString("USL", police8, Attributs, w - 22, 2)

        ' y_fin_cote serves as the band height of 19 pixels in FillRectangle, not as an end
        ' coordinate. Bands start at 20, below the header labels, and advance by each grid row's
        ' height.
        y_fin_cote = 19
        y_debut_cote = 20
        For ic = 0 To UBound(piece.cotes_plan)
            grTouteColonne.FillRectangle(Brushes.Red, 0, y_debut_cote, w, y_fin_cote)
            grTouteColonne.FillRectangle(Brushes.LightGreen, x0, y_debut_cote, X - x0, y_fin_cote)

            Dim ecartbetaI, t_beta, ecartinf As Double
            ' Number of measurements in the current sample, used as N in the band widths.
            nb_mesures = UBound(Tab_cart(echantillon_actuel).ech) + 1
            Dim temp As Double = 1 - beta
            t_beta = loinormale_inverse(temp)
            ecartbetaI = Math.Sqrt(piece.cotes_plan(ic).IMax ^ 2 - piece.cotes_plan(ic).SigCT ^ 2) - t_beta * piece.cotes_plan(ic).SigCT / Math.Sqrt(nb_mesures)
            ' The yellow band's half-width in pixels is (XC−x0)·ecartbetaI/(3·IMax), centred on
            ' XC.
            ecartinf = 3 * piece.cotes_plan(ic).IMax / ecartbetaI
            ligne_min = Int(XC - ((XC - x0) / ecartinf))
            taille_cote = Int(2 * (XC - x0) / ecartinf)
            If filtre_beta And Filtrage_écarts Then
                grTouteColonne.FillRectangle(Brushes.Yellow, ligne_min, y_debut_cote, taille_cote, y_fin_cote)
            End If
            ecartinf = piece.cotes_plan(ic).IMax / piece.cotes_plan(ic).SigCT
            ' The green band's half-width is (XC−x0)·SigCT/(IMax·√N). With x0 10, XC 60,
            ' SigCT/IMax 0.3 and N = 4 it is 7.5, giving a start of 52 and a width of 15.
            ligne_min = Int(XC - ((XC - x0) / (ecartinf * Math.Sqrt(nb_mesures))))
            taille_cote = Int(2 * (XC - x0) / (ecartinf * Math.Sqrt(nb_mesures)))
            If Filtrage_écarts Then
                grTouteColonne.FillRectangle(Brushes.Green, ligne_min, y_debut_cote, taille_cote, y_fin_cote)
            End If
            ' Pixels per unit of the dimension, stored as an Integer so the scale is rounded; 100
            ' pixels over a tolerance of 0.1 gives 1000.
            DX = (X - x0) / (piece.cotes_plan(ic).USL - piece.cotes_plan(ic).LSL)
            For ico = 0 To UBound(Tab_cart(echantillon_actuel).ech)
                ' taille_cote is reused as an x position: (value − target)·DX + XC.
                taille_cote = Int((Tab_cart(echantillon_actuel).ech(ico).x(ic) - piece.cotes_plan(ic).Cible) * DX + XC)
                moyenne(ico) = Tab_cart(echantillon_actuel).ech(ico).x(ic)
                grTouteColonne.FillEllipse(Brushes.Blue, CInt(taille_cote) - 3, y_debut_cote + 6, 6, 6)
            Next
            stat_des(moyenne, moyenne_tait, s_tait, U_moy, U_tait)
            taille_cote = Int((moyenne_tait - piece.cotes_plan(ic).Cible) * DX + XC)
            grTouteColonne.FillEllipse(Brushes.Magenta, CInt(taille_cote) - 4, y_debut_cote + 5, 8, 8)
            ' Moves down by this row's grid height so the next band lines up with the next grid
            ' row.
            y_debut_cote = y_debut_cote + GridView1.Rows(ic).Height
        Next
        'enfin on dessine le trait vertical de la cible
        X = XC
        y_debut_cote = 20
        ' The target line spans all rows, using row 1's height times the row count.
        y_fin_cote = y_debut_cote + GridView1.Rows(1).Height * (UBound(piece.cotes_plan) + 1)
        grTouteColonne.DrawLine(critererouge, X, y_debut_cote, X, y_fin_cote)
' Reached after normal drawing as well as after an error, so disposal always runs.
err:
        Police10.Dispose()
        police8.Dispose()
        Attributs.Dispose()
        pinceauRouge.Dispose()
        Forma.Dispose()
        critereverti.Dispose()
        critererouge.Dispose()
    End Sub
    ''' <summary>
    ''' If echantillon_actuel has moved past the end of Tab_cart, the grid is cleared for the new
    ''' sample. The controls are then resynchronised with the shared flags.
    ''' </summary>
    Private Sub Mesure_inert2_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If IsArray(Tab_cart) Then
            If UBound(Tab_cart) < echantillon_actuel Then Init_affich()
        End If
        CheckBox1.Checked = pondération_inertielle
        CheckBox2.Checked = pondération_réglage
        CheckBox3.Checked = Filtrage_écarts
        modif_beta.Value = beta
        Check_filtre_beta.Checked = filtre_beta
        cor_complete.Checked = correction_complete
    End Sub
    ''' <summary>
    ''' A click on the content of any cell opens Form_cartes2 for that row's dimension index; any
    ''' error is ignored.
    ''' </summary>
    Private Sub GridView1_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridView1.CellContentClick
        Dim C As Integer = e.ColumnIndex
        Dim L As Integer = e.RowIndex
        On Error Resume Next
        Form_cartes2.num_cotes = L
        Form_cartes2.Show()
    End Sub
    ''' <summary>
    ''' Stores the flag, then, if the last sample holds data, redraws with the last index of that
    ''' sample's ech so the grid and correctors reflect the new option. On Error Resume Next lets
    ''' the nested IsArray checks meet a missing element without stopping; the next four handlers
    ''' follow the same pattern.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        pondération_réglage = CheckBox2.Checked
        On Error Resume Next
        If IsArray(Tab_cart) Then
            If IsArray(Tab_cart(UBound(Tab_cart)).ech) Then
                If IsArray(Tab_cart(UBound(Tab_cart)).ech(UBound(Tab_cart(UBound(Tab_cart)).ech)).x) Then
                    affiche_result(UBound(Tab_cart(UBound(Tab_cart)).ech))
                End If
            End If
        End If
    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Only stores the flag; it takes effect at the next calcul_correction.
        pondération_inertielle = CheckBox1.Checked
    End Sub
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        Filtrage_écarts = CheckBox3.Checked
        On Error Resume Next
        If IsArray(Tab_cart) Then
            If IsArray(Tab_cart(UBound(Tab_cart)).ech) Then
                If IsArray(Tab_cart(UBound(Tab_cart)).ech(UBound(Tab_cart(UBound(Tab_cart)).ech)).x) Then
                    affiche_result(UBound(Tab_cart(UBound(Tab_cart)).ech))
                End If
            End If
        End If
    End Sub
    Private Sub Check_filtre_beta_CheckedChanged(sender As Object, e As EventArgs) Handles Check_filtre_beta.CheckedChanged
        filtre_beta = Check_filtre_beta.Checked
        On Error Resume Next
        If IsArray(Tab_cart) Then
            If IsArray(Tab_cart(UBound(Tab_cart)).ech) Then
                If IsArray(Tab_cart(UBound(Tab_cart)).ech(UBound(Tab_cart(UBound(Tab_cart)).ech)).x) Then
                    affiche_result(UBound(Tab_cart(UBound(Tab_cart)).ech))
                End If
            End If
        End If
    End Sub
    Private Sub modif_beta_ValueChanged_1(sender As Object, e As EventArgs) Handles modif_beta.ValueChanged
        ' beta sets t_beta in filtrage and the yellow band width in the plot.
        beta = modif_beta.Value
        On Error Resume Next
        If IsArray(Tab_cart) Then
            If IsArray(Tab_cart(UBound(Tab_cart)).ech) Then
                If IsArray(Tab_cart(UBound(Tab_cart)).ech(UBound(Tab_cart(UBound(Tab_cart)).ech)).x) Then
                    affiche_result(UBound(Tab_cart(UBound(Tab_cart)).ech))
                End If
            End If
        End If
    End Sub
    Private Sub cor_complete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cor_complete.CheckedChanged
        correction_complete = cor_complete.Checked
        On Error Resume Next
        If IsArray(Tab_cart) Then
            If IsArray(Tab_cart(UBound(Tab_cart)).ech) Then
                If IsArray(Tab_cart(UBound(Tab_cart)).ech(UBound(Tab_cart(UBound(Tab_cart)).ech)).x) Then
                    affiche_result(UBound(Tab_cart(UBound(Tab_cart)).ech))
                End If
            End If
        End If
    End Sub
    Public Sub New()
        ' cette procédure est appelée par Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Removes the part just measured from Tab_Val by shifting later parts down one place, then shrinks
    ''' the array. The button disables itself, so only one part can be discarded per measurement.
    ''' </summary>
    Private Sub Poubelle_Click_1(sender As Object, e As EventArgs) Handles Poubelle.Click
        Dim c As Short
        If Piece_cont > 0 Then
            If Total_prod > 0 Then
                For c = piece_mesuree To Total_prod - 1
                    Tab_Val(c) = Tab_Val(c + 1)
                Next
                Total_prod = Total_prod - 1
                ' ReDim Preserve keeps indexes 0..Total_prod. With Total_prod 5 and piece_mesuree
                ' 2, entries 3 to 5 move down to 2 to 4 and the array shrinks to 0..4.
                ReDim Preserve Tab_Val(Total_prod)
                If Piece_cont > Total_prod Then Piece_cont = Total_prod

                ' The counter is shown with four digits; 42 gives "0042".
                Form_principale.Compteur_prod.Text = Format(Total_prod, "0000")
            End If
        End If
        Num_mesu.Text = Format(Piece_cont, "#")
        cmd_Num.Value = Piece_cont
        Poubelle.Enabled = False
    End Sub
    ''' <summary>
    ''' Acts only when scrolling ends and clamps the part number to 1..Total_prod. Writing
    ''' Num_mesu.Text also raises TextChanged, which clamps again.
    ''' </summary>
    Private Sub cmd_Num_Scroll_1(sender As Object, e As ScrollEventArgs) Handles cmd_Num.Scroll
        Select Case e.Type
            Case ScrollEventType.EndScroll
                Piece_cont = e.NewValue
                If Piece_cont = 0 Then Piece_cont = 1
                If Piece_cont > Total_prod Then Piece_cont = Total_prod
                Num_mesu.Text = Piece_cont
        End Select
    End Sub
    ''' <summary>
    ''' Charges 3 to the clock and to Cout, then appends the part Piece_cont to the current sample.
    ''' Tab_cart is created on first use and grows by one slot when echantillon_actuel passes its
    ''' end. Parts are measured counting down from Piece_cont.
    ''' </summary>
    Private Sub Mesure_Click_1(sender As Object, e As EventArgs) Handles Mesure.Click
        Dim Num_ech As Integer
        Dim clock As Form_principale
        If Piece_cont = 0 Then Exit Sub
        clock = Form_principale
        clock.Affiche_heure(3)
        Form_principale.clock.Refresh()
        Cout += 3
        Affiche_cout()

        If Not IsArray(Tab_cart) Then
            ReDim Tab_cart(0)
            echantillon_actuel = 0
        End If
        If UBound(Tab_cart) < echantillon_actuel Then ReDim Preserve Tab_cart(UBound(Tab_cart) + 1)

        If IsArray(Tab_cart(echantillon_actuel).ech) Then
            ' A sample is full when its last index equals Taille_ech − 1; Taille_ech 5 allows
            ' indexes 0 to 4.
            If UBound(Tab_cart(echantillon_actuel).ech) = Taille_ech - 1 Then
                MsgBox("Taille maximale atteinte", MsgBoxStyle.OkOnly, "Mesure")
                Exit Sub
            End If
            Num_ech = UBound(Tab_cart(echantillon_actuel).ech) + 1
            ReDim Preserve Tab_cart(echantillon_actuel).ech(Num_ech)
        Else
            Num_ech = 0
            ReDim Tab_cart(echantillon_actuel).ech(0)
        End If
        Tab_cart(echantillon_actuel).ech(Num_ech) = Tab_Val(Piece_cont)
        Call affiche_result(Num_ech)
        ' Recorded before the decrement so Poubelle removes the part just measured and not the
        ' next one.
        piece_mesuree = Piece_cont
        Piece_cont = Piece_cont - 1
        ' Counting stops at part 1, and the Mesure button is disabled.
        If Piece_cont < 1 Then
            Piece_cont = 1
            Mesure.Enabled = False
        End If
        Num_mesu.Text = Format(Piece_cont, "#")
        cmd_Num.Value = Piece_cont
        ProgressBar1.Maximum = Taille_ech
        ProgressBar1.Value = Num_ech + 1
        Poubelle.Enabled = True
    End Sub
    ''' <summary>
    ''' Moves to the next sample only when the current one is full; otherwise nothing changes. An
    ''' error, such as a missing Tab_cart, jumps to fin.
    ''' </summary>
    Private Sub Newec_Click_1(sender As Object, e As EventArgs) Handles Newec.Click
        On Error GoTo fin
        If IsArray(Tab_cart(echantillon_actuel).ech) Then
            If UBound(Tab_cart(echantillon_actuel).ech) = Taille_ech - 1 Then
                echantillon_actuel = echantillon_actuel + 1
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        ProgressBar1.Maximum = Taille_ech
        ProgressBar1.Value = 0
        Init_affich()
        Poubelle.Enabled = False
fin:
    End Sub
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Recomputes the correctors from the current mesure_moy before the Correcteurs form shows
        ' them.
        calcul_correction()
        Correcteurs.Show()
        Correcteurs.Activate()
    End Sub
    Private Sub aff_cartes_Click_1(sender As Object, e As EventArgs) Handles aff_cartes.Click
        On Error Resume Next
        Form_cartes2.Show()
    End Sub
    Private Sub capa_Click_1(sender As Object, e As EventArgs) Handles capa.Click
        If IsArray(Tab_cart) Then
            ' The capability summary opens only once Tab_cart holds at least three samples.
            If UBound(Tab_cart) > 1 Then
                Synthèse_capabilite.Show()
            End If
        End If
    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' More than four characters means the last part; otherwise Val reads the number, so "abc"
    ''' gives 0 and then 1. The result is clamped to 1..Total_prod, and with Total_prod 0 it ends at
    ''' 0, which makes Mesure_Click_1 return at once.
    ''' </summary>
    Private Sub Num_mesu_TextChanged(sender As Object, e As EventArgs) Handles Num_mesu.TextChanged
        Mesure.Enabled = True
        If Len(Num_mesu.Text) > 4 Then
            Piece_cont = Total_prod
        Else
            Piece_cont = Val(Num_mesu.Text)
        End If
        If Piece_cont = 0 Then Piece_cont = 1
        If Piece_cont > Total_prod Then Piece_cont = Total_prod
        cmd_Num.Value = Piece_cont
    End Sub
    ' on calcule les correcteurs et les montants de recentrage
    Private Sub calcul_correction()
        ' Arrays are 1-based and sized for 12 dimensions and 10 correctors; index 0 is left at
        ' zero. The method builds the diagonal covariance of the dimensions, computes the
        ' corrections from the pilotage matrix, propagates the covariance to the correctors, and
        ' optionally zeroes corrections inside their 3-sigma band.
        Dim c, c1 As Integer
        Dim correction(10), cmi2(12), matricedeCovariances(12, 12), matricedeCovariances_finale(10, 10), cmi(10) As Double
        'On commence par contruire la matrice de covariance diagonale qui est composée des incertitudes de type b.
        For c = 1 To 12
            For c1 = 1 To 12
                matricedeCovariances(c, c1) = 0
            Next
            ' cotes_plan is zero-based while the matrices start at 1, hence c − 1.
            matricedeCovariances(c, c) = Math.Pow(piece.cotes_plan(c - 1).SigCT, 2)
        Next
        ' conctruction de la matrice de covariance des correcteurs
        Dim matricedeCovariances_correcteurs(UBound(matrice_pilotage), UBound(matricedeCovariances, 2)) As Double
        ' Shapes follow Matrice_incidence: its transpose, a corrector-by-corrector square, and a
        ' dimension-by-corrector product.
        Dim matrice_transposee(UBound(Matrice_incidence, 2), UBound(Matrice_incidence, 1)) As Double
        Dim matrice_carre(UBound(Matrice_incidence, 2), UBound(Matrice_incidence, 2)) As Double
        Dim matrice_retour(UBound(Matrice_incidence, 1), UBound(matrice_carre, 2)) As Double
        Dim erreur As Boolean
        Dim Matrice_incidence_inertielle(12, 10) As Double
        ' ======================================================================================================================
        '   mise à la norme 3 sigma du vecteur colonne
        ' ======================================================================================================================

        For c = 1 To 12
            For c1 = 1 To 10
                ' Each dimension's row of the incidence matrix is divided by that dimension's
                ' IMax.
                Matrice_incidence_inertielle(c, c1) = Matrice_incidence(c, c1) / piece.cotes_plan(c - 1).IMax
            Next
        Next

        If pondération_inertielle Then
            For c = 1 To 12
                ' Offsets, and so their variances, are scaled by the same IMax so they match the
                ' scaled incidence rows.
                cmi2(c) = mesure_moy(c) / piece.cotes_plan(c - 1).IMax
                matricedeCovariances(c, c) /= Math.Pow(piece.cotes_plan(c - 1).IMax, 2)
            Next
            ' The corrections come from matrice_pilotage_ponderee applied to the IMax-scaled
            ' offsets in cmi2.
            MAT_VECT_MUL(matrice_pilotage_ponderee, cmi2, correction)
            ' The chain multiplies pilotage by covariance, forms AᵀA of the scaled incidence,
            ' passes it to MAT_INV, and multiplies on to a 10 by 10 matrix whose diagonal is read
            ' as the correctors' variances.
            MAT_MUL(matrice_pilotage_ponderee, matricedeCovariances, matricedeCovariances_correcteurs)
            MAT_TRA(Matrice_incidence_inertielle, matrice_transposee)
            MAT_MUL(matrice_transposee, Matrice_incidence_inertielle, matrice_carre)
            MAT_INV(matrice_carre, erreur)
            MAT_MUL(Matrice_incidence_inertielle, matrice_carre, matrice_retour)
            MAT_MUL(matricedeCovariances_correcteurs, matrice_retour, matricedeCovariances_finale)

            For c1 = 1 To 10
                ' A variance of 0.0001 gives a threshold of 0.03, so a correction of 0.02 is
                ' zeroed when filtrage_sur_correcteurs is set.
                cmi(c1) = 3 * Math.Sqrt(matricedeCovariances_finale(c1, c1))
                If filtrage_sur_correcteurs Then
                    If Math.Abs(correction(c1)) < cmi(c1) Then correction(c1) = 0
                End If
            Next
        Else
            ' Same steps without weighting, using matrice_pilotage, Matrice_incidence and
            ' mesure_moy directly.
            MAT_VECT_MUL(matrice_pilotage, mesure_moy, correction)
            MAT_MUL(matrice_pilotage, matricedeCovariances, matricedeCovariances_correcteurs)
            MAT_TRA(Matrice_incidence, matrice_transposee)
            MAT_MUL(matrice_transposee, Matrice_incidence, matrice_carre)
            MAT_INV(matrice_carre, erreur)
            MAT_MUL(Matrice_incidence, matrice_carre, matrice_retour)
            MAT_MUL(matricedeCovariances_correcteurs, matrice_retour, matricedeCovariances_finale)

            For c1 = 1 To 10
                cmi(c1) = 3 * Math.Sqrt(matricedeCovariances_finale(c1, c1))
                If filtrage_sur_correcteurs Then
                    If Math.Abs(correction(c1)) < cmi(c1) Then correction(c1) = 0
                End If
            Next
        End If
        For c = 0 To 9
            ' correction(1..10) maps to tab_correcteur(0..9), rounded to four decimals; 0.012346
            ' gives 0.0123.
            tab_correcteur(c) = Math.Round(correction(c + 1) * 10000) / 10000
        Next
    End Sub
    ''' <summary>
    ''' Tests one corrector, a 1-based column of Matrice_incidence. It keeps the dimensions with a
    ''' non-zero entry, builds their diagonal covariance k²·SigCT², and computes T =
    ''' Taille_ech·mᵀΣ⁻¹m over their offsets m. It returns True while T does not exceed
    ''' khi2Inv(0.9973, count). One dimension with k = 1, SigCT 0.01, offset 0.02 and Taille_ech 5
    ''' gives T = 20. With no dimension touched, T2_max stays 0.
    ''' </summary>
    Public Function T2_OK(ByVal num_correcteur As Integer) As Boolean
        Dim num_cotes_modif As Integer = 0
        Dim c, c1, c2 As Integer

        For c = 1 To 12
            If Matrice_incidence(c, num_correcteur) <> 0 Then num_cotes_modif = num_cotes_modif + 1
        Next
        Dim T, T2_max As Double
        Dim erreur As Boolean
        Dim mcor() As Double
        Dim matricedeCovariances_modif(num_cotes_modif, num_cotes_modif) As Double
        Dim matrice_pilotage_modif(num_cotes_modif) As Double
        For c = 1 To num_cotes_modif
            For c1 = 1 To num_cotes_modif
                matricedeCovariances_modif(c, c1) = 0
            Next
        Next
        c2 = 0
        For c = 1 To 12
            If Matrice_incidence(c, num_correcteur) <> 0 Then
                c2 = c2 + 1
                ' Covariance of a dimension's offset as seen through the corrector: the incidence
                ' coefficient squared times SigCT squared.
                matricedeCovariances_modif(c2, c2) = Math.Pow(Matrice_incidence(c, num_correcteur), 2) * Math.Pow(piece.cotes_plan(c - 1).SigCT, 2)
                matrice_pilotage_modif(c2) = mesure_moy(c)
            End If
        Next
        MAT_INV(matricedeCovariances_modif, erreur)
        MAT_VECT_MUL(matricedeCovariances_modif, matrice_pilotage_modif, mcor)
        VECT_VECT_MUL(matrice_pilotage_modif, mcor, T)
        T = T * Taille_ech

        If num_cotes_modif > 0 Then
            T2_max = khi2Inv(0.9973, num_cotes_modif)
        End If
        If T2_max < T Then
            T2_OK = False
        Else
            T2_OK = True
        End If
        On Error Resume Next
    End Function
    ''' <summary>
    ''' Hides all 20 indicator labels. When affiche is set, it shows one per corrector: the V label
    ''' when tab_correcteur is zero and the R label otherwise. Indexes 0 to 4 map to T01X, T02Xa,
    ''' T02Xb, T03X and T04X, and 5 to 9 to T01Z, T02Z, T03Za, T03Zb and T04Z.
    ''' </summary>
    Public Sub etat_correcteurs(ByVal affiche As Boolean)
        TableLayoutPanel_Correcteurs.Visible = True
        et_T01XV.Visible = False
        et_T01XR.Visible = False
        et_T01ZV.Visible = False
        et_T01ZR.Visible = False
        et_T02XaR.Visible = False
        et_T02XaV.Visible = False
        et_T02XbR.Visible = False
        et_T02XbV.Visible = False
        et_T02ZR.Visible = False
        et_T02ZV.Visible = False
        et_T03XR.Visible = False
        et_T03XV.Visible = False
        et_T03ZaR.Visible = False
        et_T03ZaV.Visible = False
        et_T03ZbR.Visible = False
        et_T03ZbV.Visible = False
        et_T04XR.Visible = False
        et_T04XV.Visible = False
        et_T04ZR.Visible = False
        et_T04ZV.Visible = False
        If affiche Then


            If tab_correcteur(0) = 0 Then
                et_T01XV.Visible = True
            Else
                et_T01XR.Visible = True
            End If
            If tab_correcteur(1) = 0 Then
                et_T02XaV.Visible = True
            Else
                et_T02XaR.Visible = True
            End If
            If tab_correcteur(2) = 0 Then
                et_T02XbV.Visible = True
            Else
                et_T02XbR.Visible = True
            End If
            If tab_correcteur(3) = 0 Then
                et_T03XV.Visible = True
            Else
                et_T03XR.Visible = True
            End If
            If tab_correcteur(4) = 0 Then
                et_T04XV.Visible = True
            Else
                et_T04XR.Visible = True
            End If
            If tab_correcteur(5) = 0 Then
                et_T01ZV.Visible = True
            Else
                et_T01ZR.Visible = True
            End If
            If tab_correcteur(6) = 0 Then
                et_T02ZV.Visible = True
            Else
                et_T02ZR.Visible = True
            End If
            If tab_correcteur(7) = 0 Then
                et_T03ZaV.Visible = True
            Else
                et_T03ZaR.Visible = True
            End If
            If tab_correcteur(8) = 0 Then
                et_T03ZbV.Visible = True
            Else
                et_T03ZbR.Visible = True
            End If
            If tab_correcteur(9) = 0 Then
                et_T04ZV.Visible = True
            Else
                et_T04ZR.Visible = True
            End If
        End If

    End Sub
    Private Sub CorrecteurY_CheckedChanged(sender As Object, e As EventArgs)
        ' Hides the corrector panel and every indicator label.
        TableLayoutPanel_Correcteurs.Visible = False
        et_T01XV.Visible = False
        et_T01XR.Visible = False
        et_T01ZV.Visible = False
        et_T01ZR.Visible = False
        et_T02XaR.Visible = False
        et_T02XaV.Visible = False
        et_T02XbR.Visible = False
        et_T02XbV.Visible = False
        et_T02ZR.Visible = False
        et_T02ZV.Visible = False
        et_T03XR.Visible = False
        et_T03XV.Visible = False
        et_T03ZaR.Visible = False
        et_T03ZaV.Visible = False
        et_T03ZbR.Visible = False
        et_T03ZbV.Visible = False
        et_T04XR.Visible = False
        et_T04XV.Visible = False
        et_T04ZR.Visible = False
        et_T04ZV.Visible = False
    End Sub
    ''' <summary>
    ''' tab_cor marks removed correctors with True; nb_correcteurs must equal the number left False.
    ''' The method fits the offsets by least squares on the kept columns, weighted by IMax when
    ''' pondération_inertielle is set, and fills correction in ascending order of the kept
    ''' correctors. It returns the geometric mean over 12 dimensions of
    ''' min(IMax/√(residual²+SigCT²), 3). IMax 0.03, SigCT 0.01 and residual 0.02 give about 1.34
    ''' for that dimension.
    ''' </summary>
    Private Function calcul_moyenne_capa(ByRef tab_cor() As Boolean, ByRef nb_correcteurs As Integer, ByRef correction() As Double) As Double

        Dim c, c1, c2 As Integer
        Dim matrice_pilotage_reduite(12, nb_correcteurs) As Double
        Dim matricedeCovariances_reduite(nb_correcteurs, 12) As Double
        Dim matrice_pilotage_reduite_ponderee(12, nb_correcteurs) As Double
        Dim matricedeCovariances_reduite_ponderees(nb_correcteurs, 12) As Double
        Dim mesure_moy_pond() As Double
        Dim correction_reduite() As Double
        Dim reste_float() As Double
        Dim capa_recentree, capa_recentree_correcteur As Double

        c2 = 0
        For c = 1 To 10
            ' A Boolean False compares equal to 0 here, so this selects the correctors that are
            ' kept.
            If tab_cor(c) = 0 Then
                c2 = c2 + 1
                For c1 = 1 To 12
                    matrice_pilotage_reduite(c1, c2) = Matrice_incidence(c1, c)
                Next
            End If
        Next
        For c = 1 To 12
            For c1 = 1 To nb_correcteurs
                matrice_pilotage_reduite_ponderee(c, c1) = matrice_pilotage_reduite(c, c1) / piece.cotes_plan(c - 1).IMax
            Next
        Next

        ReDim mesure_moy_pond(12)
        ReDim correction_reduite(nb_correcteurs)

        ' Both pseudo-inverses are computed; the weighting flag picks which one is used.
        pseudo_inverse_gauss(matrice_pilotage_reduite, matricedeCovariances_reduite)
        pseudo_inverse_gauss(matrice_pilotage_reduite_ponderee, matricedeCovariances_reduite_ponderees)


        If pondération_inertielle Then
            For c = 1 To 12
                mesure_moy_pond(c) = mesure_moy(c) / piece.cotes_plan(c - 1).IMax
            Next
            MAT_VECT_MUL(matricedeCovariances_reduite_ponderees, mesure_moy_pond, correction)
        Else
            MAT_VECT_MUL(matricedeCovariances_reduite, mesure_moy, correction)
        End If
        ReDim reste_float(12)
        ' Predicted effect of the corrections on each dimension; the loop below subtracts it from
        ' the measured offset to get the residual.
        MAT_VECT_MUL(matrice_pilotage_reduite, correction, reste_float)
        capa_recentree = 1

        For c1 = 1 To 12
            reste_float(c1) = -reste_float(c1) + mesure_moy(c1)
            ' The cap at 3 keeps one well-centred dimension from dominating the product.
            capa_recentree_correcteur = Math.Min(piece.cotes_plan(c1 - 1).IMax / (reste_float(c1) ^ 2 + piece.cotes_plan(c1 - 1).SigCT ^ 2) ^ 0.5, 3)
            capa_recentree = capa_recentree_correcteur * capa_recentree

        Next
        ' The twelfth root turns the product into a geometric mean.
        calcul_moyenne_capa = capa_recentree ^ (1 / 12)
    End Function
    ''' <summary>
    ''' Greedy backward elimination. config_best_of(k,·) is the best removal mask with k correctors
    ''' kept, and capa_best_of(k) is its score. Level 10 keeps all correctors, and capa_best_of(0)
    ''' is the score with no correction at all. Each later level starts from the previous level's
    ''' best mask and tries removing each corrector still active.
    ''' </summary>
    Private Sub Dér_le_plus_prob_Click(sender As Object, e As EventArgs) Handles Dér_le_plus_prob.Click
        Dim c, c1, c2 As Integer
        Dim moyenne_capa, capa_test As Double
        moyenne_capa = 0
        ReDim config_best_of(10, 10)
        ReDim capa_best_of(10)
        If Not test_matrice() Then Exit Sub
        ' Closed now and shown at the end, so it opens on the new results.
        Dereglage_lpp.Close()

        méthode_dlpp = "Backward"

        For c1 = 1 To 10
            Masque_correcteur(c1) = False
            config_best_of(10, c1) = False
        Next

        Dim Nb_correcteurs_valides As Integer = 10
        Dim ecart(Nb_correcteurs_valides) As Double
        capa_best_of(10) = calcul_moyenne_capa(Masque_correcteur, Nb_correcteurs_valides, ecart)
        Dim capa_init As Double
        capa_init = 1
        For c = 1 To 12
            ' Same per-dimension score as in calcul_moyenne_capa, with the raw offset as the
            ' residual because no corrector is applied.
            Dim capa_recentree_correcteur As Double = Math.Min(piece.cotes_plan(c - 1).IMax / Math.Pow(mesure_moy(c) ^ 2 + piece.cotes_plan(c - 1).SigCT ^ 2, 0.5), 3)
            capa_init = capa_recentree_correcteur * capa_init
        Next
        capa_best_of(0) = capa_init ^ (1 / 12)

        For c = 1 To 9
            Nb_correcteurs_valides = 10 - c
            moyenne_capa = 0
            For c1 = 1 To 10
                For c2 = 1 To 10
                    Masque_correcteur(c2) = config_best_of(10 - c + 1, c2)
                Next
                ' Only correctors still active in the inherited mask are tried.
                If Masque_correcteur(c1) = False Then
                    Masque_correcteur(c1) = True
                    ReDim ecart(Nb_correcteurs_valides)
                    capa_test = calcul_moyenne_capa(Masque_correcteur, Nb_correcteurs_valides, ecart)
                    ' The best score is reset at each level, so the first candidate is taken at
                    ' least once; a tie keeps the earlier corrector.
                    If capa_test > moyenne_capa Then
                        moyenne_capa = capa_test
                        capa_best_of(10 - c) = capa_test
                        For c2 = 1 To 10
                            config_best_of(10 - c, c2) = Masque_correcteur(c2)
                        Next
                    End If
                End If

            Next
        Next
        Dereglage_lpp.Show()
    End Sub
    ''' <summary>
    ''' Rebuilds the corrections for the best configuration with Nb_correcteurs_valides correctors,
    ''' which needs Dér_le_plus_prob_Click to have filled config_best_of. It writes them into
    ''' tab_correcteur, with removed correctors set to 0, and shows them.
    ''' </summary>
    Sub affiche_correction_lpp(ByRef Nb_correcteurs_valides As Integer)
        Dim c, c1 As Integer
        Dim moyenne_capa As Double
        Correcteurs.Close()
        For c1 = 1 To 10
            Masque_correcteur(c1) = config_best_of(Nb_correcteurs_valides, c1)
        Next
        Dim ecart(Nb_correcteurs_valides) As Double
        moyenne_capa = calcul_moyenne_capa(Masque_correcteur, Nb_correcteurs_valides, ecart)
        c1 = 0
        ' c1 walks the reduced vector in the order calcul_moyenne_capa built it: ascending
        ' corrector index among the kept ones.
        For c = 1 To 10
            If Masque_correcteur(c) = False Then
                c1 = c1 + 1
                tab_correcteur(c - 1) = Math.Round(ecart(c1) * 10000) / 10000
            Else
                tab_correcteur(c - 1) = 0
            End If
        Next
        etat_correcteurs(True)
        Correcteurs.Show()
    End Sub
    ''' <summary>
    ''' Sums every entry of Matrice_incidence, index 0 included, and treats a sum of 0 as a matrix
    ''' not yet entered.
    ''' </summary>
    Public Function test_matrice() As Boolean
        Dim som As Double
        Dim c, c1 As Integer

        For c = 0 To UBound(Matrice_incidence, 1)
            For c1 = 0 To UBound(Matrice_incidence, 2)
                som = som + Matrice_incidence(c, c1)
            Next
        Next
        If som = 0 Then
            test_matrice = False
            MsgBox("Cette fonction n'est possible que si vous avez saisi la matrice d'incidence", MsgBoxStyle.Information, "Fonction inaccessible")
        Else
            test_matrice = True
        End If
    End Function
    ''' <summary>
    ''' Selects only the correctors whose T² test fails, fits the offsets by least squares on those
    ''' columns, IMax-weighted when pondération_inertielle is set, and writes the results to
    ''' tab_correcteur, with the other correctors at 0.
    ''' </summary>
    Private Sub T2_Click(sender As Object, e As EventArgs) Handles T2.Click
        Dim num_cotes_modif As Integer = 0
        Dim c, c1, c2 As Integer
        Dim num_correcteur(10) As Boolean
        If Not test_matrice() Then Exit Sub
        TableLayoutPanel_Correcteurs.Visible = False
        ' If these boxes were checked, clearing them runs their handlers, which clear the shared
        ' flags and redraw. mesure_moy is then recomputed without the dead band and complete
        ' correction before the tests read it.
        CheckBox3.Checked = False
        cor_complete.Checked = False
        Correcteurs.Close()
        etat_correcteurs(False)

        num_cotes_modif = 0
        For c = 1 To 10
            ' True means the statistic stays within its limit, so that corrector is left out.
            If T2_OK(c) Then
                num_correcteur(c) = False
            Else
                num_cotes_modif = num_cotes_modif + 1
                num_correcteur(c) = True
            End If
        Next
        ' Despite its name, matricedeCovariances_modif holds the selected incidence columns, and
        ' matrice_pilotage_inverse receives their pseudo-inverse.
        Dim matricedeCovariances_modif(12, num_cotes_modif) As Double
        Dim matrice_pilotage_inverse(num_cotes_modif, 12) As Double
        Dim matrice_pilotage_modif_pond(12, num_cotes_modif) As Double
        Dim matricedeCovariances_modif_pond(num_cotes_modif, 12) As Double
        c2 = 0
        For c = 1 To 10
            If num_correcteur(c) Then
                c2 = c2 + 1
                For c1 = 1 To 12
                    matricedeCovariances_modif(c1, c2) = Matrice_incidence(c1, c)
                Next
            End If
        Next
        Dim matrice_correcteur_modif(), matrice_correcteur_pond() As Double
        For c = 1 To 12
            For c1 = 1 To num_cotes_modif
                matrice_pilotage_modif_pond(c, c1) = matricedeCovariances_modif(c, c1) / piece.cotes_plan(c - 1).IMax

            Next
        Next

        ReDim matrice_correcteur_modif(12)
        ReDim matrice_correcteur_pond(num_cotes_modif)

        pseudo_inverse_gauss(matricedeCovariances_modif, matrice_pilotage_inverse)
        pseudo_inverse_gauss(matrice_pilotage_modif_pond, matricedeCovariances_modif_pond)

        If pondération_inertielle Then
            For c = 1 To 12
                matrice_correcteur_modif(c) = mesure_moy(c) / piece.cotes_plan(c - 1).IMax
            Next
            MAT_VECT_MUL(matricedeCovariances_modif_pond, matrice_correcteur_modif, matrice_correcteur_pond)
        Else
            MAT_VECT_MUL(matrice_pilotage_inverse, mesure_moy, matrice_correcteur_pond)
        End If
        c2 = 0
        For c = 0 To 9
            If num_correcteur(c + 1) Then
                c2 = c2 + 1
                ' c2 walks the reduced vector in ascending order of the selected correctors.
                tab_correcteur(c) = Math.Round(matrice_correcteur_pond(c2) * 10000) / 10000
            Else
                tab_correcteur(c) = 0
            End If
        Next
        etat_correcteurs(True)
        Correcteurs.Show()

    End Sub
End Class
