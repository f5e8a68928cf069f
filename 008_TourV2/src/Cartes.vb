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
    Private Sub Cartes_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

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
