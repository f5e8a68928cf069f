' Simulates measuring produced pieces one at a time, from the last produced piece back towards the
' first, showing diameter, length and concentricity against their tolerances. Each measurement
' reads the piece's stored values from Tab_Val and adds gaussian noise. It also adds the reading
' to the current sample in carte. When the sample is full, affecte_lot_ds_carte copies it into
' Tab_carte as deviations in thousandths and reopens any visible chart window. Piece_cont is the
' cursor shared by the spin control, the measure button and the reject button, and it is kept
' within 1..Total_prod.
Option Explicit On

Imports math_stat.Math_stat
Imports TourV2.FonctionsGenerales

Friend Class FenSimulationMesures
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Current sample, indexed (reading 1..Taille_ech, characteristic), where 1 is diameter, 2 is
    ''' length and 3 is concentricity; the declared bounds cap a sample at 6 readings.
    ''' </summary>
    Dim carte(6, 3) As Double

    Sub init_mes()
        TBHeure.BringToFront()
        ' Starts the readings at the nominal values 15 and 10, which are the centres of the
        ' tolerance bands used in Aff_long and Aff_Diam.
        Longueur = 15 '//// initialise longueur et diamètre
        Diametre = 10 '//pour avoir faux au démarrage
        concentricite = 0
        NumericUpDown1.Maximum = Total_prod '//pour initialiser l'échelle du scroll
        Nb_ds_ech = 0
        For j As Short = 1 To 3
            For i As Short = 1 To 6
                carte(i, j) = 0
            Next i
        Next j
        ' Measuring starts at the newest piece; déclenche_mesure then steps backwards.
        Piece_cont = Total_prod
        Mesures.Enabled = True

        ' The chart button stays disabled until at least one sample has been stored, and whenever
        ' charts are masked.
        If nb_echant = 0 Then '////////////////////////////////   si 1er passage
            FenSimulation.aff_cartes.Enabled = False
            Newec.Enabled = False
        Else
            If Not Masque_carte Then
                FenSimulation.aff_cartes.Enabled = True
                Newec.Enabled = True
            End If
        End If
        If Masque_carte Then
            FenSimulation.aff_cartes.Enabled = False
            Newec.Enabled = False
        End If

        NumericUpDown1.Value = Piece_cont
    End Sub

    Private Sub Aff_cartes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_cartes.Click

        ' "Moyenne" opens Cartes, while the other three chart types share CartMoyCoul; any other
        ' value opens nothing.
        Select Case (TypedeCarte)
            Case "Moyenne"
                Cartes.Show()
            Case "Mediane"
                CartMoyCoul.Show()
            Case "Moy_couleur"
                CartMoyCoul.Show()
            Case "Shainin"
                CartMoyCoul.Show()
        End Select

    End Sub

    ''' <summary>
    ''' Stores the finished sample as sample number nb_echant. Row 7 holds the piece number for all
    ''' three characteristics, and rows 1..Taille_ech hold deviations from nominal in thousandths.
    ''' For example, a diameter of 10.012 gives 12, a length of 14.985 gives -15 and a concentricity
    ''' of 0.020 gives 20.
    ''' </summary>
    Private Sub affecte_lot_ds_carte()
        nb_echant += 1
        Tab_carte.taille(nb_echant) = Taille_ech
        Tab_carte.valeur(nb_echant, 7, 1) = Piece_cont	'//// Lundi 17-09-07
        Tab_carte.valeur(nb_echant, 7, 2) = Piece_cont
        Tab_carte.valeur(nb_echant, 7, 3) = Piece_cont
        For i As Short = 1 To Taille_ech
            Tab_carte.valeur(nb_echant, i, 1) = (carte(i, 1) - 10) * 1000    '//en cases d'alignement
            Tab_carte.valeur(nb_echant, i, 2) = (carte(i, 2) - 15) * 1000
            Tab_carte.valeur(nb_echant, i, 3) = carte(i, 3) * 1000
        Next i
        If Not Masque_carte Then
            FenSimulation.aff_cartes.Enabled = True
            Newec.Enabled = True
        End If

    End Sub

    Private Sub NumericUpDown1_Change(ByVal newScrollValue As Integer)
        Piece_cont = newScrollValue
        ' Clamps the value to 1..Total_prod, so 0 becomes 1 and anything above the production
        ' count becomes the last piece.
        If Piece_cont = 0 Then Piece_cont = 1
        If Piece_cont > Total_prod Then Piece_cont = Total_prod
        NumericUpDown1.Value = Piece_cont
    End Sub

    Private Sub Aff_conc(ByRef i As Short)

        ' Concentricity cannot be negative, so a noisy reading below zero is clamped to 0;
        ' readings above 0.05 are shown in red.
        concentricite = Tab_Val(Piece_cont, 3) + math_stat.Math_stat.gauss(0.0016)
        If concentricite < 0 Then concentricite = 0
        affconc1.Text = Format(concentricite, "0.000")
        If concentricite > 0.05 Then
            affconc1.BackColor = System.Drawing.Color.Red
        Else : affconc1.BackColor = System.Drawing.Color.LightGreen
        End If
    End Sub

    Private Sub Aff_Diam(ByRef i As Short)

        ' Diameter tolerance is 9.98..10.02. The deviation text, for example "12" for 10.012, is
        ' parsed again by PictureBox2_Paint to place the marker.
        Diametre = Tab_Val(Piece_cont, 1) + math_stat.Math_stat.gauss(0.0011)

        AffDiam.Text = Format(Diametre, "0.000")
        Aff_ec_diam.Text = Format((Diametre - 10) * 1000, "0")
        If Diametre > 10.02 Or Diametre < 9.98 Then
            AffDiam.BackColor = System.Drawing.Color.Red
        Else : AffDiam.BackColor = System.Drawing.Color.LightGreen
        End If
    End Sub

    Private Sub Aff_long(ByRef i As Short)

        ' Length tolerance is 14.97..15.03; Aff_ec_long holds the deviation in thousandths, for
        ' example "-15" for 14.985, and PictureBox3_Paint reads it.
        Longueur = Tab_Val(Piece_cont, 2) + math_stat.Math_stat.gauss(0.0015)
        afflong1.Text = Format(Longueur, "0.000")
        Aff_ec_long.Text = Format((Longueur - 15) * 1000, "0")
        If Longueur > 15.03 Or Longueur < 14.97 Then
            afflong1.BackColor = System.Drawing.Color.Red
        Else : afflong1.BackColor = System.Drawing.Color.LightGreen
        End If
    End Sub

    ''' <summary>
    ''' Measures the piece at Piece_cont and adds 0.5 to the cost. The reading enters the sample
    ''' only while Nb_ds_ech is at most Taille_ech; once the sample is full, further readings are
    ''' displayed but not recorded until Newec resets the count.
    ''' </summary>
    Private Sub Affiche_mesure()

        Poubelle.Enabled = True
        If Piece_cont > 0 Then
            ' Piece_Aff remembers which piece is displayed so that Poubelle_Click can remove that
            ' one.
            Piece_Aff = Piece_cont
            Aff_Diam(Piece_cont)
            Aff_long(Piece_cont)
            Aff_conc(Piece_cont)
            PictureBox3.Refresh()
            PictureBox2.Refresh()
            PictureBox4.Refresh()
            Nb_ds_ech += 1
            If Nb_ds_ech <= Taille_ech Then
                carte(Nb_ds_ech, 1) = Diametre
                carte(Nb_ds_ech, 2) = Longueur
                carte(Nb_ds_ech, 3) = concentricite
                If Nb_ds_ech = Taille_ech Then
                    affecte_lot_ds_carte()
                    ' For Shainin charts, every sample after the first completed one has size 2.
                    If TypedeCarte = "Shainin" Then Taille_ech = 2 'lance la carte après 2
                    If Not Masque_carte Then
                        ' Closing and reshowing a visible chart window makes it redraw with the
                        ' new sample; hidden charts are left alone.
                        If CartMoyCoul.Visible Then
                            CartMoyCoul.Close()
                            CartMoyCoul.Show()
                        End If
                        If Cartes.Visible Then
                            Cartes.Close()
                            Cartes.Show()
                        End If
                        If CarttiersCoul.Visible Then
                            CarttiersCoul.Close()
                            CarttiersCoul.Show()
                        End If
                    End If
                End If
                PictureBox1.Refresh()
            End If
        End If
        NumericUpDown1.Value = Format(Piece_cont, "0") '////////////////////////////////////////////////////////////
        Cout = Cout + 0.5
        affiche_cout()
        N0Piece_aff.Text = "Pièce " & Format(Piece_cont, "#")
    End Sub

    Private Sub newec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Newec.Click
        ' Starts a new sample; any readings taken since the last full sample are discarded because
        ' the next measurement overwrites carte from row 1.
        Nb_ds_ech = 0
        PictureBox1.Refresh()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Mesures.Enabled = True ' dès que l'on a clické sur la flèche on peut mesurer
        ' Clamps the spin value to 1..Total_prod and writes it back. The second ValueChanged pass
        ' finds the value already in range, so the loop stops.
        Piece_cont = Val(NumericUpDown1.Value)
        If Piece_cont = 0 Then Piece_cont = 1
        If Piece_cont > Total_prod Then Piece_cont = Total_prod
        NumericUpDown1.Value = Piece_cont
    End Sub

    Private Sub NumericUpDown1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles NumericUpDown1.Scroll
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.EndScroll
                NumericUpDown1_Change(eventArgs.NewValue)
        End Select
    End Sub

    Private Sub formMesure_FormClosing(ByVal sender As System.Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing                        '////////////////////////////// l300
        ' A user close only hides the form, so the sample in progress and its counters survive
        ' reopening; other close reasons go ahead normally.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Measures the current piece, then moves the cursor to the previous piece. At piece 1 the
    ''' cursor stays put and the measure button is disabled, so no piece is measured twice by
    ''' running past the start.
    ''' </summary>
    Public Sub déclenche_mesure() ''' débute l'affichage: dans carte
        Dim I As Short = 1
        Affiche_heure(I)

        Affiche_mesure()
        Piece_cont = Piece_cont - 1
        If Piece_cont < 1 Then
            Piece_cont = 1
            Mesures.Enabled = False
        End If

        NumericUpDown1.Value = Piece_cont
        Vérification = 0

    End Sub

    Private Sub Mesures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mesures.Click

        déclenche_mesure()

    End Sub

    Private Sub Poubelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Poubelle.Click
        ' For example, with Piece_Aff = 5 and Total_prod = 100, pieces 6..100 move to slots 5..99
        ' and Total_prod becomes 99.
        If Piece_Aff > 0 AndAlso Total_prod > 0 Then
            ' Shifts every later piece down one slot to remove the last measured piece. The piece
            ' that followed it now sits at Piece_cont and is measured next. The adjustment marks move
            ' with their pieces.
            For i As Short = Piece_Aff To Total_prod - 1
                Tab_Val(i, 1) = Tab_Val(i + 1, 1)
                Tab_Val(i, 2) = Tab_Val(i + 1, 2)
                Tab_Val(i, 3) = Tab_Val(i + 1, 3)
                Tab_regl(i, 1) = Tab_regl(i + 1, 1)
                Tab_regl(i, 2) = Tab_regl(i + 1, 2)
                Tab_regl(i, 3) = Tab_regl(i + 1, 3)
            Next i
            Total_prod = Total_prod - 1
            If Piece_cont > Total_prod Then Piece_cont = Total_prod '' correction du 26-11-2013
            FenSimulationProd.TextBox_Production.Text = Format(Total_prod, "0000")
            ' Subtracting 0.5 here cancels the 0.5 that Affiche_mesure adds, so removing a piece
            ' and measuring its replacement leaves the cost unchanged.
            Cout = Cout - 0.5
            ' The replacement piece at the same position is measured at once and counts towards
            ' the sample like any other reading.
            Affiche_mesure()
            If Piece_cont > 1 Then Piece_cont = Piece_cont - 1
        End If
        NumericUpDown1.Value = Piece_cont
    End Sub


    Private Sub formMesure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init_mes()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint                                      '/////////////// l 549 
        Dim i, h As Short
        Dim gx As System.Drawing.Graphics = e.Graphics
        h = PictureBox1.Height
        Dim myFont As System.Drawing.Font = New System.Drawing.Font("Arial", 10)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myFormat As New System.Drawing.StringFormat()
        ' Keeps the filled-dot count from exceeding the sample size when readings continue past a
        ' full sample.
        If Nb_ds_ech > Taille_ech Then Nb_ds_ech = Taille_ech

        If Not Masque_carte Then
            ' Draws one grey dot per reading in the sample, 15 pixels apart from x = 25, then
            ' fills the first Nb_ds_ech dots. For example, with a sample of 5 and 3 readings
            ' taken, 3 of the 5 dots are filled.
            For i = 1 To Taille_ech
                gx.DrawEllipse(Pens.BlueViolet, 10 + i * 15, h - 15, 10, 10)
                gx.FillEllipse(Brushes.LightGray, 10 + i * 15, h - 15, 10, 10)
                gx.DrawString("Echantillonnage", myFont, myBrush, 10, h - 35, myFormat)
            Next
            For i = 1 To Nb_ds_ech
                gx.FillEllipse(Brushes.Indigo, 10 + i * 15, h - 15, 10, 10)
            Next
        End If
        myFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
    End Sub

    Private Sub PictureBox3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox3.Paint
        ' on trace sur l'image de targette_ec
        Dim X1 As Integer
        Dim ligne As Rectangle
        Dim graph As System.Drawing.Graphics = e.Graphics

        ' Maps a length deviation of -60..+60 thousandths across the box width; for example, -15
        ' gives X = width × 45 / 120, left of centre.
        X1 = PictureBox3.Size.Width * (Integer.Parse(Aff_ec_long.Text) + 60) / 120 ''120 = 60(min)+60(max). 60 = min, cible et max

        ligne = New Rectangle(X1 - 3, 5, 7, PictureBox3.Size.Height - 34)
        graph.FillRectangle(Brushes.Purple, ligne)

    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint

        ' on trace sur l'image de targette_ec
        Dim X As Integer
        Dim ligne As Rectangle
        Dim graph As System.Drawing.Graphics = e.Graphics

        ' Same mapping for diameter: a deviation of 12 gives X = width × 72 / 120 = 0.6 × width.
        X = PictureBox2.Size.Width * (Integer.Parse(Aff_ec_diam.Text) + 60) / 120 ''120 = 60(min)+60(max). 60 = min, cible et max

        ligne = New Rectangle(X - 2, 5, 7, PictureBox2.Size.Height - 34)
        graph.FillRectangle(Brushes.Purple, ligne)

    End Sub

    Private Sub PictureBox4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox4.Paint

        ' on trace sur l'image de targette_ec
        Dim X As Integer
        Dim ligne As Rectangle
        Dim graph As System.Drawing.Graphics = e.Graphics

        ' Concentricity in thousandths is offset by 30 before the /120 scale. A reading of 0.020
        ' gives 50, so X = 50 × width / 120, and a clamped reading of 0 still sits at 30/120 of
        ' the width.
        X = Integer.Parse(Double.Parse(affconc1.Text) * 1000 + 30) * PictureBox4.Size.Width / 120 ''120 = 60(min)+60(max). 60 = min, cible et max

        ligne = New Rectangle(X - 2, 5, 7, PictureBox4.Size.Height - 34)
        graph.FillRectangle(Brushes.Purple, ligne)

    End Sub


    Private Sub TextBox_Production_TextChanged(sender As Object, e As EventArgs) Handles TextBox_Production.TextChanged

    End Sub
End Class
