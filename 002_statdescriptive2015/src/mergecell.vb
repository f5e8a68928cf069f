' Merged grid cell used by fusionne_cellule in statdes_2015 (002) and Synth_capa (007); the one
' copy lives here and 007's project compiles it in too.
Namespace DataGridView_MergeDemo

    ''' <summary>
    ''' Text cell that belongs to a run of cells LeftColumn..RightColumn of its row. Each cell of the
    ''' run paints its own slice of one box holding the value and style of the run's leftmost cell,
    ''' so the run reads as one cell; the inner borders are left out.
    ''' </summary>
    Public Class mergecell
        Inherits DataGridViewTextBoxCell

        Public LeftColumn As Integer
        Public RightColumn As Integer

        Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer,
                                      cellState As DataGridViewElementStates, value As Object, formattedValue As Object,
                                      errorText As String, cellStyle As DataGridViewCellStyle,
                                      advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
            Dim grille As DataGridView = Me.DataGridView
            If grille Is Nothing OrElse rowIndex < 0 OrElse RightColumn <= LeftColumn _
               OrElse LeftColumn < 0 OrElse RightColumn >= grille.ColumnCount Then
                MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText,
                             cellStyle, advancedBorderStyle, paintParts)
                Return
            End If

            ' The whole box: from the left edge of LeftColumn to the right edge of RightColumn.
            Dim gauche As Integer = cellBounds.Left
            For c As Integer = LeftColumn To Me.ColumnIndex - 1
                If grille.Columns(c).Visible Then gauche -= grille.Columns(c).Width
            Next
            Dim largeur As Integer = 0
            For c As Integer = LeftColumn To RightColumn
                If grille.Columns(c).Visible Then largeur += grille.Columns(c).Width
            Next
            Dim boite As New Rectangle(gauche, cellBounds.Top, largeur, cellBounds.Height)

            Dim premiere As DataGridViewCell = grille.Rows(rowIndex).Cells(LeftColumn)
            Dim style As DataGridViewCellStyle = premiere.InheritedStyle
            Dim texte As String = If(premiere.FormattedValue Is Nothing, "", premiere.FormattedValue.ToString())
            ' Merged cells are headers and labels: they keep their own colours when selected.
            Dim fond As Color = style.BackColor
            Dim encre As Color = style.ForeColor

            Dim etat As Drawing2D.GraphicsState = graphics.Save()
            graphics.SetClip(Rectangle.Intersect(cellBounds, clipBounds))
            Using pinceau As New SolidBrush(fond)
                graphics.FillRectangle(pinceau, boite)
            End Using
            Dim drapeaux As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            Select Case style.Alignment
                Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                    drapeaux = drapeaux Or TextFormatFlags.HorizontalCenter
                Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                    drapeaux = drapeaux Or TextFormatFlags.Right
                Case Else
                    drapeaux = drapeaux Or TextFormatFlags.Left
            End Select
            Dim zoneTexte As Rectangle = boite
            zoneTexte.Inflate(-2, 0)
            TextRenderer.DrawText(graphics, texte, style.Font, zoneTexte, encre, drapeaux)
            ' Borders of the box only: bottom line and the right edge of the last column.
            Using trait As New Pen(grille.GridColor)
                graphics.DrawLine(trait, boite.Left, boite.Bottom - 1, boite.Right - 1, boite.Bottom - 1)
                graphics.DrawLine(trait, boite.Right - 1, boite.Top, boite.Right - 1, boite.Bottom - 1)
            End Using
            graphics.Restore(etat)
        End Sub
    End Class

End Namespace
