' Shows a part's plan dimensions in a SourceGrid grid alongside the incidence matrix that links
' each dimension to the correction tools, and keeps the shared pilot matrices in step with that
' matrix. On Load, Saisie_réponse fills the grid from piece.cotes_plan, Tab_Nom_correcteur and
' Matrice_incidence. After that, each numeric edit goes through Controllergrid1_ValueChanged,
' which writes the value back into Matrice_incidence, recolours the cell and recomputes
' matrice_pilotage and matrice_pilotage_ponderee. A user close only hides the form, so the grid
' and its values persist between displays.
Imports SourceGrid
Imports SourceGrid.Cells
Imports SourceGrid.Cells.Controllers
Imports SourceGrid.Cells.Editors
Imports SourceGrid.Cells.Views
Imports math_stat

Public Class saisie_de_la_matrice
    Public titre As String
    ''' <summary>
    ''' One header row plus twelve dimension rows; the twelve must match the fixed 1 To 12 loop in
    ''' Controllergrid1_ValueChanged.
    ''' </summary>
    Dim Nb_Lignes As Integer = 13
    ''' <summary>
    ''' Four descriptive columns (tolerance, IMax, target, name) followed by ten tool columns,
    ''' matching the 1 To 10 loop of the weighted matrix.
    ''' </summary>
    Dim Nb_colonnes As Integer = 14
    Public Intitule_colonnes As String()
    Public Plan_expériences(,) As String
    Dim ok As Boolean
    Dim der_col As Integer
    Dim der_row As Integer
    Private LightSalmon As New SourceGrid.Cells.Views.Cell()
    Private Lightblue As New SourceGrid.Cells.Views.Cell()
    Private Lightgreen As New SourceGrid.Cells.Views.Cell()
    Private blanc As New SourceGrid.Cells.Views.Cell()
    Private Aquamarine As New SourceGrid.Cells.Views.Cell()
    Private coul() As SourceGrid.Cells.Views.Cell
    ''' <summary>
    ''' Shared editor that restricts the tool cells to Double values.
    ''' </summary>
    Dim doubleediteur As New SourceGrid.Cells.Editors.TextBoxNumeric(GetType(Double))
    Friend WithEvents Controllergrid1 As New SourceGrid.Cells.Controllers.CustomEvents()


    Public Sub Saisie_réponse()
        Dim i, r As Short
        Dim Nom(100) As String
        Dim s As String
        Dim largeur As Short = 70
        ReDim coul(99)           'pour les couleurs des cellules

        LightSalmon.BackColor = System.Drawing.Color.LightSalmon
        LightSalmon.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        Aquamarine.BackColor = System.Drawing.Color.LightSeaGreen
        Aquamarine.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        cyan.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

        Grid1.ClipboardMode = ClipboardMode.Copy Or ClipboardMode.Paste Or ClipboardMode.Cut Or ClipboardMode.Delete

        ' Each column gets an equal share of the width, then the form width is snapped to a whole
        ' multiple: a width of 1000 gives (1000-26)/14 ≈ 69.57, which rounds to 70, so the form
        ' becomes 70*14+26 = 1006.
        largeur = CType((Me.Width - 26) / Nb_colonnes, Short)
        Me.Width = largeur * Nb_colonnes + 26
        With Grid1
            If Nb_Lignes >= 1 Then
                .Redim(Nb_Lignes, Nb_colonnes)
                ' Only the first three columns stay fixed when scrolling; the dimension name
                ' column scrolls with the tools.
                .FixedColumns = 3
                .FixedRows = 1

                .ForeColor = Color.LightGreen
                For i = 0 To Nb_colonnes - 1
                    .Columns(i).Width = largeur
                Next
                Grid1(0, 0) = New SourceGrid.Cells.ColumnHeader("Tol")
                Grid1(0, 1) = New SourceGrid.Cells.ColumnHeader("IMax")
                Grid1(0, 2) = New SourceGrid.Cells.ColumnHeader("Cible")
                Grid1(0, 3) = New SourceGrid.Cells.ColumnHeader("Cote")

                'en tete des colonnes de la grille avec noms des outils
                For i = 4 To Nb_colonnes - 1
                    ' Grid column 4 takes tool name index 0, so tool k sits in grid column k+4.
                    Grid1(0, i) = New SourceGrid.Cells.ColumnHeader(Tab_Nom_correcteur(i - 4))
                Next
                'caractéristiques des cotes du plan
                For i = 1 To Nb_Lignes - 1
                    ' Tolerance is shown as the interval width USL - LSL; grid row i reads
                    ' dimension i-1 because row 0 is the header.
                    s = Format(piece.cotes_plan(i - 1).USL - piece.cotes_plan(i - 1).LSL, "0.000")
                    Grid1(i, 0) = New SourceGrid.Cells.Cell(s)
                    Grid1(i, 0).View = LightSalmon

                    s = Format(piece.cotes_plan(i - 1).IMax, "0.0000")
                    Grid1(i, 1) = New SourceGrid.Cells.Cell(s)
                    Grid1(i, 1).View = LightSalmon

                    s = Format(piece.cotes_plan(i - 1).Cible, "0.000")
                    Grid1(i, 2) = New SourceGrid.Cells.Cell(s)
                    Grid1(i, 2).View = LightSalmon

                    Grid1(i, 3) = New SourceGrid.Cells.Cell(piece.cotes_plan(i - 1).Nom)
                    Grid1(i, 3).View = Aquamarine


                    'initialisation de la matrice d'incidence
                    For r = 4 To Nb_colonnes - 1
                        ' Grid column r maps to matrix column r-3, so the matrix is read with
                        ' 1-based indices on both axes (rows 1 to 12, columns 1 to 10).
                        Grid1(i, r) = New SourceGrid.Cells.Cell(Matrice_incidence(i, r - 3))
                        Grid1(i, r).View = blanc
                    Next
                Next
                'postionnement de l'éditeur
                For i = 1 To Nb_Lignes - 1
                    For r = 4 To Nb_colonnes - 1
                        ' Only the tool cells get the editor and the controller, so edits to the
                        ' descriptive columns raise no ValueChanged.
                        Grid1(i, r).Editor = doubleediteur
                        Grid1(i, r).AddController(Controllergrid1)
                    Next
                Next
                Me.Height = Grid1.Height + 90
                Grid1.CustomSort = False
            End If
        End With

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Close raises FormClosing with UserClosing, so this hides the form rather than disposing
        ' it.
        Me.Close()
    End Sub
    Private Sub Controllergrid1_EditEnded(sender As SourceGrid.CellContext, e As EventArgs) Handles Controllergrid1.EditEnded
        Dim V As Boolean
        Dim pos As SourceGrid.Position
        Dim pos2 As SourceGrid.Position
        Dim I, J As Short
        Dim testouch As Boolean
    End Sub

    Private Sub Controllergrid1_ValueChanged(sender As SourceGrid.CellContext, e As EventArgs) Handles Controllergrid1.ValueChanged
        Dim returnvalue As Double
        Dim col, row As Short
        Dim ssmatrice_pond(12, 10) As Double


        ' A String value is ignored, so only values already converted to Double reach the matrix
        ' and the recomputation.
        If TypeOf sender.Value Is String Then
            Exit Sub
        End If
        'récupère la valeur saisie
        returnvalue = CType(sender.Value, Double)
        'sauvegarde valeur
        col = CType(sender.Position.Column, Short)
        row = CType(sender.Position.Row, Short)
        ' Uses the same r-3 offset as Saisie_réponse, which keeps the grid and Matrice_incidence
        ' aligned.
        Matrice_incidence(row, col - 3) = returnvalue
        ' White for zero, light blue for a positive coefficient, light green for a negative one.
        Grid1(row, col).View = blanc
        If returnvalue > 0 Then
            Grid1(row, col).View = Lightblue
        End If
        If returnvalue < 0 Then
            Grid1(row, col).View = Lightgreen
        End If
        ' calcul de la matrice pondérée par imax
        For i = 1 To 12
            For j = 1 To 10
                ' Each coefficient is divided by the IMax of its dimension; for example, a
                ' coefficient of 2 on a dimension with IMax 0.5 becomes 4.
                ssmatrice_pond(i, j) = Matrice_incidence(i, j) / piece.cotes_plan(i - 1).IMax
            Next
        Next
        'calcul de la matrice de pilotage inverse de la matrice d'incidence
        calcul_matrice.pseudo_inverse_gauss(Matrice_incidence, matrice_pilotage)
        'et de la matrice d'incidence pondérée
        calcul_matrice.pseudo_inverse_gauss(ssmatrice_pond, matrice_pilotage_ponderee)

    End Sub

    Private Sub saisie_de_la_matrice_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a user close is turned into a hide; any other close reason lets the form close
        ' normally.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saisie_réponse runs before the colours of Lightblue, Lightgreen and blanc are set here,
    ''' whereas LightSalmon and Aquamarine are set inside Saisie_réponse itself.
    ''' </summary>
    Private Sub saisie_de_la_matrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ok = False
        Grid1.ClipboardMode = ClipboardMode.Copy Or ClipboardMode.Paste Or ClipboardMode.Cut Or ClipboardMode.Delete

        Saisie_réponse()
        Lightblue.BackColor = System.Drawing.Color.LightSkyBlue
        Lightgreen.BackColor = System.Drawing.Color.LightGreen
        blanc.BackColor = System.Drawing.Color.White


        Lightblue.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        Lightgreen.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        blanc.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opens the affiche_matrice form without passing it any data here.
        affiche_matrice.Show()
    End Sub
End Class
