' Interactive control that plots a process distribution against its tolerance limits and lets the
' user shift its mean and change its spread with two scroll bars. All settings live in the co
' structure. init fills co with defaults. The scroll, button and check box handlers change
' moyenne, sigma or gauss, then refresh Histo1. Histo1_Paint redraws everything from co: it picks
' the language table, calls Affichage to update the indicators, draws the curve, limits and
' target, and finally raises modification. When type is below 3 capability indices are shown;
' above 2, inertia values and a parabola of squared distance to the target.
Imports math_stat.Math_stat
Imports elli_design
Imports System.Drawing.Drawing2D

Public Class courbe_gauss
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Settings read by every drawing and display routine. type below 3 selects capability mode and
    ''' type above 2 selects inertia mode. lang selects the label table in Histo1_Paint, from 0 to
    ''' 5.
    ''' </summary>
    Public Structure courbe
        Dim lang As Int16           ' choix langue
        Dim Titre As String         ' titre graph
        Dim type As Int16           ' type (defichage)
        Dim cible As Double         ' valeur cible
        Dim LSI As Double           ' tol min
        Dim LSS As Double           ' tol max
        Dim mini As Double          ' borne min axe horizontal
        Dim Maxi As Double          ' borne max axe horizontal
        Dim Imax As Double          ' inertie maxi
        Dim moyenne As Double       ' réglage actuel (pour la variation de la centrage)
        Dim sigma As Double         ' réglage actuel (pour la variation de la dispersion)
        Dim formattol As String     ' format des tolérances affichées
    End Structure


    ''' <summary>
    ''' Label tables indexed by position: 1 is the upper limit, 2 the lower limit, 3 the target, 4
    ''' and 5 the over and under percentages, and 6 inertia. Every language must keep this order
    ''' because Paint and Affichage read fixed indices.
    ''' </summary>
    Public français() As String = New String() {"", "LSS", "LIS", "Cible", "% hors Maxi", "% hors Mini", "Inertie"}
    Public anglais() As String = New String() {"", "USL", "LSL", "Target", "% over USL", "% under LSL", "Inertia"}
    Public Japonais() As String = New String() {"", "USL", "LSL", "目標値", "USLを超える％", "LSLの下での％", "慣性"}
    Public Allemand() As String = New String() {"", "OTG", "UTG", "Sollwert", "% über OTG", "% unter UTG", "Trägheit"}
    Public Espagnol() As String = New String() {"", "USL", "LSL", "Objetivo", "% sobre USL", "% por debajo de LSL", "Inercia"}
    Public Italien() As String = New String() {"", "USL", "LSL", "Obiettivo", "% oltre USL", "% sotto LSL", "Inerzia"}
    Public Langue() As String
    Dim memo As Int16

    ''' <summary>
    ''' True draws a normal curve; False draws a flat uniform block. The two check box handlers keep
    ''' this in step with the boxes.
    ''' </summary>
    Public gauss As Boolean = True
    Public co As courbe
    Dim elli_design As New elli_design.Design
    Dim design As New Design

    Public Event modification()

    ''' <summary>
    ''' With these defaults the tolerance is 2.095 to 2.105 and sigma is 0.01/6, about 0.001667, so
    ''' Cp is 1. The axis runs from 2.09 to 2.11, and Imax equals that sigma.
    ''' </summary>
    Public Sub init()
        With co
            .Titre = "Titre"
            .type = 1
            .cible = 2.1
            .LSI = .cible - 0.005
            .LSS = .cible + 0.005
            .moyenne = .cible
            .sigma = (.LSS - .LSI) / 6
            .mini = 2.09
            .Maxi = 2.11
            .Imax = .sigma
            .formattol = "0.000"
        End With
        memo = co.lang
    End Sub


    Private Sub courbe_gauss_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failing statement is skipped, so the control still loads even if a later step throws.
        On Error Resume Next
        init()

        Histo1.Refresh()

        'Init scroll bar
        scroll_moy.Maximum = 210
        scroll_moy.Minimum = 0
        Scroll_sig.Maximum = 210
        Scroll_sig.Minimum = 0
        With co
            ' Maps the mean onto the bar, with 100 at the target. Each unit is
            ' 1.3*(LSS-cible)/100, so with the defaults the value 0 means 2.0935 and 200 means
            ' 2.1065. This is the inverse of scroll_moy_Scroll.
            scroll_moy.Value = arrondi(100 + (.moyenne - .cible) * 100 / (1.3 * (.LSS - .cible)))
            ' Value 100 means sigma = tolerance / 6, which init sets; same mapping as Scroll_sig_Scroll.
            Scroll_sig.Value = arrondi(202 - 102 * (.sigma / ((.LSS - .LSI) / 6)))
        End With

    End Sub

    ''' <summary>
    ''' Redraws the whole chart from co on each refresh. The horizontal scale maps mini..Maxi onto
    ''' 0..Pantax pixels, and the baseline sits 20 pixels above the bottom.
    ''' </summary>
    Private Sub Histo1_Paint(sender As Object, e As PaintEventArgs) Handles Histo1.Paint
        Dim g As Graphics = e.Graphics
        Dim i As Int16
        Dim dens, amplim As Double
        Dim affx, affy As Integer
        Dim limy As Integer
        Dim bornx_deb, bornx_fin As Int32
        Dim valpixx, valpixy As Double
        Dim Pantax, Pantaz As Int32
        Dim nb As Int32

        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim police1 As New Font(design.Font, 10)
        Dim police2 As New Font(design.Font, 8)
        Dim plume1 As New SolidBrush(Color.Black)
        Dim police3 As New Font(design.Font, 10, FontStyle.Bold)
        Dim plume2 As New SolidBrush(elli_design.warningCol)
        Dim myStringFormat As New StringFormat
        myStringFormat.Alignment = StringAlignment.Center
        myStringFormat.LineAlignment = StringAlignment.Center
        myStringFormat.FormatFlags = StringFormatFlags.DirectionVertical
        Dim ligne1 As New Pen(elli_design.okCol, 2), ligne2 As New Pen(elli_design.okCol, 1)
        Dim Pantaw, Pantah As Integer
        Dim amplix As Integer

        Pantaw = Histo1.Width
        Pantah = Histo1.Height
        amplix = 0
        ' Pantax leaves a 5 pixel right margin; Pantaz is the top row used for the limit and
        ' target captions.
        Pantax = Pantaw - 5
        Pantaz = 18

        ' From here any statement that throws is skipped, so a bad value such as a zero sigma or
        ' an unknown language still lets the rest of the chart draw.
        On Error Resume Next
        'Recup langue
        Select Case co.lang
            Case 0 ' fr
                Langue = français
                centrer.Text = "Centrer"
                Label1.Text = "Moyenne"
            Case 1 ' En
                Langue = anglais
                centrer.Text = "On the target"
                Label1.Text = "Mean"
            Case 2 ' Jp
                Langue = Japonais
                centrer.Text = "ターゲット"
                Label1.Text = "平均"
            Case 3 ' Allemand
                Langue = Allemand
                centrer.Text = "Zentriert"
                Label1.Text = "Mittelwert"
            Case 4 ' Espagnol
                Langue = Espagnol
                centrer.Text = "centrarse"
                Label1.Text = "Media"
            Case 5 ' Italien
                Langue = Italien
                centrer.Text = "centrare"
                Label1.Text = "Media"
        End Select


        ' Must follow the language selection, because Affichage reads Langue(4), Langue(5) and
        ' Langue(6).
        Affichage()
        With co
            nb = .Titre.Count()
            ' Centres the title roughly, allowing about 6 pixels per character. For a width of 405
            ' and "Titre", this gives 202.5-15-10, stored as 178.
            affx = Pantaw / 2 - nb * 3 - 10
            g.DrawString(.Titre, police3, plume2, affx, 0) ' affichage du nom

            amplim = .Maxi - .mini                                      ' amplitude limites
            ' Pixels per unit of value. With Pantax 400 and the default 0.02 span it is 20000, so
            ' 2.095 falls at x 100 and 2.105 at x 300.
            valpixx = (Pantax - amplix) / amplim                        ' coeff pour pass de val à pixels   
            bornx_deb = 1                                               ' borne minimum ecran
            affy = Pantah - 20                                          ' pixel sur l'ecran
            bornx_fin = Pantaw - 1                                      ' borne max écran
            limy = Pantah - 20
            ' Both ends share the same y, so this is the horizontal baseline across the whole
            ' width.
            g.DrawLine(New Pen(elli_design.getColor(0)), bornx_deb, affy, bornx_fin, limy) ' trace border gauche

            Dim ecartB, ecartR As Int32
            ' Colour channels of the in-tolerance and warning colours, blended per column below.
            Dim codeR As Int32 = elli_design.okCol.R
            Dim codeB As Int32 = elli_design.okCol.B
            Dim codeG As Int32 = elli_design.okCol.G

            Dim alphaf As Int32 = elli_design.warningCol.R
            Dim alphaf1 As Int32 = elli_design.warningCol.B
            Dim alphaf2 As Int32 = elli_design.warningCol.G

            Dim alphaT As Double

            If gauss = True Then

                ' Scales heights so that the value loi_normale gives at the mean reaches
                ' Pantah-100 pixels, leaving room above for captions.
                dens = loi_normale(.moyenne, .moyenne, .sigma)
                valpixy = (Pantah - 100) / dens
                ' The curve is drawn only over mean ± 3 sigma.
                bornx_deb = Int(amplix + (.moyenne - 3 * .sigma - .mini) * valpixx)
                bornx_fin = Int(amplix + (.moyenne + 3 * .sigma - .mini) * valpixx)

                limy = Int(loi_normale(.moyenne - 3 * .sigma, .moyenne, .sigma) * valpixy)
                ' Each step draws one curve segment from the previous height limy to the new one.
                ' It also fills a vertical column whose value is the pixel converted back as mini
                ' + i/valpixx.
                For i = bornx_deb + 1 To bornx_fin + 1
                    affy = Int(loi_normale(.mini + (i - amplix) / valpixx, .moyenne, .sigma) * valpixy)
                    g.DrawLine(Pens.Blue, i - 1, Pantah - 20 - limy, i, Pantah - 20 - affy)
                    limy = affy
                    ' Columns outside LSI..LSS are filled in the warning colour.
                    If .mini + (i - amplix) / valpixx < .LSI Or .mini + (i - amplix) / valpixx > .LSS Then 'warning
                        ligne2.Color = design.warningCol
                        g.DrawLine(ligne2, i, Pantah - 20, i, Pantah - 20 - affy + 1)
                    Else
                        ' Inside the tolerance the fill blends from okCol toward warningCol as
                        ' distance from cible grows. At cible alphaT is 0; at a limit ecartB is
                        ' 200, so alphaT is about 0.78.
                        ecartR = 255 - 200 * Math.Abs(.mini + (i - amplix) / valpixx - .cible) / (.LSS - .cible)
                        ecartB = 200 * Math.Abs(.mini + (i - amplix) / valpixx - .cible) / (.LSS - .cible)
                        alphaT = ((ecartB) * 1 / 255)
                        ligne2.Color = Color.FromArgb(alphaT * alphaf + (1 - alphaT) * codeR, alphaT * alphaf2 + (1 - alphaT) * codeG, alphaT * alphaf1 + (1 - alphaT) * codeB)
                        g.DrawLine(ligne2, i, Pantah - 20, i, Pantah - 20 - affy + 1)
                    End If
                Next
            Else
                ' A uniform law with standard deviation sigma spans mean ± sqrt(3)*sigma. Every
                ' column gets the same height, Pantah-100.
                dens = 1
                valpixy = (Pantah - 100) / dens
                bornx_deb = Int(amplix + (.moyenne - Math.Sqrt(3) * .sigma - .mini) * valpixx)
                bornx_fin = Int(amplix + (.moyenne + Math.Sqrt(3) * .sigma - .mini) * valpixx)
                limy = 0
                For i = bornx_deb + 1 To bornx_fin + 1
                    affy = valpixy
                    limy = affy
                    If .mini + (i - amplix) / valpixx < .LSI Or .mini + (i - amplix) / valpixx > .LSS Then 'warning
                        ligne2.Color = elli_design.warningCol
                        g.DrawLine(ligne2, i, Pantah - 20, i, Pantah - 20 - affy + 1)
                    Else
                        ecartR = 255 - 200 * Math.Abs(.mini + (i - amplix) / valpixx - .cible) / (.LSS - .cible)
                        ecartB = 200 * Math.Abs(.mini + (i - amplix) / valpixx - .cible) / (.LSS - .cible)
                        alphaT = ((ecartB) * 1 / 255)
                        ligne2.Color = Color.FromArgb(alphaT * alphaf + (1 - alphaT) * codeR, alphaT * alphaf2 + (1 - alphaT) * codeG, alphaT * alphaf1 + (1 - alphaT) * codeB)
                        g.DrawLine(ligne2, i, Pantah - 20, i, Pantah - 20 - affy + 1)
                    End If
                Next

            End If

            ' Dash-dot vertical line at the current mean; affy holds an x coordinate here.
            ligne1.DashStyle = Drawing2D.DashStyle.DashDot
            affy = Int(amplix + (.moyenne - .mini) * valpixx)
            limy = Pantaz + 40
            g.DrawLine(ligne1, affy, Pantah - 20, affy, limy)

            '' limite gauche
            affx = Int(amplix + (.LSI - .mini) * valpixx)
            ' Lower limit line with an arrowhead pointing left, outward from the tolerance.
            affy = Pantah - 20
            limy = Pantaz + 40
            Dim polo As New Pen(elli_design.getColor(0), 3)

            g.DrawLine(polo, affx, affy, affx, limy)
            g.DrawLine(polo, affx, limy, affx - 15, limy + 20)
            g.DrawLine(polo, affx, limy + 15, affx - 15, limy + 20)

            '' limite droite
            affy = Int(Pantax - (.Maxi - .LSS) * valpixx)
            ' Upper limit line with an arrowhead pointing right. Pantax-(Maxi-LSS)*valpixx equals
            ' (LSS-mini)*valpixx because Pantax spans the full axis.
            g.DrawLine(polo, affy, Pantah - 20, affy, limy)
            g.DrawLine(polo, affy, limy, affy + 15, limy + 20)
            g.DrawLine(polo, affy, limy + 15, affy + 15, limy + 20)

            ' Captions go above each limit line: the name on row Pantaz and the value, formatted
            ' with formattol, 15 pixels below.
            g.DrawString(Langue(2), police1, plume1, affx - 20, Pantaz)
            g.DrawString(.LSI.ToString(.formattol), police1, plume2, affx - 20, Pantaz + 15)
            g.DrawString(Langue(1), police1, plume1, affy, Pantaz)
            g.DrawString(.LSS.ToString(.formattol), police1, plume2, affy, Pantaz + 15)


            ' Inertia mode: draws the parabola (x-cible)² over the full width and two bars showing
            ' the allowed room.
            If .type > 2 Then
                ligne2.Color = Color.FromArgb(100, 250, 250, 122)
                ' Scales so that the squared distance at mini reaches Pantah-100 pixels; with the
                ' default symmetric axis, Maxi reaches the same height.
                dens = (.mini - .cible) ^ 2
                valpixy = (Pantah - 100) / dens
                limy = (.mini - .cible) ^ 2 * valpixy
                For i = amplix To Pantax
                    affy = ((.mini + (i - amplix) / valpixx - .cible)) ^ 2 * valpixy
                    g.DrawLine(Pens.Yellow, i - 1, Pantah - 20 - limy, i, Pantah - 20 - affy)
                    g.DrawLine(ligne2, i, Pantah - 20, i, Pantah - 20 - affy + 1)
                    limy = affy
                Next

                ' Cadrage
                ligne2.Color = elli_design.getColor(0)
                ligne2.Width = 3

                Dim alpha_var As Double
                ' Largest mean offset that keeps sqrt(offset²+sigma²) within Imax for the current
                ' sigma. For Imax 0.001667 and sigma 0.001 it is about 0.001333. The bar is drawn
                ' around cible and is empty once sigma reaches Imax.
                If .sigma < .Imax Then alpha_var = (.Imax ^ 2 - .sigma ^ 2) ^ (1 / 2) Else alpha_var = 0

                affx = Int(amplix + ((.cible - alpha_var) - .mini) * valpixx)
                affy = Int(amplix + ((.cible + alpha_var) - .mini) * valpixx)

                g.DrawLine(ligne2, affx, Pantaz + 40, affy, Pantaz + 40)
                ' Short vertical tick marking cible on that bar.
                affx = Int(amplix + (.cible - .mini) * valpixx)
                g.DrawLine(ligne2, affx, Pantaz + 44, affx, Pantaz + 36)

                ligne2.Color = elli_design.getColor(0)
                ligne2.Width = 3
                ' Three times the largest sigma allowed for the current offset, drawn 10 pixels
                ' below the baseline around the mean.
                If Math.Abs(.moyenne - .cible) < .Imax Then
                    alpha_var = 3 * (.Imax ^ 2 - (.moyenne - .cible) ^ 2) ^ (1 / 2)
                Else
                    alpha_var = 0
                End If

                affx = Int(amplix + ((.moyenne - alpha_var) - .mini) * valpixx)
                affy = Int(amplix + ((.moyenne + alpha_var) - .mini) * valpixx)
                limy = Pantah - 20

                g.DrawLine(ligne2, affx, limy + 10, affy, limy + 10)
                affx = Int(amplix + (.moyenne - .mini) * valpixx)
                g.DrawLine(ligne2, affx, limy + 10, affx, limy)

            End If

            '' target
            affx = Int(amplix + ((.LSI + .LSS) / 2 - .mini) * valpixx)
            ' The dashed line is placed at the tolerance midpoint, while the caption beside it
            ' prints cible; with the defaults both are 2.1.
            affy = Pantah - 20
            limy = Pantaz + 40
            Dim ligne_cible As New Pen(elli_design.warningCol)
            ligne_cible.DashStyle = Drawing2D.DashStyle.Dash
            g.DrawLine(ligne_cible, affx, affy, affx, limy)


            g.DrawString(Langue(3), police1, plume1, affx - 20, Pantaz)
            g.DrawString(.cible.ToString(.formattol), police1, plume2, affx - 20, Pantaz + 15)
            ' Fonts, brushes and pens are created on each paint, so they are released here before
            ' the next one.
            police1.Dispose() : police2.Dispose() : police3.Dispose() : plume1.Dispose() : plume2.Dispose()
            myStringFormat.Dispose() : ligne1.Dispose() : ligne2.Dispose() : polo.Dispose() : ligne_cible.Dispose()

        End With

        ' Raised after every repaint, so listeners see each change of mean, spread, mode or size.
        RaiseEvent modification()
    End Sub

    Private Sub courbe_gauss_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Histo1.Refresh()
    End Sub

    Private Sub Scroll_sig_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Scroll_sig.Scroll
        With co
            ' Value 100 gives sigma = tolerance / 6, so Cp is 1. Lower values widen the spread:
            ' value 0 gives Cp about 0.5; the bar's last reachable value, 201, gives Cp 102.
            .sigma = (202 - Scroll_sig.Value) / 102 * ((.LSS - .LSI) / 6)
            Histo1.Refresh()
        End With
    End Sub

    Private Sub scroll_moy_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scroll_moy.Scroll
        With co
            ' Inverse of the mapping set in Load: value 100 puts the mean on cible, and with the
            ' defaults value 0 gives 2.0935.
            .moyenne = (scroll_moy.Value - 100) * (1.3 * (.LSS - .cible)) / 100 + .cible
            Histo1.Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Moves the mean to the tolerance midpoint and puts scroll_moy at the matching position, using
    ''' the same mapping as Load.
    ''' </summary>
    Private Sub centrer_Click(sender As Object, e As EventArgs) Handles centrer.Click
        With co
            .moyenne = (.LSI + .LSS) / 2
            scroll_moy.Value = arrondi(100 + (.moyenne - .cible) * 100 / (1.3 * (.LSS - .cible)))
            Histo1.Refresh()
        End With

    End Sub

    Private Sub Cp_Click(sender As Object, e As EventArgs) Handles Cp.Click
        With co
            ' Resets the spread: tolerance/6 (Cp 1) in capability mode, Imax in inertia mode. The
            ' bar position is then derived with the inverse of Scroll_sig_Scroll.
            If .type < 3 Then .sigma = (.LSS - .LSI) / 6 Else .sigma = .Imax
            Scroll_sig.Value = arrondi(202 - 102 * (.sigma / ((.LSS - .LSI) / 6)))
            Histo1.Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Fills the indicator boxes from co. It shows capability results when type is below 3 and
    ''' inertia results when type is above 2, colouring each box with warningCol or okCol.
    ''' </summary>
    Private Sub Affichage()
        Dim alpha As Double
        With co
            aff_moy.Text = .moyenne.ToString("0.000")
            aff_sig.Text = .sigma.ToString("0.000")
            If .type < 3 Then
                ' Cp = tolerance width / (6 sigma); below 1 is shown as a warning.
                alpha = (.LSS - .LSI) / (6 * .sigma)
                aff_cp.Text = alpha.ToString("0.00")
                If alpha < 1 Then
                    aff_cp.BackColor = elli_design.warningCol
                Else
                    aff_cp.BackColor = elli_design.okCol
                End If

                ' Cpk uses the nearer limit. For the defaults with the mean moved to 2.1 + 0.001,
                ' it is 0.004/0.005 = 0.8.
                alpha = Math.Min((.moyenne - .LSI), (.LSS - .moyenne)) / (3 * .sigma)
                Label4.Text = "Cpk"
                aff_cpk.Text = alpha.ToString("0.00")
                If alpha < 1 Then
                    aff_cpk.BackColor = elli_design.warningCol
                Else
                    aff_cpk.BackColor = elli_design.okCol
                End If

                Dim temp As Double
                Dim a, b As Double
                If gauss = True Then
                    ' Percent beyond LSS is 100*(1 - cumulative value at (LSS-mean)/sigma), taken
                    ' from the normal or the uniform function according to gauss.
                    a = 1 : b = (.LSS - .moyenne) / .sigma : temp = LoiNormalecum(b)
                    alpha = (a - temp) * 100
                Else
                    a = 1 : b = (.LSS - .moyenne) / .sigma : temp = LoiUnifCum(b)
                    alpha = (a - temp) * 100
                End If
                Label5.Text = Langue(4)
                aff_Pmax.Text = alpha.ToString("0.00") & " %"
                ' 0.135% is the one-sided normal tail beyond 3 sigma, so the box warns when the
                ' share outside exceeds a centred Cp of 1.
                If alpha > 0.135 Then
                    aff_Pmax.BackColor = elli_design.warningCol
                Else
                    aff_Pmax.BackColor = elli_design.okCol
                End If

                If gauss = True Then
                    ' Same computation toward the lower limit, using (mean-LSI)/sigma.
                    a = 1 : b = (.moyenne - .LSI) / .sigma : temp = LoiNormalecum(b)
                    alpha = (a - temp) * 100
                Else
                    a = 1 : b = (.moyenne - .LSI) / .sigma : temp = LoiUnifCum(b)
                    alpha = (a - temp) * 100
                End If

                Label6.Text = Langue(5)
                Aff_Pmin.Text = alpha.ToString("0.00") & " %"
                If alpha > 0.135 Then
                    Aff_Pmin.BackColor = elli_design.warningCol
                Else
                    Aff_Pmin.BackColor = elli_design.okCol
                End If
            End If


            If .type > 2 Then
                ' In inertia mode the first box shows Imax/sigma, the ratio if the mean were on
                ' target.
                alpha = .Imax / .sigma
                aff_cp.Text = alpha.ToString("0.00")
                If alpha < 1 Then
                    aff_cp.BackColor = elli_design.warningCol
                Else
                    aff_cp.BackColor = elli_design.okCol
                End If

                ' Cpi = Imax / sqrt((mean-cible)² + sigma²). A mean on cible with sigma = Imax
                ' gives 1.
                alpha = .Imax / ((.moyenne - .cible) ^ 2 + .sigma ^ 2) ^ (1 / 2)
                Label4.Text = "Cpi"
                aff_cpk.Text = alpha.ToString("0.00")
                If alpha < 1 Then
                    aff_cpk.BackColor = elli_design.warningCol
                Else
                    aff_cpk.BackColor = elli_design.okCol
                End If

                alpha = .Imax
                Label5.Text = "Imax"
                aff_Pmax.Text = alpha.ToString("0.0000")
                aff_Pmax.BackColor = elli_design.okCol

                ' Current inertia, combining offset and spread; it warns when it exceeds Imax.
                alpha = ((.moyenne - .cible) ^ 2 + .sigma ^ 2) ^ (1 / 2)
                Label6.Text = Langue(6)
                Aff_Pmin.Text = alpha.ToString("0.0000")
                If alpha > .Imax Then
                    Aff_Pmin.BackColor = elli_design.warningCol
                Else
                    Aff_Pmin.BackColor = elli_design.okCol
                End If

            End If

        End With
    End Sub

    Private Sub CheckBox_unif_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_unif.CheckedChanged

    End Sub

    Private Sub CheckBox_gauss_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_gauss.CheckedChanged

    End Sub

    ''' <summary>
    ''' Keeps the two boxes mutually exclusive: unchecking one checks the other, so exactly one law
    ''' is selected before the repaint.
    ''' </summary>
    Private Sub CheckBox_unif_Click(sender As Object, e As EventArgs) Handles CheckBox_unif.Click
        If CheckBox_unif.Checked = True Then
            CheckBox_gauss.Checked = False
            gauss = False
        Else
            CheckBox_gauss.Checked = True
            gauss = True
        End If
        Histo1.Refresh()
    End Sub

    Private Sub CheckBox_gauss_Click(sender As Object, e As EventArgs) Handles CheckBox_gauss.Click
        ' Mirror of CheckBox_unif_Click for the normal-law box.
        If CheckBox_gauss.Checked = True Then
            CheckBox_unif.Checked = False
            gauss = True
        Else
            CheckBox_unif.Checked = True
            gauss = False
        End If
        Histo1.Refresh()
    End Sub
End Class
