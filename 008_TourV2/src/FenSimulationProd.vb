' Simulates a lathe production station: the user enters diameter and length corrections, validates
' them, changes the cutting insert, and runs batches of parts whose dimensions drift with tool
' wear and carry Gaussian noise. Corrections come in through text boxes or scroll bars kept in
' step, with scroll value = correction × 1000 + 200. ButValider adds them into Diamval and
' Longval, which Calc_Diam and Calc_long read. Production_Click fills Tab_Val part by part, with
' wear counted by prod_outil, which But_ChangerPlaquette resets. The timers then play the
' animation, advance the clock and cost, and re-enable the buttons when the run is over.
Imports SourceGrid
Imports Meta.Numerics.Statistics
Imports math_stat

Public Class FenSimulationProd

    ''' <summary>
    ''' Last valid correction text typed. One field serves both boxes, so a rejected entry in either
    ''' box is replaced by the last valid text typed in either one.
    ''' </summary>
    Dim memoire As String

    ''' <summary>
    ''' Runs when a box is left. If the text does not parse or contains a space, it is replaced by
    ''' the saved text, or by "0,000" if nothing was saved, and the caret is moved to the end.
    ''' </summary>
    Private Sub verif_regl(textbox As TextBox)

        Dim val As Double

        If Double.TryParse(textbox.Text, val) = False Or textbox.Text.Contains(" ") Then
            If Not String.IsNullOrEmpty(memoire) Then
                textbox.Text = memoire
            Else
                textbox.Text = "0,000"
            End If
            textbox.SelectionStart = textbox.TextLength
            textbox.ScrollToCaret()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release. It saves valid text, clamps the correction to ±0.200, and moves
    ''' the scroll bar to match. For example, 0.05 gives position 250, and -0.2 gives 0.
    ''' </summary>
    Private Sub form_regl(textbox As TextBox, hScrollBar As HScrollBar)

        Dim val As Double
        Dim result As Boolean

        result = Double.TryParse(textbox.Text, val)

        If result = True And textbox.Text.Contains(" ") = False Then
            memoire = textbox.Text
        End If

        ' If parsing fails, val is left at 0, so the bar goes back to its centre position of 200.
        If result = True Then

            ' The text is converted to a number for this comparison. An entry such as "0,350" is
            ' rewritten as "0,200".
            If textbox.Text > 0.2 Then
                textbox.Text = "0,200"
                val = 0.2
                textbox.SelectionStart = textbox.TextLength
                textbox.ScrollToCaret()
            End If
            If val < -0.2 Then
                textbox.Text = "-0,200"
                val = -0.2
                textbox.SelectionStart = textbox.TextLength
                textbox.ScrollToCaret()
            End If
        End If

        val = (val * 1000) + 200

        ' The range test stops an out-of-range position from being written to the bar.
        If val >= 0 And val <= 409 Then
            hScrollBar.Value = val
        End If

    End Sub


    Private Sub TextBoxProdDiam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxProdDiam.KeyPress
        Dim val As Double
        Double.TryParse(TextBoxProdDiam.Text, val)
        ' Only digits, backspace, comma and minus are accepted. The comma is the decimal separator
        ' throughout this form.
        If (Not (Char.IsDigit(e.KeyChar) = True) And Not (e.KeyChar = CChar(ChrW(Keys.Back))) And Not (e.KeyChar = ",") And Not (e.KeyChar = "-")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxProdLong_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxProdLong.KeyPress
        Dim val As Double
        Double.TryParse(TextBoxProdLong.Text, val)
        If (Not (Char.IsDigit(e.KeyChar) = True) And Not (e.KeyChar = CChar(ChrW(Keys.Back))) And Not (e.KeyChar = ",") And Not (e.KeyChar = "-")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxProdDiam_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxProdDiam.KeyUp
        form_regl(TextBoxProdDiam, HScrollBarProdDiam)

    End Sub

    Private Sub TextBoxProdLong_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxProdLong.KeyUp
        form_regl(TextBoxProdLong, HScrollBarProdLong)

    End Sub

    Private Sub TextBoxProdDiam_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProdDiam.Leave
        verif_regl(TextBoxProdDiam)
    End Sub


    Private Sub TextBoxProdDiam_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProdDiam.MouseEnter
    End Sub

    Private Sub TextBoxProdLong_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProdLong.MouseEnter
        verif_regl(TextBoxProdLong)
    End Sub

    Private Sub TextBoxProdLong_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProdLong.Leave
        verif_regl(TextBoxProdLong)
    End Sub

    Private Sub TextBoxProdDiam_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProdDiam.TextChanged
        If TextBoxProdDiam.Text.Contains("-") Then
            TextBoxProdDiam.MaxLength = 6
        Else
            TextBoxProdDiam.MaxLength = 6
        End If
        ' Double.MaxValue is treated as the failure value. Otherwise the value is kept, and the
        ' text is rewritten with three decimals when the box is not being typed in.
        ' PointVirgule works on a copy: given the Text property itself, it would write the padded
        ' text back into the box at each keystroke.
        Dim texte As String = TextBoxProdDiam.Text
        If PointVirgule(texte) <> Double.MaxValue Then
            ReglageDiam = PointVirgule(texte)
            If Not TextBoxProdDiam.Focused Then TextBoxProdDiam.Text = Format(ReglageDiam, "0.000")
        End If
    End Sub

    ''' <summary>
    ''' Does the same work as the diameter handler above, for the length correction.
    ''' </summary>
    Private Sub TextBoxProdLong_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxProdLong.TextChanged
        If TextBoxProdLong.Text.Contains("-") Then
            TextBoxProdLong.MaxLength = 6
        Else
            TextBoxProdLong.MaxLength = 6
        End If
        Dim texte As String = TextBoxProdLong.Text
        If PointVirgule(texte) <> Double.MaxValue Then
            ReglageLong = PointVirgule(texte)
            If Not TextBoxProdLong.Focused Then TextBoxProdLong.Text = Format(ReglageLong, "0.000")
        End If
    End Sub

    Private Sub HScrollBarProdDiam_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarProdDiam.Scroll
        ' Only the release of the thumb (EndScroll) is acted on. Position 250 becomes (250 - 200)
        ' / 1000 = 0.050. Writing the text then fires TextChanged.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                ReglageDiam = (eventArgs.NewValue - 200) / 1000
                TextBoxProdDiam.Text = Format(ReglageDiam, "0.000")
        End Select
    End Sub

    Private Sub HScrollBarProdLong_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarProdLong.Scroll
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                ReglageLong = (eventArgs.NewValue - 200) / 1000
                TextBoxProdLong.Text = Format(ReglageLong, "0.000")
        End Select
    End Sub

    ''' <summary>
    ''' Copies the typed quantity into Lot, forced into the range 1 to 300. A typed 0 becomes 1 and
    ''' 450 becomes 300.
    ''' </summary>
    Private Sub NumericUpDownProdQte_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownProdQte.KeyUp
        Dim texte As String = NumericUpDownProdQte.Value
        texte = PointVirgule(texte)
        Lot = Val(texte)
        If Lot = 0 Then Lot = 1
        If Lot > 300 Then Lot = 300
        NumericUpDownProdQte.Value = Lot
    End Sub

    Private Sub NumericUpDownProdQte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumericUpDownProdQte.KeyPress
        ' Blocks negative quantities. The text is tested, not Value: reading Value while the user types
        ' makes Mono's NumericUpDown drop the typed number.
        If e.KeyChar = "-" Or NumericUpDownProdQte.Text = "0" Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Gives a part's concentricity for a tool that has made Num parts since the last insert
    ''' change. The result is the absolute value of a base offset plus Gaussian noise, truncated to
    ''' three decimals. If type_evolution is not 1, 2 or 3, the result is 0.
    ''' </summary>
    Private Function Calc_conc(ByRef Num As Short)

        Dim Konc As Double = 0
        Dim Noyau As Double
        Dim Ecart As Double

        Dim bb As Double = 0.0104 / FonctionsGenerales.Cm ' Ecart type concentricité
        FonctionsGenerales.Tab_S(3) = 10.4

        Select Case FonctionsGenerales.type_evolution

            Case 1

                bb = 0.0104 / FonctionsGenerales.Cm
                FonctionsGenerales.Tab_S(3) = 10.4 'Classique

                Noyau = 0.01
                ' Past 1100 parts, the spread grows by 0.4% per part, capped at twice the base. At
                ' 1200 the factor is 0.004 × 100 + 1 = 1.4, and the cap is reached at 1350. The
                ' base offset also jumps from 0.01 to 0.022.
                If Num > 1100 Then
                    Ecart = bb * (0.004 * (Num - 1100) + 1)
                    If Ecart > 2 * bb Then Ecart = bb * 2
                    bb = Ecart
                    Noyau = 0.022
                End If
                Konc = Math.Abs(Noyau + math_stat.Math_stat.gauss(bb))


            Case 2

                Noyau = 0.01
                If Num > 1100 Then
                    Ecart = bb * (0.004 * (Num - 1100) + 1)
                    If Ecart > 2 * bb Then Ecart = bb * 2
                    bb = Ecart
                    Noyau = 0.022
                End If
                Konc = Math.Abs(Noyau + math_stat.Math_stat.gauss(bb))

            Case 3

                Noyau = 0.01
                If Num > 1100 Then
                    Ecart = bb * (0.004 * (Num - 1100) + 1)
                    If Ecart > 2 * bb Then Ecart = bb * 2
                    bb = Ecart
                    Noyau = 0.022
                End If
                Konc = Math.Abs(Noyau + math_stat.Math_stat.gauss(bb))

        End Select

        Calc_conc = Int(Konc * 1000) / 1000

    End Function

    ''' <summary>
    ''' Gives a part's diameter: Diamval, plus a wear drift that depends on the part count, plus
    ''' Gaussian noise, plus a linear term in dynamique_diam. The sum is floored to three decimals,
    ''' so 10.01234 gives 10.012.
    ''' </summary>
    Private Function Calc_Diam(ByRef Num As Short)

        Dim bb As Double
        Dim evolution, ert As Double

        ' The noise spread steps up with wear: ×1.33 above 1150 parts, ×2 above 1250, and ×3 above
        ' 1400. Mode 1 then replaces these values with fixed spreads.
        If Num < 1151 Then bb = 0.00666 / FonctionsGenerales.Cm
        If Num > 1150 Then bb = 0.00666 / FonctionsGenerales.Cm * 1.33
        If Num > 1250 Then bb = 0.00666 / FonctionsGenerales.Cm * 2
        If Num > 1400 Then bb = 0.00666 / FonctionsGenerales.Cm * 3

        Select Case FonctionsGenerales.type_evolution

            Case 1

                If Num < 1201 Then bb = 0.0035
                If Num > 1200 Then bb = 0.0042
                If Num > 1600 Then bb = 0.006

                ' Up to 1000 parts, the drift is a slope minus a sine with a period of about 1000
                ' parts (0.006283 ≈ 2π/1000). At 250 parts: 0.00325 - 0.0045 = -0.00125.
                If Num < 1001 Then evolution = (Num * 0.000013) - (0.0045 * Math.Sin(0.006283 * Num))
                ' The segments join: at 1000 parts the sine is close to zero, so both formulas
                ' give about 0.013.
                If Num > 1000 And Num < 1501 Then evolution = 0.013 + (Num - 1000) * 0.00002
                ' Above 1500 parts a quadratic term is added. At 1800: 0.013 + 0.016 +
                ' 90000/3000000 = 0.059.
                If Num > 1500 Then evolution = 0.013 + (Num - 1000) * 0.00002 + (((Num - 1500) ^ 2) / 3000000)

            Case 2

                If Num < 1001 Then evolution = (Num * 0.000013) - (0.0045 * Math.Sin(0.006283 * Num))
                If Num > 1000 And Num < 1501 Then evolution = 0.013 + (Num - 1000) * 0.00002
                If Num > 1500 Then evolution = 0.013 + (Num - 1000) * 0.00002 + (((Num - 1500) ^ 2) / 3000000)

            Case 3

                ' Mode 3 uses a steeper slope and an offset of 0.023 instead of 0.013. Its
                ' segments join in the same way.
                If Num < 1001 Then evolution = (Num * 0.000023) - (0.0045 * Math.Sin(0.006283 * Num))
                If Num > 1000 And Num < 1501 Then evolution = 0.023 + (Num - 1000) * 0.00002
                If Num > 1500 Then evolution = 0.023 + (Num - 1000) * 0.00002 + (((Num - 1500) ^ 2) / 3000000)

        End Select

        ert = math_stat.Math_stat.gauss(bb)

        Calc_Diam = Int((Diamval + evolution + ert + Num * dynamique_diam / 1000) * 1000) / 1000


    End Function

    ''' <summary>
    ''' Builds a part's length the same way Calc_Diam builds the diameter, using Longval, its own
    ''' drift segments and dynamique_long.
    ''' </summary>
    Private Function Calc_long(ByRef Num As Short)

        Dim bb As Double
        Dim evolution, ert As Double

        If Num < 1151 Then bb = 0.01 / FonctionsGenerales.Cm
        If Num > 1150 Then bb = 0.01 / FonctionsGenerales.Cm * 1.33
        If Num > 1250 Then bb = 0.01 / FonctionsGenerales.Cm * 2
        If Num > 1400 Then bb = 0.01 / FonctionsGenerales.Cm * 3

        Select Case FonctionsGenerales.type_evolution

            Case 1

                If Num < 1401 Then bb = 0.0025
                If Num > 1400 And Num < 1901 Then bb = 0.004
                If Num > 1900 Then bb = 0.008

                ' The drift is piecewise linear and continuous. At 1400 parts it is 0.035, at 1700
                ' it is 0.05, and at 1800 it is 0.05 + 100 × 0.00009 = 0.059.
                If Num < 1401 Then evolution = Num * 0.000025
                If Num > 1400 And Num < 1701 Then evolution = 0.035 + (Num - 1400) * 0.00005
                If Num > 1700 Then evolution = 0.05 + (Num - 1700) * 0.00009

            Case 2

                ' Mode 2 uses a gentler first slope. Its offsets of 0.0252 and 0.0402 keep the
                ' segments joined at 1400 and 1700.
                If Num < 1401 Then evolution = Num * 0.000018
                If Num > 1400 And Num < 1701 Then evolution = 0.0252 + (Num - 1400) * 0.00005
                If Num > 1700 Then evolution = 0.0402 + (Num - 1700) * 0.00009

            Case 3

                If Num < 1401 Then evolution = Num * 0.000025
                If Num > 1400 And Num < 1701 Then evolution = 0.035 + (Num - 1400) * 0.00005
                If Num > 1700 Then evolution = 0.05 + (Num - 1700) * 0.00009
        End Select

        ert = math_stat.Math_stat.gauss(bb)


        Calc_long = Int((Longval + evolution + ert + Num * dynamique_long / 1000) * 1000) / 1000

    End Function

    ''' <summary>
    ''' Drives the production animation. It sets Timer1's clock interval from the batch size, and
    ''' when the run ends it restores the controls.
    ''' </summary>
    Private Sub Horloge_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Horloge.Tick

        ' The cases are tested in order, so Lot 61 to 150 reaches the last branch. Examples: Lot
        ' 10 gives 490 ms, Lot 100 gives 95 ms, and Lot 200 gives 13195/200 ≈ 66 ms.
        Select Case Lot
            Case 1
                Timer1.Interval = 2000
            Case Is < 61
                Timer1.Interval = 4900 / Lot
            Case Is > 150
                Timer1.Interval = 13195 / Lot
            Case Is > 60
                Timer1.Interval = 9520 / Lot
        End Select

        Timer1.Enabled = True

        Select Case EtatAnim
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            Case 6
        End Select
        ' EtatAnim cycles through the values 1 to 7.
        EtatAnim += 1
        If EtatAnim = 8 Then EtatAnim = 1

        compteur = compteur + 1
        ' compteur starts at 1. With Lot = 1 the run ends at 8; from Lot 2 upward, 15 is reached
        ' first, so the run ends after 14 ticks.
        If compteur = (Lot * 7) + 1 Or compteur = 15 Then
            Timer1.Enabled = False

            Horloge.Enabled = False
            compteur = 1
            EtatAnim = 1

            FenSimulation.Mesure.Enabled = True

            But_ChangerPlaquette.Enabled = True
            ' The capability and Cmc commands become available only after more than 5 and more
            ' than 10 parts have been produced.
            If Total_prod > 5 Then FenSimulation.Capa.Enabled = True
            If Total_prod > 10 Then FenSimulation.CommandCmc.Enabled = True
            Production.Enabled = True
            ButValider.Enabled = True

            ' The part total is shown with four digits on this form and on the measurement and
            ' capability forms.
            TextBox_Production.Text = Format(Total_prod, "0000")
            FenSimulationMesures.TextBox_Production.Text = Format(Total_prod, "0000")
            FenSimulationCapa1.TextBox_Production.Text = Format(Total_prod, "0000")

            Affiche_cout()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Animation after an insert change. Starting from EtatAnim = 1, the second tick stops the
    ''' timer and restores the cursor.
    ''' </summary>
    Private Sub Horloge2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Horloge2.Tick
        Select Case EtatAnim
            Case 2
                Horloge2.Enabled = False
                System.Windows.Forms.Cursor.Current = Cursors.Default
            Case 4
        End Select
        EtatAnim += 1
        If EtatAnim = 3 Then EtatAnim = 1
    End Sub

    ''' <summary>
    ''' While horlogehorsSimulation is set, each tick adds 0.1 to the running cost.
    ''' </summary>
    Private Sub Temps_total_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles temps_total.Tick
        If horlogehorsSimulation = True Then
            Cout = Cout + 0.1
            Affiche_heure(1)
            Affiche_cout()
        End If

    End Sub

    ''' <summary>
    ''' One-shot timer: on its first tick it turns the animation picture off and stops itself.
    ''' </summary>
    Private Sub TimerSimu_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerSimu.Tick
        PictureBox1.Enabled = False
        TimerSimu.Enabled = False
    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim face As Short


        ' Chooses which clock advance to apply, using the same Lot ranges as Horloge_Tick: 1 up to
        ' 60, 2 up to 150, and 3 above that.
        Select Case Lot
            Case Is < 61
                face = 1
            Case Is > 150
                face = 3
            Case Is > 60
                face = 2
        End Select


        Affiche_heure(CShort(face))

    End Sub

   

    ''' <summary>
    ''' Adds the pending corrections to the nominal values, so successive validations accumulate. It
    ''' then resets the inputs to zero and charges 1 to the cost.
    ''' </summary>
    Private Sub ButValider_Click(sender As Object, e As EventArgs) Handles ButValider.Click

        Diamval += ReglageDiam
        ' Row Total_prod + 1 records the correction against the next part to be produced.
        If ReglageDiam <> 0 Then Tab_regl(Total_prod + 1, 1) = 1

        Longval += ReglageLong
        If ReglageLong <> 0 Then Tab_regl(Total_prod + 1, 2) = 1

        If Masque_carte = False Then

            If TypedeCarte = "Shainin" Then
                Taille_ech = 5
            End If

            ' The sample size is shown as the next batch quantity unless the chart is hidden.
            ' Shainin charts force 5.
            NumericUpDownProdQte.Text = Taille_ech
        End If


        ReglageDiam = 0
        ReglageLong = 0

        TextBoxProdDiam.Text = "0,000"
        TextBoxProdLong.Text = "0,000"

        ' Position 200 is the scroll position for a zero correction.
        HScrollBarProdDiam.Value = 200
        HScrollBarProdLong.Value = 200

        Cout = Cout + 1
        Affiche_cout()
        Affiche_heure(2)
        ' A value of -1 is True in VB. It makes Production_Click warn before a batch larger than
        ' the sample size.
        Vérification = -1

   End Sub

    ''' <summary>
    ''' Insert change: charges 10 to the cost and resets prod_outil to 0, so wear drift and spread
    ''' in the Calc functions start again from the beginning. It then draws new nominal values
    ''' around 10 and 15.
    ''' </summary>
    Private Sub But_ChangerPlaquette_Click(sender As Object, e As EventArgs) Handles But_ChangerPlaquette.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Indiqu1.Visible = False

        calc_app_visu()

        Horloge2.Enabled = True
        Cout += 10
        Affiche_cout()

        prod_outil = 0

        ' With SimSPC = 1 the new nominal values scatter more widely: 0.01 against 0.004 for the
        ' diameter, and 0.015 against 0.0075 for the length.
        If SimSPC = 1 Then
            Diamval = 10 + math_stat.Math_stat.gauss(0.01)
        Else
            Diamval = 10 + math_stat.Math_stat.gauss(0.004)
        End If

        If SimSPC = 1 Then
            Longval = 15 + math_stat.Math_stat.gauss(0.015)
        Else
            Longval = 15 + math_stat.Math_stat.gauss(0.0075)

        End If

        FenSimulation.Mesure.Enabled = False
        FenSimulation.Capa.Enabled = False


        Affiche_heure(10)

        ' Column 3 marks the insert change at the last part already produced.
        Tab_regl(Total_prod, 3) = 1
        calc_app_visu()
        Vérification = -1

        If Total_prod > 1 Then

            If Total_prod > 5 Then FenSimulation.Capa.Enabled = True
            FenSimulation.Mesure.Enabled = True
        End If
        If TypedeCarte = "Shainin" Then
            Taille_ech = 5
        End If

        If Masque_carte = False Then NumericUpDownProdQte.Text = Format(Taille_ech, "0")

  End Sub

    ''' <summary>
    ''' Produces a batch. The loop below computes every part at once, while the timers started here
    ''' only play the animation and clock afterwards. Each part costs 0.75, plus 1.5 for the batch.
    ''' </summary>
    Private Sub Production_Click_1(sender As Object, e As EventArgs) Handles Production.Click
        Dim i As Short
        Dim kk As String

        kk = numVideo
        ' numVideo cycles through the values 1 to 5.
        If numVideo > 4 Then numVideo = 1 Else numVideo += 1
        kk = "\Appli-" & kk & ".swf"

        Lot = Convert.ToInt32(NumericUpDownProdQte.Value)
        Nb_ds_ech = 0

        ' Cancelling either warning leaves the state unchanged, because no cost or counter has
        ' been touched yet.
        If Message And Vérification And (Lot > Taille_ech) Then
            If MsgBox("Il faut faire une vérification après une action", vbOKCancel, "Message SPC") = vbCancel Then Exit Sub
        End If

        If Message = True And Lot > 150 Then
            If MsgBox("Attention ! " & Format(Lot, "#") & " Minutes de production sans vérification", vbOKCancel, "Message SPC") = vbCancel Then Exit Sub
        End If

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        temps_total.Start()

        PictureBox1.Image = Nothing
        PictureBox1.Image = My.Resources.ResourceManager.GetObject("Tour Gif")
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

        TimerSimu.Enabled = True
        TimerSimu.Start()
        PictureBox1.Enabled = True

        Cout = Cout + 1.5
        Incrément = 0

        FenSimulation.CommandCmc.Enabled = False
        But_ChangerPlaquette.Enabled = False
        FenSimulation.Capa.Enabled = False

        FenSimulation.aff_cartes.Enabled = False

        Production.Enabled = False
        Horloge.Enabled = True
        Prod = 0

        For i = 1 To Lot

            If maxi = 150 AndAlso Total_prod = 150 Then MsgBox("Ce logiciel est limité à 150 pièces pour la démonstration", , "Version Démonstration")

            ' maxi caps the total number of parts; the handler exits as soon as it is reached.
            If Total_prod >= maxi Then Exit Sub

            Cout += 0.75
            Total_prod += 1
            prod_outil += 1

            ' Each part takes the next row of Tab_Val: column 1 is the diameter, 2 the length and
            ' 3 the concentricity.
            Tab_Val(Total_prod, 1) = Calc_Diam(prod_outil)
            Tab_Val(Total_prod, 2) = Calc_long(prod_outil)
            Tab_Val(Total_prod, 3) = Calc_conc(prod_outil)

            ' Setting i to Lot ends the loop after the current part. With Lot 20 and the threshold
            ' passed at the 7th part, only 7 parts are produced.
            If nb_defaut_visuel < Total_prod Then
                Indiqu1.Visible = True
                i = Lot
            End If
        Next i

        ' The measurement selector is widened to the new total and moved to the last part.
        FenSimulationMesures.NumericUpDown1.Maximum = Total_prod
        FenSimulationMesures.NumericUpDown1.Value = Total_prod

    End Sub

End Class
