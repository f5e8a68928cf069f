' Stand-in for the SourceGrid grid control and DevAge.Drawing (outside libraries not served here), written from the
' callers in parts 001, 005 and 008: only the members they call. It draws the cells with their views, keeps the fixed
' rows and columns in view, scrolls, and lets the user type a number where a cell has a numeric editor.

Namespace DevAge.Drawing

    ''' <summary>Text alignment of a cell view.</summary>
    Public Enum ContentAlignment
        MiddleLeft = 16
        MiddleCenter = 32
    End Enum

End Namespace

Namespace SourceGridView

    ''' <summary>Imported by 008 CartMoyCoul.vb, which uses nothing from it: this type only lets the Imports resolve.</summary>
    Public NotInheritable Class NamespacePlaceholder
        Private Sub New()
        End Sub
    End Class

End Namespace

Namespace SourceGrid.Cells.Real

    ''' <summary>Imported by 008 Cartes.vb, which uses nothing from it: this type only lets the Imports resolve.</summary>
    Public NotInheritable Class NamespacePlaceholder
        Private Sub New()
        End Sub
    End Class

End Namespace

Namespace SourceGrid

    Public Enum CellOptimizeMode
        ForRows
    End Enum

    Public Enum GridSelectionMode
        Row
        Cell
    End Enum

    <Flags>
    Public Enum ClipboardMode
        None = 0
        Copy = 1
        Cut = 2
        Paste = 4
        Delete = 8
        All = Copy Or Cut Or Paste Or Delete
    End Enum

    ''' <summary>A cell's row and column in a grid.</summary>
    Public Structure Position
        Public Sub New(row As Integer, column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
    End Structure

    ''' <summary>The cell an event is about: the sender of the controllers' events.</summary>
    Public Structure CellContext
        Private ReadOnly mCell As Cells.ICell

        Friend Sub New(position As Position, cell As Cells.ICell)
            Me.Position = position
            mCell = cell
        End Sub

        Public ReadOnly Property Position As Position

        Public ReadOnly Property Value As Object
            Get
                Return mCell.Value
            End Get
        End Property
    End Structure

    Public Class RowInfo
        Private ReadOnly mGrid As Grid
        Private mHeight As Integer = Grid.HauteurLigneParDefaut

        Friend Sub New(grid As Grid)
            mGrid = grid
        End Sub

        Public Property Height As Integer
            Get
                Return mHeight
            End Get
            Set(value As Integer)
                mHeight = Math.Max(0, value)
                mGrid.MiseEnPage()
            End Set
        End Property
    End Class

    Public Class ColumnInfo
        Private ReadOnly mGrid As Grid
        Private mWidth As Integer = Grid.LargeurColonneParDefaut

        Friend Sub New(grid As Grid)
            mGrid = grid
        End Sub

        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(value As Integer)
                mWidth = Math.Max(0, value)
                mGrid.MiseEnPage()
            End Set
        End Property
    End Class

    Public NotInheritable Class RowInfoCollection
        Friend ReadOnly Liste As New List(Of RowInfo)

        Default Public ReadOnly Property Item(index As Integer) As RowInfo
            Get
                Return Liste(index)
            End Get
        End Property
    End Class

    Public NotInheritable Class ColumnInfoCollection
        Friend ReadOnly Liste As New List(Of ColumnInfo)

        Default Public ReadOnly Property Item(index As Integer) As ColumnInfo
            Get
                Return Liste(index)
            End Get
        End Property
    End Class

    ''' <summary>The selected cells and the focused cell (drawn with a frame) of a grid.</summary>
    Public NotInheritable Class GridSelection
        Private ReadOnly mGrid As Grid
        Friend ReadOnly Cellules As New List(Of Position)
        Friend PositionActive As Position? = Nothing

        Friend Sub New(grid As Grid)
            mGrid = grid
        End Sub

        Public Sub SelectCell(position As Position, selected As Boolean)
            Cellules.Remove(position)
            If selected Then Cellules.Add(position)
            mGrid.Invalidate()
        End Sub

        ''' <summary>Moves the focus to the cell, scrolls it into view; True when the grid has that cell.</summary>
        Public Function Focus(position As Position, resetSelection As Boolean) As Boolean
            If Not mGrid.Contient(position) Then Return False
            If resetSelection Then Cellules.Clear()
            If Not Cellules.Contains(position) Then Cellules.Add(position)
            PositionActive = position
            mGrid.RendVisible(position)
            mGrid.Invalidate()
            Return True
        End Function

        Friend Function EstSelectionnee(row As Integer, column As Integer) As Boolean
            For Each p In Cellules
                If p.Row = row AndAlso (p.Column = column OrElse mGrid.SelectionMode = GridSelectionMode.Row) Then Return True
            Next
            Return False
        End Function
    End Class

    ''' <summary>
    ''' A table of cells. Rows 0..FixedRows-1 and columns 0..FixedColumns-1 stay in view while the others scroll
    ''' (one row or column per step). A click or a typed key on a cell that has an editor opens a text box over it;
    ''' Enter (or leaving it) stores the converted value and raises the cell's controllers' ValueChanged (when the
    ''' value differs) and EditEnded; Escape cancels.
    ''' </summary>
    Public Class Grid
        Inherits Control

        Friend Const HauteurLigneParDefaut As Integer = 20
        Friend Const LargeurColonneParDefaut As Integer = 50

        Private mCells(-1, -1) As Cells.ICell
        Private mFixedRows, mFixedColumns As Integer
        Private mPremiereLigne, mPremiereColonne As Integer ' first scrolled row/column shown, counted after the fixed ones
        Private ReadOnly mBarreV As New VScrollBar()
        Private ReadOnly mBarreH As New HScrollBar()
        Private mAvecBarreV, mAvecBarreH As Boolean ' kept apart: a bar's Visible reads False while the form is hidden
        Private mBoiteEdition As TextBox
        Private mEnEdition As Boolean
        Private mPositionEdition As Position

        Public Sub New()
            Rows = New RowInfoCollection()
            Columns = New ColumnInfoCollection()
            Selection = New GridSelection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            TabStop = True
            mBarreV.Visible = False
            mBarreH.Visible = False
            AddHandler mBarreV.ValueChanged, AddressOf Defilement
            AddHandler mBarreH.ValueChanged, AddressOf Defilement
            Controls.Add(mBarreV)
            Controls.Add(mBarreH)
            AddHandler Cells.Views.Cell.Modifiee, AddressOf VueModifiee
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RemoveHandler Cells.Views.Cell.Modifiee, AddressOf VueModifiee
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' EnableSort and CustomSort are only stored here. This stub never sorts and a click on a
        ''' column header only selects it, unlike SourceGrid, where EnableSort lets a column header
        ''' click sort the rows.
        ''' </summary>
        Public Property EnableSort As Boolean
        Public Property CustomSort As Boolean
        Public Property OptimizeMode As CellOptimizeMode = CellOptimizeMode.ForRows
        Public Property SelectionMode As GridSelectionMode = GridSelectionMode.Cell
        Public Property ToolTipText As String = ""
        ''' <summary>
        ''' The clipboard mode is only stored. This stub copies, cuts, pastes and deletes nothing,
        ''' unlike SourceGrid, which acts on the selected cells through the clipboard keys for each
        ''' mode that is set.
        ''' </summary>
        Public Property ClipboardMode As ClipboardMode = ClipboardMode.None
        Public ReadOnly Property Rows As RowInfoCollection
        Public ReadOnly Property Columns As ColumnInfoCollection
        Public ReadOnly Property Selection As GridSelection

        Public ReadOnly Property RowsCount As Integer
            Get
                Return mCells.GetLength(0)
            End Get
        End Property

        Private ReadOnly Property ColumnsCount As Integer
            Get
                Return mCells.GetLength(1)
            End Get
        End Property

        Public Property FixedRows As Integer
            Get
                Return mFixedRows
            End Get
            Set(value As Integer)
                mFixedRows = Math.Max(0, value)
                MiseEnPage()
            End Set
        End Property

        Public Property FixedColumns As Integer
            Get
                Return mFixedColumns
            End Get
            Set(value As Integer)
                mFixedColumns = Math.Max(0, value)
                MiseEnPage()
            End Set
        End Property

        ''' <summary>Sets the number of rows and columns; the cells and sizes inside both sizes are kept.</summary>
        Public Sub [Redim](rowsCount As Integer, columnsCount As Integer)
            FermeEditeur(False)
            Dim nouvelles(rowsCount - 1, columnsCount - 1) As Cells.ICell
            For r = 0 To Math.Min(rowsCount, Me.RowsCount) - 1
                For c = 0 To Math.Min(columnsCount, Me.ColumnsCount) - 1
                    nouvelles(r, c) = mCells(r, c)
                Next
            Next
            mCells = nouvelles
            While Rows.Liste.Count > rowsCount : Rows.Liste.RemoveAt(Rows.Liste.Count - 1) : End While
            While Rows.Liste.Count < rowsCount : Rows.Liste.Add(New RowInfo(Me)) : End While
            While Columns.Liste.Count > columnsCount : Columns.Liste.RemoveAt(Columns.Liste.Count - 1) : End While
            While Columns.Liste.Count < columnsCount : Columns.Liste.Add(New ColumnInfo(Me)) : End While
            Selection.Cellules.RemoveAll(Function(p) Not Contient(p))
            If Selection.PositionActive.HasValue AndAlso Not Contient(Selection.PositionActive.Value) Then Selection.PositionActive = Nothing
            MiseEnPage()
        End Sub

        Default Public Property Item(row As Integer, column As Integer) As Cells.ICell
            Get
                Return mCells(row, column)
            End Get
            Set(value As Cells.ICell)
                If mEnEdition AndAlso mPositionEdition.Row = row AndAlso mPositionEdition.Column = column Then FermeEditeur(False)
                Dim ancienne = TryCast(mCells(row, column), Cells.Cell)
                If ancienne IsNot Nothing AndAlso ancienne.GrilleProprietaire Is Me Then ancienne.GrilleProprietaire = Nothing
                mCells(row, column) = value
                Dim cellule = TryCast(value, Cells.Cell)
                If cellule IsNot Nothing Then cellule.GrilleProprietaire = Me
                Invalidate()
            End Set
        End Property

        Friend Function Contient(p As Position) As Boolean
            Return p.Row >= 0 AndAlso p.Row < RowsCount AndAlso p.Column >= 0 AndAlso p.Column < ColumnsCount
        End Function

        Private Sub VueModifiee(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        ' ---- Layout and scrolling ----

        ''' <summary>A visible row or column: its index, where it starts and its size in pixels.</summary>
        Private Structure Bande
            Public Index, Debut, Taille As Integer
        End Structure

        Private Function Hauteur(i As Integer) As Integer
            Return Rows.Liste(i).Height
        End Function

        Private Function Largeur(i As Integer) As Integer
            Return Columns.Liste(i).Width
        End Function

        ''' <summary>The area the cells are drawn in (the client area less the shown scroll bars).</summary>
        Private ReadOnly Property ZoneCellules As Rectangle
            Get
                Return New Rectangle(0, 0, ClientSize.Width - If(mAvecBarreV, mBarreV.Width, 0),
                                     ClientSize.Height - If(mAvecBarreH, mBarreH.Height, 0))
            End Get
        End Property

        Friend Sub MiseEnPage()
            Dim largeurVBar = SystemInformation.VerticalScrollBarWidth
            Dim hauteurHBar = SystemInformation.HorizontalScrollBarHeight
            Dim totalH = 0, totalL = 0
            For i = 0 To RowsCount - 1 : totalH += Hauteur(i) : Next
            For i = 0 To ColumnsCount - 1 : totalL += Largeur(i) : Next
            Dim besoinV = totalH > ClientSize.Height
            Dim besoinH = totalL > ClientSize.Width - If(besoinV, largeurVBar, 0)
            If besoinH AndAlso Not besoinV Then besoinV = totalH > ClientSize.Height - hauteurHBar
            mAvecBarreV = besoinV
            mAvecBarreH = besoinH
            mBarreV.Visible = besoinV
            mBarreH.Visible = besoinH
            Dim zone = ZoneCellules
            mBarreV.SetBounds(zone.Right, 0, largeurVBar, zone.Height)
            mBarreH.SetBounds(0, zone.Bottom, zone.Width, hauteurHBar)
            RegleBarre(mBarreV, besoinV, mPremiereLigne, Math.Min(mFixedRows, RowsCount), RowsCount, zone.Height, AddressOf Hauteur)
            RegleBarre(mBarreH, besoinH, mPremiereColonne, Math.Min(mFixedColumns, ColumnsCount), ColumnsCount, zone.Width, AddressOf Largeur)
            If mEnEdition Then PlaceEditeur()
            Invalidate()
        End Sub

        ''' <summary>Sets a scroll bar so that its Value runs from 0 to the first scrolled index that shows the last one.</summary>
        Private Sub RegleBarre(barre As ScrollBar, visible As Boolean, ByRef premier As Integer, nbFixes As Integer, nb As Integer, place As Integer,
                               taille As Func(Of Integer, Integer))
            Dim disponible = place
            For i = 0 To nbFixes - 1 : disponible -= taille(i) : Next
            Dim nbDefilants = nb - nbFixes
            ' the largest first index such that everything from it to the end fits
            Dim maxPremier = nbDefilants
            Dim somme = 0
            While maxPremier > 0 AndAlso somme + taille(nbFixes + maxPremier - 1) <= disponible
                somme += taille(nbFixes + maxPremier - 1)
                maxPremier -= 1
            End While
            If maxPremier = nbDefilants AndAlso nbDefilants > 0 Then maxPremier = nbDefilants - 1
            If Not visible Then maxPremier = 0
            Dim visibles = Math.Max(1, nbDefilants - maxPremier)
            premier = Math.Max(0, Math.Min(premier, maxPremier))
            RemoveHandler barre.ValueChanged, AddressOf Defilement
            barre.Minimum = 0
            barre.SmallChange = 1
            barre.LargeChange = visibles
            barre.Maximum = maxPremier + visibles - 1
            barre.Value = premier
            AddHandler barre.ValueChanged, AddressOf Defilement
        End Sub

        Private Sub Defilement(sender As Object, e As EventArgs)
            If mEnEdition AndAlso Not FermeEditeur(True) Then FermeEditeur(False)
            mPremiereLigne = mBarreV.Value
            mPremiereColonne = mBarreH.Value
            Invalidate()
        End Sub

        Private Function Bandes(nbFixes As Integer, nb As Integer, premier As Integer, place As Integer,
                                taille As Func(Of Integer, Integer)) As List(Of Bande)
            Dim liste As New List(Of Bande)
            Dim position = 0
            nbFixes = Math.Min(nbFixes, nb)
            For i = 0 To nbFixes - 1
                liste.Add(New Bande With {.Index = i, .Debut = position, .Taille = taille(i)})
                position += taille(i)
            Next
            Dim j = nbFixes + premier
            While j < nb AndAlso position < place
                liste.Add(New Bande With {.Index = j, .Debut = position, .Taille = taille(j)})
                position += taille(j)
                j += 1
            End While
            Return liste
        End Function

        Private Function LignesVisibles() As List(Of Bande)
            Return Bandes(mFixedRows, RowsCount, mPremiereLigne, ZoneCellules.Height, AddressOf Hauteur)
        End Function

        Private Function ColonnesVisibles() As List(Of Bande)
            Return Bandes(mFixedColumns, ColumnsCount, mPremiereColonne, ZoneCellules.Width, AddressOf Largeur)
        End Function

        ''' <summary>Where the cell is drawn, or an empty rectangle when it is scrolled out of view.</summary>
        Private Function RectangleCellule(p As Position) As Rectangle
            For Each l In LignesVisibles()
                If l.Index <> p.Row Then Continue For
                For Each c In ColonnesVisibles()
                    If c.Index = p.Column Then Return New Rectangle(c.Debut, l.Debut, c.Taille, l.Taille)
                Next
            Next
            Return Rectangle.Empty
        End Function

        Friend Sub RendVisible(p As Position)
            If p.Row >= mFixedRows AndAlso mAvecBarreV Then
                Dim index = p.Row - mFixedRows
                If index < mBarreV.Value Then
                    mBarreV.Value = index
                Else
                    While mBarreV.Value < mBarreV.Maximum - mBarreV.LargeChange + 1 AndAlso Not EntierementVisible(p, True)
                        mBarreV.Value += 1
                    End While
                End If
            End If
            If p.Column >= mFixedColumns AndAlso mAvecBarreH Then
                Dim index = p.Column - mFixedColumns
                If index < mBarreH.Value Then
                    mBarreH.Value = index
                Else
                    While mBarreH.Value < mBarreH.Maximum - mBarreH.LargeChange + 1 AndAlso Not EntierementVisible(p, False)
                        mBarreH.Value += 1
                    End While
                End If
            End If
        End Sub

        Private Function EntierementVisible(p As Position, enLigne As Boolean) As Boolean
            Dim r = RectangleCellule(p)
            If r.IsEmpty Then Return False
            Return If(enLigne, r.Bottom <= ZoneCellules.Bottom, r.Right <= ZoneCellules.Right)
        End Function

        Private Function CelluleEn(pt As Point) As Position?
            For Each l In LignesVisibles()
                If pt.Y < l.Debut OrElse pt.Y >= l.Debut + l.Taille Then Continue For
                For Each c In ColonnesVisibles()
                    If pt.X >= c.Debut AndAlso pt.X < c.Debut + c.Taille Then Return New Position(l.Index, c.Index)
                Next
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            MiseEnPage()
        End Sub

        ' ---- Drawing ----

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SetClip(ZoneCellules)
            Dim colonnes = ColonnesVisibles()
            For Each l In LignesVisibles()
                For Each c In colonnes
                    Dim cellule = mCells(l.Index, c.Index)
                    If cellule Is Nothing Then Continue For
                    DessineCellule(g, cellule, New Rectangle(c.Debut, l.Debut, c.Taille, l.Taille), l.Index, c.Index)
                Next
            Next
            g.ResetClip()
        End Sub

        Private Sub DessineCellule(g As Graphics, cellule As Cells.ICell, r As Rectangle, ligne As Integer, colonne As Integer)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim vue = If(cellule.View, Cells.Views.Cell.VueParDefaut)
            Using fond As New SolidBrush(vue.BackColor)
                g.FillRectangle(fond, r)
            End Using
            Dim c = TryCast(cellule, Cells.Cell)
            If c IsNot Nothing AndAlso c.EstEnTete Then
                ' raised look of a header
                g.DrawLine(SystemPens.ControlLightLight, r.Left, r.Top, r.Right - 1, r.Top)
                g.DrawLine(SystemPens.ControlLightLight, r.Left, r.Top, r.Left, r.Bottom - 1)
                g.DrawLine(SystemPens.ControlDark, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
                g.DrawLine(SystemPens.ControlDark, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
            Else
                ' grid lines
                g.DrawLine(Pens.Silver, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
                g.DrawLine(Pens.Silver, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
            End If
            Dim texte = If(c IsNot Nothing, c.TexteAffiche(), Convert.ToString(cellule.Value))
            If Not String.IsNullOrEmpty(texte) Then
                Using format As New StringFormat(StringFormatFlags.NoWrap),
                      pinceau As New SolidBrush(vue.ForeColor)
                    format.LineAlignment = StringAlignment.Center
                    format.Alignment = If(vue.TextAlignment = Global.DevAge.Drawing.ContentAlignment.MiddleCenter,
                                          StringAlignment.Center, StringAlignment.Near)
                    format.Trimming = StringTrimming.EllipsisCharacter
                    Dim zoneTexte = Rectangle.Inflate(r, -2, 0)
                    g.DrawString(texte, If(vue.Font, Font), pinceau, zoneTexte, format)
                End Using
            End If
            If Selection.EstSelectionnee(ligne, colonne) Then
                Using voile As New SolidBrush(Color.FromArgb(50, SystemColors.Highlight))
                    g.FillRectangle(voile, r)
                End Using
            End If
            Dim active = Selection.PositionActive
            If active.HasValue AndAlso active.Value.Row = ligne AndAlso active.Value.Column = colonne Then
                Using cadre As New Pen(SystemColors.Highlight, 2)
                    g.DrawRectangle(cadre, r.Left + 1, r.Top + 1, r.Width - 2, r.Height - 2)
                End Using
            End If
        End Sub

        ' ---- Mouse and keyboard ----

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If mEnEdition AndAlso Not FermeEditeur(True) Then Return
            Focus()
            Dim p = CelluleEn(e.Location)
            If Not p.HasValue OrElse mCells(p.Value.Row, p.Value.Column) Is Nothing Then Return
            Selection.Focus(p.Value, True)
            If e.Button = MouseButtons.Left Then OuvreEditeur(p.Value, Nothing)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not mAvecBarreV Then Return
            Dim maxValeur = mBarreV.Maximum - mBarreV.LargeChange + 1
            mBarreV.Value = Math.Max(0, Math.Min(maxValeur, mBarreV.Value - Math.Sign(e.Delta) * 3))
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Enter, Keys.F2
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Dim active = Selection.PositionActive
            If Not active.HasValue Then Return
            Dim r = active.Value.Row, c = active.Value.Column
            Select Case e.KeyCode
                Case Keys.Up : r -= 1
                Case Keys.Down : r += 1
                Case Keys.Left : c -= 1
                Case Keys.Right : c += 1
                Case Keys.Enter, Keys.F2
                    OuvreEditeur(active.Value, Nothing)
                    e.Handled = True
                    Return
                Case Else
                    Return
            End Select
            e.Handled = True
            Dim p As New Position(r, c)
            If Contient(p) AndAlso mCells(r, c) IsNot Nothing Then Selection.Focus(p, True)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim active = Selection.PositionActive
            If mEnEdition OrElse Not active.HasValue OrElse Char.IsControl(e.KeyChar) Then Return
            Dim cellule = mCells(active.Value.Row, active.Value.Column)
            If cellule Is Nothing OrElse cellule.Editor Is Nothing OrElse Not cellule.Editor.AccepteCaractere(e.KeyChar) Then Return
            e.Handled = True
            OuvreEditeur(active.Value, e.KeyChar.ToString())
        End Sub

        ' ---- Editing ----

        ''' <summary>Opens the editor over the cell when it has one; texteDepart replaces the shown value.</summary>
        Private Sub OuvreEditeur(p As Position, texteDepart As String)
            Dim cellule = mCells(p.Row, p.Column)
            If cellule Is Nothing OrElse cellule.Editor Is Nothing Then Return
            RendVisible(p)
            If RectangleCellule(p).IsEmpty Then Return
            If mBoiteEdition Is Nothing Then
                mBoiteEdition = New TextBox With {.Visible = False, .BorderStyle = BorderStyle.FixedSingle}
                AddHandler mBoiteEdition.KeyDown, AddressOf EditeurKeyDown
                AddHandler mBoiteEdition.KeyPress, AddressOf EditeurKeyPress
                AddHandler mBoiteEdition.LostFocus, AddressOf EditeurLostFocus
                Controls.Add(mBoiteEdition)
            End If
            mPositionEdition = p
            mEnEdition = True
            Dim vue = If(cellule.View, Cells.Views.Cell.VueParDefaut)
            mBoiteEdition.Font = If(vue.Font, Font)
            mBoiteEdition.Text = If(texteDepart, Convert.ToString(cellule.Value))
            PlaceEditeur()
            mBoiteEdition.Visible = True
            mBoiteEdition.BringToFront()
            mBoiteEdition.Focus()
            If texteDepart Is Nothing Then
                mBoiteEdition.SelectAll()
            Else
                mBoiteEdition.SelectionStart = mBoiteEdition.Text.Length
            End If
        End Sub

        Private Sub PlaceEditeur()
            Dim r = RectangleCellule(mPositionEdition)
            If r.IsEmpty Then Return
            mBoiteEdition.SetBounds(r.Left, r.Top, r.Width, Math.Max(r.Height, mBoiteEdition.PreferredHeight))
        End Sub

        ''' <summary>Closes the editor; with appliquer, stores the converted text and raises the controllers' events.
        ''' False (editor left open) when the text does not convert.</summary>
        Private Function FermeEditeur(appliquer As Boolean) As Boolean
            If Not mEnEdition Then Return True
            Dim p = mPositionEdition
            Dim cellule = mCells(p.Row, p.Column)
            Dim nouvelle As Object = Nothing
            If appliquer AndAlso Not cellule.Editor.EssaieConvertir(mBoiteEdition.Text, nouvelle) Then Return False
            mEnEdition = False
            mBoiteEdition.Visible = False
            Focus()
            If appliquer Then
                Dim ancienne = cellule.Value
                cellule.Value = nouvelle
                Dim contexte As New CellContext(p, cellule)
                Dim c = TryCast(cellule, Cells.Cell)
                If c IsNot Nothing Then
                    If Not Object.Equals(ancienne, nouvelle) Then
                        For Each controleur In c.Controleurs.ToArray() : controleur.DeclencheValueChanged(contexte) : Next
                    End If
                    For Each controleur In c.Controleurs.ToArray() : controleur.DeclencheEditEnded(contexte) : Next
                End If
            End If
            Invalidate()
            Return True
        End Function

        Private Sub EditeurKeyDown(sender As Object, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Enter
                    e.Handled = True
                    e.SuppressKeyPress = True
                    If Not FermeEditeur(True) Then mBoiteEdition.SelectAll()
                Case Keys.Escape
                    e.Handled = True
                    e.SuppressKeyPress = True
                    FermeEditeur(False)
            End Select
        End Sub

        Private Sub EditeurKeyPress(sender As Object, e As KeyPressEventArgs)
            If Not mEnEdition Then Return
            Dim editeur = mCells(mPositionEdition.Row, mPositionEdition.Column).Editor
            If e.KeyChar = ControlChars.Cr OrElse e.KeyChar = ChrW(27) OrElse Not editeur.AccepteCaractere(e.KeyChar) Then e.Handled = True
        End Sub

        Private Sub EditeurLostFocus(sender As Object, e As EventArgs)
            If mEnEdition AndAlso Not FermeEditeur(True) Then FermeEditeur(False)
        End Sub
    End Class

End Namespace

Namespace SourceGrid.Cells

    Public Interface ICellVirtual
        Property View As Views.IView
        Property Editor As Editors.EditorBase
        Sub AddController(controller As Controllers.CustomEvents)
    End Interface

    Public Interface ICell
        Inherits ICellVirtual
        Property Value As Object
        ReadOnly Property Grid As Grid
    End Interface

    ''' <summary>A cell showing the text of its Value. Its view is shared: a plain cell starts with the one default
    ''' view of all plain cells, so changing that view's colours changes them all.</summary>
    Public Class Cell
        Implements ICell

        Private mValue As Object
        Private mView As Views.IView
        Private mEditor As Editors.EditorBase
        Friend GrilleProprietaire As Grid
        Friend ReadOnly Controleurs As New List(Of Controllers.CustomEvents)

        Public Sub New()
            Me.New(Nothing, Views.Cell.VueParDefaut)
        End Sub

        Public Sub New(value As Object)
            Me.New(value, Views.Cell.VueParDefaut)
        End Sub

        Friend Sub New(value As Object, view As Views.IView)
            mValue = value
            mView = view
        End Sub

        Friend Overridable ReadOnly Property EstEnTete As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property Value As Object Implements ICell.Value
            Get
                Return mValue
            End Get
            Set(value As Object)
                mValue = value
                GrilleProprietaire?.Invalidate()
            End Set
        End Property

        Public Property View As Views.IView Implements ICellVirtual.View
            Get
                Return mView
            End Get
            Set(value As Views.IView)
                mView = value
                GrilleProprietaire?.Invalidate()
            End Set
        End Property

        Public Property Editor As Editors.EditorBase Implements ICellVirtual.Editor
            Get
                Return mEditor
            End Get
            Set(value As Editors.EditorBase)
                mEditor = value
            End Set
        End Property

        Public ReadOnly Property Grid As Grid Implements ICell.Grid
            Get
                Return GrilleProprietaire
            End Get
        End Property

        Public Sub AddController(controller As Controllers.CustomEvents) Implements ICellVirtual.AddController
            Controleurs.Add(controller)
        End Sub

        Friend Function TexteAffiche() As String
            If mValue Is Nothing Then Return ""
            Return Convert.ToString(mValue, Globalization.CultureInfo.CurrentCulture)
        End Function
    End Class

    ''' <summary>A header cell at the start of a row (grey, raised); all row headers share one view.</summary>
    Public Class RowHeader
        Inherits Cell

        Public Sub New(caption As String)
            MyBase.New(caption, Views.Cell.VueEnTeteLigne)
        End Sub

        Friend Overrides ReadOnly Property EstEnTete As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>A header cell at the top of a column (grey, raised); all column headers share one view.</summary>
    Public Class ColumnHeader
        Inherits Cell

        Public Sub New(caption As String)
            MyBase.New(caption, Views.Cell.VueEnTeteColonne)
        End Sub

        Friend Overrides ReadOnly Property EstEnTete As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

End Namespace

Namespace SourceGrid.Cells.Views

    Public Interface IView
        Property BackColor As Color
        Property ForeColor As Color
        Property Font As Font
        Property TextAlignment As Global.DevAge.Drawing.ContentAlignment
    End Interface

    ''' <summary>How cells look: colours, font (Nothing = the grid's) and alignment. One view is usually held by many
    ''' cells; a change shows on every cell holding it.</summary>
    Public Class Cell
        Implements IView

        Friend Shared ReadOnly VueParDefaut As New Cell()
        Friend Shared ReadOnly VueEnTeteLigne As New Cell() With {.BackColor = SystemColors.Control}
        Friend Shared ReadOnly VueEnTeteColonne As New Cell() With {.BackColor = SystemColors.Control}

        ''' <summary>Raised when any view changes, so that the grids redraw.</summary>
        Friend Shared Event Modifiee As EventHandler

        Private mBackColor As Color = SystemColors.Window
        Private mForeColor As Color = SystemColors.WindowText
        Private mFont As Font
        Private mTextAlignment As Global.DevAge.Drawing.ContentAlignment = Global.DevAge.Drawing.ContentAlignment.MiddleLeft

        Public Property BackColor As Color Implements IView.BackColor
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value
                RaiseEvent Modifiee(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color Implements IView.ForeColor
            Get
                Return mForeColor
            End Get
            Set(value As Color)
                mForeColor = value
                RaiseEvent Modifiee(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font Implements IView.Font
            Get
                Return mFont
            End Get
            Set(value As Font)
                mFont = value
                RaiseEvent Modifiee(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property TextAlignment As Global.DevAge.Drawing.ContentAlignment Implements IView.TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(value As Global.DevAge.Drawing.ContentAlignment)
                mTextAlignment = value
                RaiseEvent Modifiee(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace

Namespace SourceGrid.Cells.Editors

    ''' <summary>What a cell's editor accepts and how its text becomes the cell's value.</summary>
    Public MustInherit Class EditorBase
        Friend MustOverride Function AccepteCaractere(c As Char) As Boolean
        Friend MustOverride Function EssaieConvertir(text As String, ByRef value As Object) As Boolean
    End Class

    ''' <summary>Lets the user type a number; the value becomes the given numeric type (Double in the callers).
    ''' Both '.' and ',' are taken as the decimal separator.</summary>
    Public Class TextBoxNumeric
        Inherits EditorBase

        Private ReadOnly mValueType As Type

        Public Sub New(valueType As Type)
            mValueType = valueType
        End Sub

        Friend Overrides Function AccepteCaractere(c As Char) As Boolean
            Return Char.IsDigit(c) OrElse Char.IsControl(c) OrElse "+-.,eE".IndexOf(c) >= 0
        End Function

        Friend Overrides Function EssaieConvertir(text As String, ByRef value As Object) As Boolean
            Dim culture = Globalization.CultureInfo.CurrentCulture
            Dim separateur = culture.NumberFormat.NumberDecimalSeparator
            Dim s = text.Trim().Replace(".", separateur).Replace(",", separateur)
            Dim nombre As Double
            If Not Double.TryParse(s, Globalization.NumberStyles.Float, culture, nombre) Then Return False
            Try
                value = Convert.ChangeType(nombre, mValueType, culture)
                Return True
            Catch ex As OverflowException
                Return False
            End Try
        End Function
    End Class

End Namespace

Namespace SourceGrid.Cells.Controllers

    ''' <summary>Raises ValueChanged and EditEnded for the cells it is added to, with the cell's CellContext as sender.</summary>
    Public Class CustomEvents
        ''' <summary>
        ''' Only these two events exist, raised when the text box closes with a converted value.
        ''' SourceGrid's CustomEvents also offers events such as Click, DoubleClick and the start of
        ''' editing, which this stub never raises.
        ''' </summary>
        Public Event ValueChanged As EventHandler
        Public Event EditEnded As EventHandler

        Friend Sub DeclencheValueChanged(context As CellContext)
            RaiseEvent ValueChanged(context, EventArgs.Empty)
        End Sub

        Friend Sub DeclencheEditEnded(context As CellContext)
            RaiseEvent EditEnded(context, EventArgs.Empty)
        End Sub
    End Class

End Namespace
