''' <summary>
''' Shows and edits the global List_Prod array in a two-column grid, and saves it to or loads it
''' from a .tts text file. affiche_données fills the grid from List_Prod, starting at index 1.
''' Editing column 1 writes a whole number back into List_Prod and turns the cell cyan. Opening a
''' file reloads List_Prod and then redraws the grid. Both file buttons move the current directory
''' to dir_sauvegarde before the dialog and restore Dir_général afterwards.
''' </summary>
Public Class Fen_paramétrage_programme
    Dim cyan As New DataGridViewCellStyle
    Dim blanche As New DataGridViewCellStyle


    Sub affiche_données()
        cyan.BackColor = Color.Cyan
        blanche.BackColor = Color.WhiteSmoke
        blanche.Alignment = DataGridViewContentAlignment.MiddleCenter
        cyan.Alignment = DataGridViewContentAlignment.MiddleCenter
        With grid1
            .ColumnHeadersVisible = True
            .RowHeadersVisible = True
            .ForeColor = Color.Black
            .BackColor = MyBase.BackColor

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

            ' The row count equals the upper bound because index 0 is never shown, so grid row r
            ' holds element r+1: an upper bound of 5 gives rows 0–4 showing elements 1–5.
            .RowCount = UBound(List_Prod, 1)
            For i As Integer = 1 To UBound(List_Prod, 1)
                .Item(0, i - 1).Value = i
                .Item(0, i - 1).Style = blanche
                .Item(1, i - 1).Value = List_Prod(i)
                .Item(1, i - 1).Style = blanche
                .Rows(i - 1).Height = 22
            Next i

        End With
    End Sub

    Private Sub Grid1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grid1.CellEndEdit
        Dim Row, colonne As Int16
        Row = e.RowIndex
        colonne = e.ColumnIndex
        Dim entrée_point As Integer
        If colonne = 1 Then

            ' Val reads the leading numeric text and Int drops the fraction, so "12.7" stores 12
            ' and text with no number stores 0.
            entrée_point = Int(Val(grid1.Item(CInt(colonne), CInt(Row)).Value))

            ' Grid row r maps to List_Prod(r+1), the same offset used when filling the grid.
            List_Prod(Row + 1) = entrée_point
            grid1.Item(1, Row).Style = cyan
        End If
    End Sub

    Private Sub But_enregistrer_Click(sender As Object, e As EventArgs) Handles But_enregistrer.Click

        Dir_général = CurDir()
        If dir_sauvegarde <> "" Then ChDir(dir_sauvegarde)

        With SaveFileDialog1
            .Title = "Choisir le nom du fichier"
            .Filter = "(*.tts)|*.tts"
            If .ShowDialog() <> DialogResult.OK Then ChDir(Dir_général) : Exit Sub
        End With
        If SaveFileDialog1.FileName = "" Then Exit Sub
        Dim Nom_fich As String = SaveFileDialog1.FileName

        FileOpen(1, Nom_fich, OpenMode.Output)

        ' The first line holds the upper bound, and one value per line follows from index 0 to it,
        ' so the count line is one less than the number of values.
        WriteLine(1, UBound(List_Prod))
        For i As Int16 = 0 To UBound(List_Prod)

            WriteLine(1, List_Prod(i))
        Next i

        FileClose(1)

        ' The current directory at this point becomes the start folder for the next dialog.
        dir_sauvegarde = CurDir()
        ChDir(Dir_général)

    End Sub

    Private Sub But_ouvrir_Click(sender As Object, e As EventArgs) Handles But_ouvrir.Click
        Dir_général = CurDir()
        If dir_sauvegarde <> "" Then ChDir(dir_sauvegarde)

        With OpenFileDialog1
            .Title = "Choisir le nom du fichier"
            .Filter = "(*.tts)|*.tts"
            If .ShowDialog() <> DialogResult.OK Then ChDir(Dir_général) : Exit Sub
        End With
        Dim i, qté As Int16
        If OpenFileDialog1.FileName = "" Then Exit Sub

        Dim Nom_fich As String = OpenFileDialog1.FileName

        FileOpen(1, Nom_fich, OpenMode.Input)
        Try
            Input(1, qté)
            ' The array only grows; a file with fewer values leaves the later elements holding
            ' their old values.
            If qté > UBound(List_Prod) Then ReDim Preserve List_Prod(qté)

            For i = 0 To qté
                Input(1, List_Prod(i))
            Next
        Catch ex As Exception
            MsgBox("Erreur de lecture du fichier : " & ex.Message, vbOKOnly)
        Finally
            ' The file number is closed even after a read error, and the grid is then redrawn with
            ' whatever values were read.
            FileClose(1)
        End Try

        dir_sauvegarde = CurDir()
        ChDir(Dir_général)
        affiche_données()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub butSimulation_CheckedChanged(sender As Object, e As EventArgs) Handles butSimulation.CheckedChanged

    End Sub


End Class
