' Lets the user view, edit, import and apply ten tool correction values kept in the shared array
' tab_correcteur, shown in a grid whose columns 2 and 4 hold the X and Z values. The cell-to-index
' mapping is repeated in init_valeurs_grille, the EditEnded handler and the file import, so all
' three must change together. An edit writes straight into the array and moves focus to the next
' editable cell. The apply button adds the array to valeurs_théo according to Type_de_correction,
' zeroes the array, reloads the grid and calls Mesure_inert2.etat_correcteurs(False).
Imports math_stat

Public Class Correcteurs

    Dim LightSalmon As New SourceGrid.Cells.Views.Cell
    Dim Aquamarine As New SourceGrid.Cells.Views.Cell
    Dim gray As New SourceGrid.Cells.Views.Cell
    ''' <summary>
    ''' One numeric editor of type Double is shared by every editable cell, so values reach the
    ''' EditEnded handler as Double.
    ''' </summary>
    Dim doubleediteur As New SourceGrid.Cells.Editors.TextBoxNumeric(GetType(Double))

    ''' <summary>
    ''' Added to each editable cell, so its EditEnded and ValueChanged handlers fire for every value
    ''' cell.
    ''' </summary>
    Friend WithEvents Controllergrid1 As New SourceGrid.Cells.Controllers.CustomEvents

    ''' <summary>
    ''' Copies the array into the grid. X column rows 1, 2, 3, 4 and 6 take indices 0 to 4, and Z
    ''' column rows 1, 2, 4, 5 and 6 take indices 5 to 9. Row 5 of X and row 3 of Z have no index.
    ''' </summary>
    Public Sub init_valeurs_grille()
        Grid_correct(1, 2).Value = tab_correcteur(0)
        Grid_correct(2, 2).Value = tab_correcteur(1)
        Grid_correct(3, 2).Value = tab_correcteur(2)
        Grid_correct(4, 2).Value = tab_correcteur(3)
        Grid_correct(6, 2).Value = tab_correcteur(4)

        Grid_correct(1, 4).Value = tab_correcteur(5)
        Grid_correct(2, 4).Value = tab_correcteur(6)
        Grid_correct(4, 4).Value = tab_correcteur(7)
        Grid_correct(5, 4).Value = tab_correcteur(8)
        Grid_correct(6, 4).Value = tab_correcteur(9)
    End Sub

    ''' <summary>
    ''' Reloads on each activation, so values changed by other forms while this one was in the
    ''' background are shown.
    ''' </summary>
    Private Sub Correcteurs_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        init_valeurs_grille()
    End Sub

    Private Sub Correcteurs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim row, column As Integer
        Dim taillerow As Integer = 6
        Dim taillecolumn As Integer = 5
        ' Seven rows and five columns. Row 0 holds headers and rows 1 to 6 hold tools. The columns
        ' are tool, X label, X value, Z label and Z value.
        Grid_correct.Redim(taillerow + 1, taillecolumn)
        Grid_correct.ClipboardMode = SourceGrid.ClipboardMode.All

        ' The Double quotient is rounded into an Integer, e.g. a width of 503 gives 100.6 and then
        ' 101.
        Dim taille As Integer = Grid_correct.Width / 5
        Aquamarine.BackColor = Color.Aquamarine
        gray.BackColor = Color.LightGray

        Grid_correct(0, 0) = New SourceGrid.Cells.RowHeader("Outils")
        Grid_correct(0, 1) = New SourceGrid.Cells.RowHeader("Axe X")
        Grid_correct(0, 2) = New SourceGrid.Cells.RowHeader("Valeur")
        Grid_correct(0, 3) = New SourceGrid.Cells.RowHeader("Axe Z")
        Grid_correct(0, 4) = New SourceGrid.Cells.RowHeader("Valeur")

        With Grid_correct
            ' column has not been assigned yet and is still 0, so only column 0 is sized here; the
            ' loop below sizes all five.
            .Columns(column).Width = taille
            .Item(0, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
            blanc.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter

            With Grid_correct
                .FixedColumns = 1
                .FixedRows = 0
                .ForeColor = Color.LightGreen
                .BackColor = Color.LightSkyBlue

                For row = 1 To taillerow
                    For column = 0 To 4
                        Grid_correct.Columns(column).Width = taille
                        Grid_correct(row, column) = New SourceGrid.Cells.Cell("")
                        ' Every data cell first gets the same blanc view object, so the ForeColor
                        ' set on the next line applies to all the cells sharing it.
                        Grid_correct(row, column).View = blanc
                        Grid_correct(row, column).View.ForeColor = Color.Black
                        If column = 2 Or column = 4 Then Grid_correct(row, column).View = Aquamarine
                    Next
                Next


                Grid_correct(1, 0).Value = "T01"
                Grid_correct(2, 0).Value = "T02"
                ' T02 and T03 take two rows each because each has a pair of corrections on one
                ' axis: Xa/Xb for T02 and Za/Zb for T03.
                Grid_correct(3, 0).Value = "T02"
                Grid_correct(4, 0).Value = "T03"
                Grid_correct(5, 0).Value = "T03"
                Grid_correct(6, 0).Value = "T04"

                Grid_correct(1, 1).Value = "T01X" : Grid_correct(1, 2).Editor = doubleediteur : Grid_correct(1, 2).AddController(Controllergrid1)
                Grid_correct(2, 1).Value = "T02Xa" : Grid_correct(2, 2).Editor = doubleediteur : Grid_correct(2, 2).AddController(Controllergrid1)
                Grid_correct(3, 1).Value = "T02Xb" : Grid_correct(3, 2).Editor = doubleediteur : Grid_correct(3, 2).AddController(Controllergrid1)
                Grid_correct(4, 1).Value = "T03X" : Grid_correct(4, 2).Editor = doubleediteur : Grid_correct(4, 2).AddController(Controllergrid1)
                ' The empty label here and at row 3 of Z, grayed below, marks a cell that gets no
                ' editor and no controller.
                Grid_correct(5, 1).Value = ""
                Grid_correct(6, 1).Value = "T04X" : Grid_correct(6, 2).Editor = doubleediteur : Grid_correct(6, 2).AddController(Controllergrid1)

                Grid_correct(1, 3).Value = "T01Z" : Grid_correct(1, 4).Editor = doubleediteur : Grid_correct(1, 4).AddController(Controllergrid1)
                Grid_correct(2, 3).Value = "T02Z" : Grid_correct(2, 4).Editor = doubleediteur : Grid_correct(2, 4).AddController(Controllergrid1)
                Grid_correct(3, 3).Value = "" 'adaptation au format des autres prog
                Grid_correct(4, 3).Value = "T03Za" : Grid_correct(4, 4).Editor = doubleediteur : Grid_correct(4, 4).AddController(Controllergrid1)
                Grid_correct(5, 3).Value = "T03Zb" : Grid_correct(5, 4).Editor = doubleediteur : Grid_correct(5, 4).AddController(Controllergrid1)
                Grid_correct(6, 3).Value = "T04Z" : Grid_correct(6, 4).Editor = doubleediteur : Grid_correct(6, 4).AddController(Controllergrid1)

                Grid_correct(5, 1).View = gray
                Grid_correct(5, 2).View = gray : Grid_correct(3, 3).View = gray : Grid_correct(3, 4).View = gray
                init_valeurs_grille()

                .CustomSort = False

                ' Starts with focus on the first X value, the same cell the navigation returns to
                ' after the last Z value.
                Dim pos As SourceGrid.Position
                pos = New SourceGrid.Position(1, 2)
                .Selection.SelectCell(pos, True)
                .Selection.Focus(pos, True)

            End With
        End With
        Grid_correct.Refresh()
    End Sub

    ''' <summary>
    ''' Stores the edited value at the array index matching the cell, using the same mapping as
    ''' init_valeurs_grille. It then moves focus down the column, skipping the gray cells.
    ''' </summary>
    Private Sub Controllergrid1_EditEnded(ByVal sender As SourceGrid.CellContext, ByVal e As EventArgs) Handles Controllergrid1.EditEnded

        Dim scol As Short
        Dim srow As Short
        Dim snextrow As Short

        scol = sender.Position.Column
        srow = sender.Position.Row

        Dim sval As Double = CType(sender.Value, Double)

        Select Case scol

            Case 2 ' colonne X

                Select Case srow
                    Case 1
                        tab_correcteur(0) = sval 'méthode T01X
                    Case 2
                        tab_correcteur(1) = sval 'méthode T02Xa
                    Case 3
                        tab_correcteur(2) = sval 'méthode T02Xb
                    Case 4
                        tab_correcteur(3) = sval 'méthode T03X
                    Case 6
                        tab_correcteur(4) = sval 'méthode T04X
                End Select

            Case 4 ' colonne Z

                Select Case srow
                    Case 1
                        tab_correcteur(5) = sval 'méthode T01Z
                    Case 2
                        tab_correcteur(6) = sval 'méthode T02Z
                    Case 4
                        tab_correcteur(7) = sval 'méthode T03Za
                    Case 5
                        tab_correcteur(8) = sval 'méthode T03Zb
                    Case 6
                        tab_correcteur(9) = sval 'méthode T04Z

                End Select

        End Select
        ' RowsCount is 7, so rows 1 to 5 move down. X row 4 jumps to 6 over the gray row 5, and Z
        ' row 2 jumps to 4 over the gray row 3. From row 6, X wraps to the top of Z at (1,4) and Z
        ' wraps to (1,2).
        If srow < Grid_correct.RowsCount - 1 Then
            If (scol = 2 And srow = 4) Then
                snextrow = 6
            ElseIf (scol = 4 And srow = 2) Then
                snextrow = 4
            Else
                snextrow = srow + 1
            End If
            Dim pos As SourceGrid.Position
            pos = New SourceGrid.Position(snextrow, scol)
            Grid_correct.Selection.Focus(pos, True)
        Else
            If scol = 2 Then
                Dim pos As SourceGrid.Position
                pos = New SourceGrid.Position(1, 4)
                Grid_correct.Selection.Focus(pos, True)
            Else
                Dim pos As SourceGrid.Position
                pos = New SourceGrid.Position(1, 2)
                Grid_correct.Selection.Focus(pos, True)
            End If
        End If

    End Sub

    Private Sub Controllergrid1_ValueChanged(ByVal sender As SourceGrid.CellContext, ByVal e As EventArgs) Handles Controllergrid1.ValueChanged

        Dim srow As Short
        Dim sval As Double

        ' Text values return early, so the Double conversion below only runs on non-text values.
        If TypeOf sender.Value Is String Then
            Exit Sub
        End If
        sval = CType(sender.Value, Double)
        srow = sender.Position.Row

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        'Réalisation de la correction appliquée,démarche AxeX puis AxeZ pour se simplifier la vie !
        'on affiche le coût d'opération...cas exceptionnel pour les corrections
        'n'est pas utilisé pour réaliser la simulation des corrections mais juste poyr l'info.

        Cout += 4
        Affiche_cout()

        ' Case 0 applies signed factors per index. Indices 0, 3 and 4 subtract half the
        ' correction, 1 subtracts it whole and 2 adds it whole. For Z, 5, 6 and 8 subtract and 7
        ' and 9 add. In VB, 1 / 2 is floating division, so the factor is 0.5. For example, 10 with
        ' a correction of 0.2 at index 0 gives 9.9.
        Select Case Type_de_correction

            Case 0 'pour le cas du modèle trapèze

                'on centre la valeur théo qui à été modifiée par le mag de Tir, pas besoin de le refaire 
                valeurs_théo(0) = valeurs_théo(0) - 1 / 2 * tab_correcteur(0)
                'sinon
                valeurs_théo(1) = valeurs_théo(1) - 1 * tab_correcteur(1)
                valeurs_théo(2) = valeurs_théo(2) + 1 * tab_correcteur(2)
                'sinon
                valeurs_théo(3) = valeurs_théo(3) - 1 / 2 * tab_correcteur(3)
                valeurs_théo(4) = valeurs_théo(4) - 1 / 2 * tab_correcteur(4)

                'on passe à axe Z
                'tous les corrections cotés Z sont en "trapèze"
                valeurs_théo(5) = valeurs_théo(5) - 1 * tab_correcteur(5)
                valeurs_théo(6) = valeurs_théo(6) - 1 * tab_correcteur(6)
                valeurs_théo(7) = valeurs_théo(7) + 1 * tab_correcteur(7)
                valeurs_théo(8) = valeurs_théo(8) - 1 * tab_correcteur(8)
                valeurs_théo(9) = valeurs_théo(9) + 1 * tab_correcteur(9)

            Case 1 ' Pour le modèle inclinaison
                'tous les corrections sauf le rayon de la T02X sont en "inclinaison"
                For I = 0 To 9
                    ' Adds each of the ten corrections unchanged. For any Type_de_correction other
                    ' than 0 or 1, valeurs_théo is left untouched, but the corrections are still
                    ' zeroed below.
                    valeurs_théo(I) = valeurs_théo(I) + tab_correcteur(I)
                Next
        End Select
        'remise a zéros
        For I = 0 To 9
            ' Clearing the array keeps a second click from applying the same corrections again.
            tab_correcteur(I) = 0
        Next


        init_valeurs_grille()
        Mesure_inert2.etat_correcteurs(False)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Gamme_de_Fabrication.Show()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Presets the name shown in the dialog. The ShowDialog result is not checked, so only
        ' whether FileName exists decides if the import runs.
        OpenFileDialog1.FileName = "Téléchargements"
        OpenFileDialog1.Filter = "CSV Files (.csv)|*.csv|Txt Files (.txt)|*.txt|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1

        Dim str As String
        Dim number As Double
        Dim List_vals() As String
        Dim fichier As String


        OpenFileDialog1.ShowDialog()
        If System.IO.File.Exists(OpenFileDialog1.FileName) = True Then
            For Each str In System.IO.File.ReadAllLines(OpenFileDialog1.FileName)
                ' Each line is split on semicolons. Field 1 is the label and field 2 is the value,
                ' and lines with fewer than three fields are skipped.
                List_vals = str.Split(";"c)
                If List_vals.Length > 2 Then
                    number = math_stat.Math_stat.PointVirgule(List_vals(2))
                    ' An empty field, or a Double.MaxValue result from PointVirgule, both become
                    ' 0.
                    If List_vals(2) = "" Then number = 0
                    If number = Double.MaxValue Then number = 0
                    ' Keeps three decimals, e.g. 0.12349 becomes 0.123.
                    number = Math.Round(number, 3)

                    fichier = List_vals(1)

                    ' Labels are compared with the same names shown in grid columns 1 and 3.
                    ' Unknown labels are ignored, and a label that appears twice keeps its last
                    ' value.
                    Select Case fichier

                        Case "T01X"
                            tab_correcteur(0) = number
                        Case "T02Xa"
                            tab_correcteur(1) = number
                        Case "T02Xb"
                            tab_correcteur(2) = number
                        Case "T03X"
                            tab_correcteur(3) = number
                        Case "T04X"
                            tab_correcteur(4) = number

                        Case "T01Z"
                            tab_correcteur(5) = number
                        Case "T02Z"
                            tab_correcteur(6) = number
                        Case "T03Za"
                            tab_correcteur(7) = number
                        Case "T03Zb"
                            tab_correcteur(8) = number
                        Case "T04Z"
                            tab_correcteur(9) = number

                    End Select
                End If

            Next
            ' The grid is reloaded only after all lines are read, so it shows the final imported
            ' values. Indices without a matching line keep their previous values.
            init_valeurs_grille()
            Grid_correct.Refresh()
        End If
    End Sub

End Class
