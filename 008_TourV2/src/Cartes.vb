Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports SourceGrid.Cells.Real
Imports SourceGrid

Public Class Cartes

    Dim Unité As Double 'variable unité de longueur en pixel
    Dim UnitéR As Double 'variable unité de longueur en pixel pur les pointes et vois

    Private Sub Command3D1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Called only when scrolling ends, so the chart is redrawn once per move rather than on every
    ''' scroll step.
    ''' </summary>
    Private Sub Defil_Change(ByVal newScrollValue As Integer)

        Position_curseur = newScrollValue
        ' Numcote is read back from the option buttons here, so the chart stays on the checked
        ' measure.
        If OptionDiam.Checked Then
            Numcote = 1
        End If
        If OptionLong.Checked Then
            Numcote = 2
        End If
        If OptionCirc.Checked Then
            Numcote = 3
        End If

        dessin_carte.Refresh()

    End Sub

    Private Sub Optioncirc_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles OptionCirc.CheckedChanged

        If eventSender.Checked Then
            Numcote = 3
            dessin_carte.Refresh()
        End If

    End Sub

    Private Sub Optiondiam_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles OptionDiam.CheckedChanged

        If eventSender.Checked Then
            Numcote = 1
            dessin_carte.Refresh()
        End If

    End Sub

    Private Sub Optionlong_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles OptionLong.CheckedChanged

        If eventSender.Checked Then
            Numcote = 2
            dessin_carte.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Only EndScroll is handled; dragging the thumb moves it without redrawing until it is
    ''' released.
    ''' </summary>
    Private Sub Defil_Scroll(ByVal eventSender As Object, ByVal eventArgs As ScrollEventArgs) Handles Defil.Scroll

        Select Case eventArgs.Type
            Case ScrollEventType.EndScroll
                Defil_Change(eventArgs.NewValue)

        End Select

    End Sub

    ''' <summary>
    ''' Closing is cancelled and the window hidden instead, so Quitter and Close only hide it and
    ''' the same instance can be shown again.
    ''' </summary>
    Private Sub Cartes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Converts a value to a pixel row: screen Y grows downward, so the value is subtracted from
    ''' the origin Y0. Example: Y0 = 200, X = 3, Unité = 20 gives 140.
    ''' </summary>
    Public Function YC(ByRef Y0 As Object, ByRef X As Object) As Integer

        'Fonction pour le calcul des coordonnées en 0,0
        'sur l'espace de travail de la fenêtre carte
        YC = Int(Y0 - (X * Unité))

    End Function

    Public Function YC1(ByRef Y0 As Object, ByRef X As Object) As Integer

        'Fonction pour le calcul des coordonnées en 0,0
        'sur l'espace de travail de la fenêtre carte
        YC1 = Int(Y0 - (X * UnitéR))

    End Function

    ''' <summary>
    ''' Rebuilds the whole grid and clears every value; it runs on Load, Activated, Resize and
    ''' SizeChanged.
    ''' </summary>
    Public Sub ecrit_tableau()

        Dim lig As Short, co As Short, largeur_dessin As Short

        don.Redim(10, 18)
        largeur_dessin = CType(don.Width, Short)

        'Colonne 0
        For lig = 0 To 9
            don(lig, 0) = New SourceGrid.Cells.RowHeader("")
            CType(don(lig, 0), Cells.ICellVirtual).View.TextAlignment =
             DevAge.Drawing.ContentAlignment.MiddleLeft
            CType(don.Rows(lig), RowInfo).Height = 15
        Next

        don(0, 0).Value = "N°"
        don(1, 0).Value = "X1"
        don(2, 0).Value = "X2"
        don(3, 0).Value = "X3"
        don(4, 0).Value = "X4"
        don(5, 0).Value = "X5"
        don(6, 0).Value = "X6"
        don(7, 0).Value = "Moy"
        don(8, 0).Value = "R"
        don(9, 0).Value = "Regl"

        'Ligne 0
        CType(don.Columns(0), ColumnInfo).Width = 40
        For co = 1 To 17
            don(0, co) = New SourceGrid.Cells.ColumnHeader("")
            CType(don(0, co), Cells.ICellVirtual).View.TextAlignment =
             DevAge.Drawing.ContentAlignment.MiddleCenter
        Next

        For lig = 1 To 9
            For co = 1 To 17
                ' Splits the grid width, less the 40-pixel header column, over 17 columns.
                ' Example: width 657 gives 616 / 17 - 1 = 35.2, stored as 35.
                CType(don.Columns(co), ColumnInfo).Width = (largeur_dessin - 41) / 17 - 1
                don(lig, co) = New SourceGrid.Cells.Cell
                CType(don(lig, co), Cells.ICellVirtual).View.TextAlignment =
                 DevAge.Drawing.ContentAlignment.MiddleCenter
                don(lig, co).Value = ""
            Next
        Next

        CType(don(3, 2), Cells.ICellVirtual).View.BackColor = Color.LightSeaGreen
        CType(don(0, 0), Cells.ICellVirtual).View.Font = New System.Drawing.Font("Microsoft Sans Serif", 9)
        CType(don(0, 1), Cells.ICellVirtual).View.Font = New System.Drawing.Font("Microsoft Sans Serif", 9)
        CType(don(3, 2), Cells.ICellVirtual).View.Font = New System.Drawing.Font("Microsoft Sans Serif", 9)

        For lig = 0 To 3
            For co = 1 To 17

                don(lig, co).Value = ""

            Next
        Next

        'On initialise le defileur
        Position_curseur = nb_echant - 16
        ' A scroll bar can only reach Maximum - LargeChange + 1, so adding LargeChange - 1 makes
        ' the last reachable value nb_echant - 16, or 1 when there are 17 samples or fewer.
        Defil.Maximum = 1 + Defil.LargeChange - 1
        If Position_curseur > 1 Then
            Defil.Maximum = nb_echant - 16 + Defil.LargeChange - 1
        End If

    End Sub


    ''' <summary>
    ''' Classic mean/range chart of the samples shown (up to 17 from Position_curseur), drawn as the colour
    ''' charts draw theirs: the means in the upper two thirds between their control limits, the ranges in
    ''' the lower third under their upper limit. The grid gets each sample's number, values, mean, range and
    ''' adjustment mark, and the four labels the limits.
    ''' </summary>
    Private Sub dessin_carte_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles dessin_carte.Paint
        Dim g As Graphics = e.Graphics
        Dim largeur As Integer = dessin_carte.Width
        Dim hauteur As Integer = dessin_carte.Height
        Dim police As New Font("Arial", 8)
        Dim LimitePen As New Pen(Color.Red, 2)
        Dim CentrePen As New Pen(Color.Red) With {.DashStyle = Drawing2D.DashStyle.Dot}
        Dim MoyPen As New Pen(Color.Magenta, 2)
        Dim EtenduePen As New Pen(Color.Blue, 2)
        Dim n As Integer = Taille_ech
        ' No characteristic chosen yet (0) is the diameter, as in the colour charts.
        If Numcote < 1 Then Numcote = 1

        ' Same limits as the colour charts, in thousandths of mm: mean range R = d2 x Tab_S / Cm, mean limits
        ' centre +/- A2 x R (plus half the widening), range limit D4 x R.
        Dim Centre As Double = 0
        If Numcote = 3 Then Centre = 10 + Tab_S(Numcote) / Cm * 0.1
        Dim Rmoy As Double = Tab_S(Numcote) * d2(n) / Cm
        Dim demi As Double = A2(n) * Rmoy + 0.5 * Elargissement(Numcote)
        Dim LimR As Double = D4(n) * Rmoy
        LSCX.Text = "LSCX = " & Format(Centre + demi, "0.0")
        LICX.Text = "LICX = " & Format(Centre - demi, "0.0")
        Rb.Text = "R moy = " & Format(Rmoy, "0.0")
        LSCR.Text = "LSCR = " & Format(LimR, "0.0")

        ' Mean zone: the scale of the colour charts (-20 to 20 diameter, -30 to 30 length, 0 to 50 concentricity).
        Dim haut, bas As Double
        Select Case Numcote
            Case 1 : haut = 20 : bas = -20
            Case 2 : haut = 30 : bas = -30
            Case Else : haut = 50 : bas = 0
        End Select
        Dim zoneX As New Rectangle(50, 5, largeur - 52, CInt(2 * hauteur / 3) - 15)
        Unité = zoneX.Height / (haut - bas)
        Dim origineX As Integer = zoneX.Top + CInt(haut * Unité)
        ' Range zone: 0 to 1.5 times the range limit.
        Dim zoneR As New Rectangle(50, zoneX.Bottom + 10, largeur - 52, hauteur - zoneX.Bottom - 15)
        UnitéR = zoneR.Height / (1.5 * LimR)
        Dim origineR As Integer = zoneR.Bottom
        g.FillRectangle(Brushes.White, zoneX)
        g.FillRectangle(Brushes.White, zoneR)
        g.DrawRectangle(Pens.Black, zoneX)
        g.DrawRectangle(Pens.Black, zoneR)
        For Each ligne In {Centre + demi, Centre - demi}
            g.DrawLine(LimitePen, zoneX.Left, YC(origineX, ligne), zoneX.Right, YC(origineX, ligne))
        Next
        g.DrawLine(CentrePen, zoneX.Left, YC(origineX, Centre), zoneX.Right, YC(origineX, Centre))
        g.DrawLine(LimitePen, zoneR.Left, YC1(origineR, LimR), zoneR.Right, YC1(origineR, LimR))
        g.DrawLine(CentrePen, zoneR.Left, YC1(origineR, Rmoy), zoneR.Right, YC1(origineR, Rmoy))
        For Each valeur In {haut, bas, Centre + demi, Centre - demi}
            g.DrawString(Format(valeur, "0.0"), police, Brushes.Black, 8, YC(origineX, valeur) - 6)
        Next
        For Each valeur In {0, Rmoy, LimR}
            g.DrawString(Format(valeur, "0.0"), police, Brushes.Black, 8, YC1(origineR, valeur) - 6)
        Next

        If Position_curseur < 1 Then Position_curseur = 1
        Defil.Value = Position_curseur
        Dim dernier As Integer = If(nb_echant > 17, Position_curseur + 16, nb_echant)
        Dim pas As Double = (largeur - 52) / 17
        Dim precedent, numero As Integer
        Dim XA, YA, XP, YMP, YRP As Integer
        For j As Integer = Position_curseur To dernier
            Dim col As Integer = j + 1 - Position_curseur
            Dim taille As Integer = Tab_carte.taille(j)
            Dim valeurs(taille - 1) As Double
            For k As Integer = 1 To taille
                valeurs(k - 1) = Tab_carte.valeur(j, k, Numcote)
            Next
            Dim moyenne As Double = valeurs.Average()
            Dim etendue As Double = valeurs.Max() - valeurs.Min()

            ' N°, X1 to X6, Moy, R, and "R" when a part from the previous sample's number (exclusive) to this one
            ' was made after an adjustment.
            don(0, col).Value = Format(Tab_carte.valeur(j, 7, Numcote), "000")
            For k As Integer = 1 To 6
                don(k, col).Value = If(k <= taille, Format(valeurs(k - 1), "0.0"), "")
            Next
            don(7, col).Value = Format(moyenne, "0.0")
            don(8, col).Value = Format(etendue, "0.0")
            precedent = numero
            numero = CInt(Tab_carte.valeur(j, 7, Numcote))
            don(9, col).Value = ""
            For k As Integer = precedent + 1 To numero
                If Tab_regl(k, Numcote) <> 0 Then don(9, col).Value = "R"
            Next

            ' Values as small points, the mean as a larger one joined to the previous mean, the range likewise;
            ' a mean or range beyond its limit is drawn red, and off the scale on the zone's edge.
            XA = CInt(62 + pas * (j - Position_curseur))
            For Each v In valeurs
                g.FillEllipse(Brushes.Blue, XA - 2, Math.Max(zoneX.Top, Math.Min(zoneX.Bottom, YC(origineX, v))) - 2, 4, 4)
            Next
            YA = Math.Max(zoneX.Top, Math.Min(zoneX.Bottom, YC(origineX, moyenne)))
            If j > Position_curseur Then g.DrawLine(MoyPen, XP + 6, YMP, XA + 6, YA)
            g.FillEllipse(If(Math.Abs(moyenne - Centre) > demi, Brushes.Red, Brushes.Magenta), XA + 3, YA - 3, 7, 7)
            YMP = YA
            YA = Math.Max(zoneR.Top, YC1(origineR, etendue))
            If j > Position_curseur Then g.DrawLine(EtenduePen, XP, YRP, XA, YA)
            g.FillEllipse(If(etendue > LimR, Brushes.Red, Brushes.Blue), XA - 3, YA - 3, 7, 7)
            YRP = YA
            XP = XA
        Next
        police.Dispose() : LimitePen.Dispose() : CentrePen.Dispose() : MoyPen.Dispose() : EtenduePen.Dispose()
    End Sub

    Private Sub Cartes_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ecrit_tableau()
        don.Refresh()
        dessin_carte.Refresh()

    End Sub

    Private Sub Cartes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ecrit_tableau()
        don.Refresh()
        dessin_carte.Refresh()

    End Sub

    Private Sub Cartes_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        ecrit_tableau()
        don.Refresh()

    End Sub

    Private Sub Cartes_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged

        ecrit_tableau()
        don.Refresh()

    End Sub


    Private Sub Stat_Click(sender As Object, e As EventArgs) Handles Stat.Click

        statistique_des_echant()

    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click

        Me.Close()

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim Printer As New ClassImpression()
        Printer.SetDocument(Me)
        If Printer.Imprime(True, False) <> 0 Then

            MsgBox("Impossible d'imprimer, verfiez qu'une imprimante est installée !")

        End If

    End Sub
End Class
