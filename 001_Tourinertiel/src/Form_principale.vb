' This main form runs a turning-production simulation. The user chooses a batch size, then
' Production_Click builds that many parts and gives each one twelve simulated dimensions through
' Calc_cotes. After that, the Horloge and Timer1 timers animate a simulated clock, and when the
' animation ends the measure, capability and correction buttons are enabled again. State lives in
' shared variables such as Lot, Total_prod, Cout, Heures, Minutes, Tab_Val and Tab_cart, which the
' other forms also read. The Aff_lot text box and the lot_cmd scrollbar keep each other in step,
' and the menus open other forms, reset state, or save and load the clock, cost and part count in
' a .sdi file.
Imports math_stat.Math_stat
Partial Public Class Form_principale

    ''' <summary>
    ''' Initialisation and Init_param run before première is checked, so the check sees the values
    ''' they leave behind.
    ''' </summary>
    Private Sub principale_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        Dim projet_path As String
        dir_général = CurDir()
        dir_sauvegarde = ""
        Initialisation()
        Init_param()                                 'ecriture_param.vb

        ' Init1 is cleared only while première lacks this marker value, and the marker is stored
        ' at once, so the branch runs only until the marker is set.
        If première <> &H401I Then       'si le programme est en démo
            Init1 = False
            première = &H401I
        End If

        projet_path = Application.CommonAppDataPath
        ' InStr is 1-based and Remove is 0-based, so Remove(slash_pos) keeps everything up to and
        ' including the backslash. For "C:\Data\<name>\App", InStr returns 8, Remove(8) keeps
        ' "C:\Data\", and the folder name is added back. If the folder name is not found, InStr
        ' returns 0 and only the bare folder name is kept.
        Dim slash_pos As Integer = InStr(projet_path, "\BRIRENEX MSP")
        projet_path = projet_path.Remove(slash_pos)
        projet_path += "BRIRENEX MSP"
        projet_path_data = projet_path
        ' maxi caps Total_prod in Production_Click. At 30, that method also shows the 30-part
        ' limit message.
        maxi = 30

        Fen_installation.Show()

        class_Protect.testlicence()
    End Sub

    ''' <summary>
    ''' Val reads only the leading number, so empty or non-numeric text gives 0, which becomes 1.
    ''' The result is clamped to 1–300; for example, "450" is written back as 300.
    ''' </summary>
    Private Sub Aff_lot_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles Aff_lot.TextChanged
        Dim Taille As String
        Taille = Aff_lot.Text
        Taille = PointVirgule(Taille)
        Try
            Lot = Val(Taille)
            If Lot <= 0 Then
                Lot = 1
            End If
            If Lot > 300 Then Lot = 300
            Aff_lot.Text = Lot
            ' Setting Value raises ValueChanged, which writes Aff_lot.Text back; the round trip
            ' ends once the text no longer changes. Values the scrollbar rejects throw here
            ' and are absorbed by the empty Catch.
            lot_cmd.Value = Lot
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Adds min minutes to the simulated time and carries whole hours. The working day runs from
    ''' 5:00 to 21:00, and reaching 21 or later wraps to 5 plus the excess and moves the weekday on.
    ''' For example, 20:58 plus 3 gives Minutes 61 and Heures 21, which becomes 05:01 the next day.
    ''' Passing 0 only redraws the display.
    ''' </summary>
    Public Sub Affiche_heure(ByRef min As Short)
        Minutes += min        'on avance d'une minute par pièce ?
        Heures += Minutes \ 60
        If Heures >= 21 Then
            Heures = 5 + (Heures - 21)
            ' The days are tested from Thursday back to Monday so each day moves on exactly one
            ' step. In the opposite order, Monday would cascade all the way to Friday. Friday is
            ' never advanced.
            If Jour.Text = "Jeudi" Then Jour.Text = "Vendredi"
            If Jour.Text = "Mercredi" Then Jour.Text = "Jeudi"
            If Jour.Text = "Mardi" Then Jour.Text = "Mercredi"
            If Jour.Text = "Lundi" Then Jour.Text = "Mardi"
        End If
        Minutes = Minutes Mod 60
        Heure.Text = Format(Heures, "00") & ":" & Format(Minutes, "00")        'on affiche l'heure qu'il est
        Jours = Jour.Text
        Heures_ch = Heure.Text
        clock.Refresh()
    End Sub

    ''' <summary>
    ''' Adds the per-part drift Tab_evolution to the running offsets valeurs_théo, then appends one
    ''' entry to Tab_Val. At the first part the array is recreated with indices 0 and 1, and each
    ''' later part grows it by one, so the new entry's index matches Total_prod. Production_Click
    ''' increments Total_prod before calling this, and that order is required.
    ''' </summary>
    Private Sub Calc_cotes()
        Dim k As Integer
        For k = 0 To 9
            valeurs_théo(k) += Tab_evolution(k)
        Next k
        If Total_prod = 1 Then
            ReDim Tab_Val(1)
        Else
            ReDim Preserve Tab_Val(UBound(Tab_Val, 1) + 1)        'la 1ère place sert pour le critère ( Cp ,Cpk etc.)
        End If
        ReDim Tab_Val(UBound(Tab_Val)).x(11)   'calcul de 12 cotes fonctionnelles
        With Tab_Val(UBound(Tab_Val))
            ' Each dimension is its drawing target plus a combination of drift offsets plus normal
            ' noise with that dimension's SigCT. Dimensions 8 to 12 apply their offset twice (2
            ' *).
            .x(0) = piece.cotes_plan(0).Cible + valeurs_théo(5) + gauss(piece.cotes_plan(0).SigCT)             'Côte_1 30 ±0,05           'permet d'avoir une distrib. normale des pièces
            .x(1) = piece.cotes_plan(1).Cible + valeurs_théo(5) + valeurs_théo(9) + gauss(piece.cotes_plan(1).SigCT)      'Côte_2 24 ±0,1
            .x(2) = piece.cotes_plan(2).Cible + valeurs_théo(5) + valeurs_théo(7) + gauss(piece.cotes_plan(2).SigCT)      'Côte_3 6 ±0,06     
            .x(3) = piece.cotes_plan(3).Cible + valeurs_théo(5) - valeurs_théo(6) + gauss(piece.cotes_plan(3).SigCT)      'Côte_4 15 ±0,06
            .x(4) = piece.cotes_plan(4).Cible - valeurs_théo(7) - valeurs_théo(8) + gauss(piece.cotes_plan(4).SigCT)      'Côte_5 30_-0,05
            .x(5) = piece.cotes_plan(5).Cible - valeurs_théo(9) + gauss(piece.cotes_plan(5).SigCT)                       'Côte_6 24_-0,1
            .x(6) = piece.cotes_plan(6).Cible - valeurs_théo(1) - valeurs_théo(2) + gauss(piece.cotes_plan(6).SigCT)      'Côte_7 15_-06
            .x(7) = piece.cotes_plan(7).Cible - 2 * valeurs_théo(0) + gauss(piece.cotes_plan(7).SigCT)                    'Côte_8   ^   
            .x(8) = piece.cotes_plan(8).Cible + 2 * valeurs_théo(2) + gauss(piece.cotes_plan(8).SigCT)                    'Côte_9   ^
            .x(9) = piece.cotes_plan(9).Cible - 2 * valeurs_théo(0) + gauss(piece.cotes_plan(9).SigCT)                    'Côte_10  +
            .x(10) = piece.cotes_plan(10).Cible - 2 * valeurs_théo(3) + gauss(piece.cotes_plan(10).SigCT)                 'Côte_11   ^
            .x(11) = piece.cotes_plan(11).Cible - 2 * valeurs_théo(4) + gauss(piece.cotes_plan(11).SigCT)                  'Côte_12   ^
        End With

    End Sub
    'slider pour ajuster la virtuose
    Private Sub Cmd_regl_Change(ByVal newScrollValue As Integer)

        ' Maps the scroll value to a setting: 200 gives 0, 1200 gives 1.0, and 0 gives -0.2.
        Reglage = (newScrollValue - 200) / 1000

    End Sub

    Private Sub Image1_Click(eventSender As Object, eventArgs As EventArgs)
        Cond_de_coupe1.Show()
    End Sub
    ''' <summary>
    ''' Timer1's interval shrinks as the batch grows, keeping the animation length roughly constant.
    ''' For example, Lot 30 gives about 163 ms and Lot 200 gives about 66 ms. The &gt;150 case is
    ''' tested before &gt;60, so lots of 61–150 land in the last case.
    ''' </summary>
    Private Sub Horloge_Tick(eventSender As Object, eventArgs As EventArgs) Handles Horloge.Tick
        Select Case Lot
            Case Is = 1
                Timer1.Interval = 2000
            Case Is < 61
                Timer1.Interval = 4900 / Lot
            Case Is > 150
                Timer1.Interval = 13195 / Lot
            Case Is > 60
                Timer1.Interval = 9520 / Lot
        End Select
        Timer1.Enabled = True
        compteur += 1
        ' compteur counts Horloge ticks. With Lot 1 the run ends at 8, and with any larger Lot it
        ' ends at 15, since Lot*7+1 is at least 15. Resetting compteur to 1 makes the next run
        ' count from the same point.
        If compteur = Lot * 7 + 1 Or compteur = 15 Then

            Timer1.Enabled = False
            Horloge.Enabled = False
            compteur = 1
            EtatAnim = 1

            Mesure.Enabled = True
            ' The capability form stays disabled until more than five parts exist.
            If Total_prod > 5 Then Capa.Enabled = True
            Production.Enabled = True
            Ok_regl.Enabled = True

            Compteur_prod.Text = Format(Total_prod, "0000")
            Affiche_cout()
            Cursor.Current = Cursors.Default

        End If
    End Sub
    ''' <summary>
    ''' Only the final EndScroll event is applied, so values passed through while dragging do not
    ''' change Reglage.
    ''' </summary>
    Private Sub Cmd_regl_Scroll(eventSender As Object, eventArgs As ScrollEventArgs)
        Dim eventType As System.Windows.Forms.ScrollEventType
        eventType = eventArgs.Type
        If eventType <> System.Windows.Forms.ScrollEventType.EndScroll Then Exit Sub

        Cmd_regl_Change(eventArgs.NewValue)
    End Sub

    ''' <summary>
    ''' Writing Aff_lot.Text triggers Aff_lot_TextChanged, which clamps the value and writes it back
    ''' to the scrollbar.
    ''' </summary>
    Private Sub lot_cmd_Scroll(sender As Object, e As ScrollEventArgs) Handles lot_cmd.Scroll
        Lot = lot_cmd.Value
        Aff_lot.Text = Lot
    End Sub

    Private Sub lot_cmd_ValueChanged(sender As Object, e As EventArgs) Handles lot_cmd.ValueChanged
        Lot = lot_cmd.Value
        Aff_lot.Text = Lot
    End Sub

    ''' <summary>
    ''' Each run costs 8.5 plus 3.75 per part made, so a batch of 10 adds 46. The buttons are
    ''' disabled and Horloge is started before any part is made, so Horloge_Tick is what re-enables
    ''' them.
    ''' </summary>
    Private Sub Production_Click(sender As Object, e As EventArgs) Handles Production.Click
        Dim i As Short
        'test si verif. ech. 30 et plus pièces

        If Message And Vérification And Lot > Taille_ech Then
            If MsgBox("Il faut faire une vérification après une action", MsgBoxStyle.OkCancel, "Message SPC") = MsgBoxResult.Cancel Then Exit Sub
        End If
        If Message And Lot > 150 Then
            If MsgBox("Attention ! " & Format(Lot, "#") & " Minutes de production sans vérification", MsgBoxStyle.OkCancel, "Message SPC") = MsgBoxResult.Cancel Then Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        PictureBox_anim.Enabled = True
        TimerSimu.Enabled = True
        TimerSimu.Start()
        PictureBox_anim.Visible = True
        Cout += 8.5

        'ajout automat. d'une pièce
        Incrément = False

        Mesure.Enabled = False
        Capa.Enabled = False
        Production.Enabled = False
        Horloge.Enabled = True
        Prod = 0
        ' The loop stops early when the 30-part limit is hit or when Total_prod reaches maxi.
        For i = 1 To Lot
            'pour test démonstration
            If maxi = 30 Then
                If Total_prod = 30 Then
                    MsgBox("Ce logiciel est limité à 30 pièces pour la démonstration", vbOKOnly, "Version Démonstration")
                    Production.Enabled = False
                    Exit For
                End If
            End If
            If Total_prod < maxi Then
                Cout += 3.75

                Total_prod += 1
                Dim ret As Integer

                ' génère_usure runs on every 100th part: 100, 200, and so on.
                ret = Total_prod Mod 100
                If ret = 0 Then
                    génère_usure()
                End If
                prod_outil += 1
                Calc_cotes()          'à la réalisation d'une pièce on calcule ses cotes + usure outil
            Else
                Exit For
            End If
        Next i
        ' i is still 1 only when the loop left on its first pass without making a part.
        If i = 1 Then Exit Sub

        ' A WinForms scrollbar can only reach Maximum − LargeChange + 1. Adding LargeChange − 1
        ' therefore lets the user scroll exactly to Total_prod.
        Mesure_inert2.cmd_Num.Maximum = Total_prod + Mesure_inert2.cmd_Num.LargeChange - 1       'mise à jour du scrollbar image
        Mesure_inert2.Num_mesu.Text = Total_prod
        ' If the current sample already holds Taille_ech values (indices 0 to Taille_ech − 1), the
        ' next sample starts. Otherwise the partial last sample is dropped. For example, with
        ' Taille_ech 5, an upper bound of 4 means the sample is full.
        If IsArray(Tab_cart) Then
            If UBound(Tab_cart) = echantillon_actuel Then
                If UBound(Tab_cart(echantillon_actuel).ech) = Taille_ech - 1 Then
                    echantillon_actuel += 1
                Else
                    ReDim Preserve Tab_cart(echantillon_actuel - 1)
                End If
            End If
        End If

        Mesure_inert2.PictureBox1.Refresh()
    End Sub
    Private Sub Mesure_Click(sender As Object, e As EventArgs) Handles Mesure.Click
        Mesure_inert2.Show()
    End Sub

    ''' <summary>
    ''' Each tick advances the clock by 1 minute for lots up to 60, 2 minutes for 61–150, and 3
    ''' minutes above 150.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick         'affichage de l'heure / de l'évolution de la production

        Dim tmp As Short
        Select Case Lot
            Case Is < 61
                tmp = 1
            Case Is > 150
                tmp = 3
            Case Is > 60
                tmp = 2
        End Select
        Affiche_heure(tmp)

    End Sub
    Private Sub Ok_regl_Click(sender As Object, e As EventArgs) Handles Ok_regl.Click
        Correcteurs.Show()
    End Sub
    ''' <summary>
    ''' Draws the clock hands from the centre. The hour hand turns 30° per hour plus 0.5° per
    ''' minute, and the minute hand turns 6° per minute. Angles are measured clockwise from 12
    ''' o'clock, because x uses sin and y subtracts cos.
    ''' </summary>
    Private Sub clock_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles clock.Paint
        Dim gr As Graphics = e.Graphics
        Dim rect As New Rectangle(1, 1, 98, 98)
        Dim rect2 As New Rectangle(10, 10, 80, 80)
        Dim rect3 As New Rectangle(45, 45, 10, 10)
        Dim ft As New Font("Arial", 8)              'police chiffre cadran
        Dim ln As Short
        Dim cl As Short
        Dim heure12 As Double
        Dim largeur As Short
        Dim hauteur As Short
        Dim x As Short
        Dim y As Short
        Dim a As Double
        Dim ppen As New Pen(Color.Blue)
        ppen.Width = 5
        largeur = clock.Width
        hauteur = clock.Height
        ' Afternoon hours are folded onto the 12-hour dial, and hour 12 draws the same as 0.
        If Heures > 12 Then
            heure12 = Heures - 12
        Else
            heure12 = Heures
        End If
        x = largeur / 2 - 1
        y = hauteur / 2         'sur un ordi.   clock.left =  154

        gr.FillEllipse(Brushes.Blue, x - 5, y - 5, 10, 10)                  'point bleu au centre de l'horloge

        ' The extra 360° does not change sin or cos. For example, 3:30 gives 90 + 15 = 105° for
        ' the hour hand.
        a = 360 + 360 * heure12 / 12 + 0.5 * Minutes
        a = pi() / 180 * a
        ' Assigning to Short rounds the end points to whole pixels. The minute hand is 10 pixels
        ' longer than the hour hand.
        cl = x + largeur / 4 * Math.Sin(a)
        ln = y - largeur / 4 * Math.Cos(a)
        gr.DrawLine(ppen, x, y, cl, ln)

        ppen.Width = 3
        a = 360 + 360 * Minutes / 60
        a = pi() / 180 * a
        cl = x + (largeur / 4 + 10) * Math.Sin(a)
        ln = y - (largeur / 4 + 10) * Math.Cos(a)

        gr.DrawLine(ppen, x, y, cl, ln)
        ppen.Dispose()
        ft.Dispose()
    End Sub

    ''' <summary>
    ''' Divides the cursor's offset from the form corner by the form size. Stored back into an
    ''' Integer, each ratio is rounded to a whole number.
    ''' </summary>
    Private Sub Im4_Click(sender As Object, e As EventArgs)
        Dim x As Integer
        Dim y As Integer
        Dim Pos_x As Integer
        Dim Pos_y As Integer
        Dim newx As Integer
        Dim newy As Integer

        x = Size.Width
        y = Size.Height
        Pos_x = Location.X
        Pos_y = Location.Y
        newx = System.Windows.Forms.Cursor.Position.X - Pos_x
        newy = System.Windows.Forms.Cursor.Position.Y - Pos_y
        newx = newx / x
        newy = newy / y
    End Sub


    Private Sub AProposToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AProposToolStripMenuItem.Click
        A_propos.Show()

    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SimulateurToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SimulateurToolStripMenuItem.Click
        paramètre_tour.Close()
        passe.Show()
    End Sub

    Private Sub ConditionsDeCoupeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConditionsDeCoupeToolStripMenuItem.Click
        Cond_de_coupe1.Show()
    End Sub

    ''' <summary>
    ''' Cm, SimSPC and type_evolution are saved before Initialisation and restored after it, so this
    ''' reset keeps them. Setting Aff_lot.Text to 30 fires the text handler, but the later
    ''' assignments leave Lot at 1 in the text box and the scrollbar alike.
    ''' </summary>
    Private Sub InitgénéraleMêmesParamètresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InitgénéraleMêmesParamètresToolStripMenuItem.Click
        Dim SimSPC2 As Double
        Dim type_evolution2 As Double
        Dim Cm2 As Double

        SimSPC2 = SimSPC
        type_evolution2 = type_evolution
        Cm2 = Cm
        Initialisation()
        Visible = True
        Compteur_prod.Text = Format(Total_prod, "0000")
        aff_cout.Text = "0 €"
        Aff_lot.Text = 30
        Capa.Enabled = False
        Mesure.Enabled = False

        Cm = Cm2
        SimSPC = SimSPC2
        type_evolution = type_evolution2
        Lot = 1
        Aff_lot.Text = 1
        lot_cmd.Value = 1

    End Sub

    ''' <summary>
    ''' Switches the current directory to the last save folder, then always returns to dir_général,
    ''' including when the dialog is cancelled and FileName stays empty.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        If dir_sauvegarde <> "" Then ChDir(dir_sauvegarde)
        SaveFileDialog.FileName = ""
        With SaveFileDialog
            .Title = "Choisir le nom du fichier"
            .Filter = "(*.sdi)|*.sdi"
            .ShowDialog()
        End With
        If SaveFileDialog.FileName = "" Then ChDir(dir_général) : Exit Sub

        Dim sav As String
        Dim i As Short
        sav = SaveFileDialog.FileName
        FileOpen(1, sav, OpenMode.Output)
        ' WriteLine stores the five values comma-separated on one line, with the day quoted.
        ' OuvrirUnFichier reads them back in this same order.
        WriteLine(1, Heures, Minutes, Jour.Text, Cout, Total_prod)
        For i = 1 To Total_prod
        Next i
        FileClose(1)
        dir_sauvegarde = CurDir()
        ChDir(dir_général)


    End Sub

    ''' <summary>
    ''' Reads the five values saved by EnregistrerToolStripMenuItem_Click in the same order. Any
    ''' read error jumps to ici, which closes file 1 and reports the failure.
    ''' </summary>
    Private Sub OuvrirUnFichierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirUnFichierToolStripMenuItem.Click
        Dim i As Short
        Dim fich As String
        Dim Jour2 As String
        Dim Heure2 As Short
        Dim Minute2 As Short
        Dim Total_prod2 As Short
        Dim Cout2 As Double
        Jour2 = ""

        If dir_sauvegarde <> "" Then ChDir(dir_sauvegarde)
        OpenFileDialog.FileName = ""

        On Error GoTo ici
        With OpenFileDialog
            .Title = "Choisir le nom du fichier"

            .Filter = "(*.sdi)|*.sdi"
            .ShowDialog()
        End With
        If OpenFileDialog.FileName = "" Then ChDir(dir_général) : Exit Sub
        fich = OpenFileDialog.FileName
        FileOpen(1, fich, OpenMode.Input)
        Input(1, Heure2)
        Input(1, Minute2)
        Input(1, Jour2)
        ' Cout is read into a temporary value and only replaces the running value once the
        ' whole file has been read.
        Input(1, Cout2)
        Input(1, Total_prod2)
        For i = 1 To Total_prod2
        Next i
        FileClose(1)
        ' Like Cout, every other value is copied into the shared state only after a successful
        ' read, so a failed read changes nothing.
        Total_prod = Total_prod2
        Cout = Cout2
        Compteur_prod.Text = Format(Total_prod, "0000")
        Heures = Heure2
        Minutes = Minute2
        Jour.Text = Jour2
        Affiche_cout()
        ' A zero step only normalises and redraws the loaded time and day.
        Affiche_heure(0)
        ' Mesure is enabled from 4 parts upward and Capa from 6.
        If Total_prod > 3 Then
            If Total_prod > 5 Then Capa.Enabled = True
            Mesure.Enabled = True
        End If
        dir_sauvegarde = CurDir()
        ChDir(dir_général)
        Exit Sub
ici:
        FileClose(1)
        MsgBox("Erreur de lecture du fichier", vbOKOnly, "Message SPC")
    End Sub

    ''' <summary>
    ''' Restores the standard cutting settings, then calls ecrit_param with them. Setting
    ''' Aff_lot.Text to 1 also resets Lot and the scrollbar through the text handler.
    ''' </summary>
    Private Sub InitialisationGénéraleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InitialisationGénéraleToolStripMenuItem.Click
        Initialisation()
        Init_param()                                    'on remet les paramètres de coupe standard
        Cm0 = 2
        Cm = Cm0
        VC = 150
        TypeOutil = 1
        Avance = 25
        Prof_Passe = 1
        type_evolution = 2
        SimSPC = 1
        ecrit_param()

        Visible = True
        Compteur_prod.Text = Format(Total_prod, "0000")
        aff_cout.Text = "0 €"
        Aff_lot.Text = 1
        Capa.Enabled = False
        Mesure.Enabled = False
        Mesure_inert2.Newec.Visible = False

    End Sub

    ''' <summary>
    ''' Resets the part count and the capability limits only. Cout, the clock and Tab_Val keep their
    ''' values.
    ''' </summary>
    Private Sub InitialisationStatistiquesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InitialisationStatistiquesToolStripMenuItem.Click
        Total_prod = 0
        Hmax_diam = 0                            'reinit. classe capacité
        Hmin_Diam = 0
        Hmax_Long = 0
        Hmin_Long = 0
        Hmax_Conc = 0
        Compteur_prod.Text = Format(Total_prod, "0000")
        Capa.Enabled = False
        Mesure.Enabled = False
        Ok_regl.Enabled = False
    End Sub

    Private Sub CarteDeContrôleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CarteDeContrôleToolStripMenuItem.Click
        parametresCart.Show()
    End Sub

    Private Sub MissionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MissionToolStripMenuItem.Click
        Aide.DefInstance.Show()
    End Sub

    Private Sub Image3_Click(sender As Object, e As EventArgs) Handles Image3.Click
        Gamme_de_Fabrication.Show()
    End Sub

    Private Sub GammeDeFabricationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GammeDeFabricationToolStripMenuItem.Click
        Gamme_de_Fabrication.Show()
    End Sub

    Private Sub Capa_Click(sender As Object, e As EventArgs) Handles Capa.Click
        capabilitévb.Show()
    End Sub

    Private Sub aff_cartes_Click(sender As Object, e As EventArgs) Handles aff_cartes.Click
        On Error Resume Next
        ' The charts form opens only once Tab_cart is an array. On Error Resume Next makes any
        ' error here pass silently.
        If IsArray(Tab_cart) Then
            Form_cartes2.num_cotes = 0                 '1ère côte par défaut
            Form_cartes2.Show()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        saisie_de_la_matrice.Show()
    End Sub

    Private Sub TypeDeCorrectionDoutilsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TypeDeCorrectionDoutilsToolStripMenuItem.Click
        paramètre_tour.Show()
    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer: the first tick stops it and disables the animation picture box.
    ''' </summary>
    Private Sub TimerSimu_Tick(sender As Object, e As EventArgs) Handles TimerSimu.Tick
        PictureBox_anim.Enabled = False
        TimerSimu.Enabled = False
        TimerSimu.Stop()
    End Sub
End Class
