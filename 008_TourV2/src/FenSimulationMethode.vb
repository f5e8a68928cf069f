' Fills a grid with generated readings: two operators each take two series of ten, and the
' selected side sets their spread. The load handler builds a six-column SourceGrid table and
' labels its rows from Total_prod and pas. The three side option buttons set NumeroCote and reset
' the shared flags ope1m1, ope2m1, OK1 and OK2. Clicks on Homme2 and Image1 write readings into
' both the grid and Tab_cmm. The calculation button is enabled only after both operators have done
' a second series on the current side, and it then opens FenCalculs.
Option Explicit On

Imports SourceGrid
Imports SourceGrid.Cells.Editors

Public Class FenSimulationMethode
    Private Sub CommandCmc_CheckedChanged(sender As Object, e As EventArgs) Handles CommandCmc.CheckedChanged

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Label_Operateur2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TableLayoutPanel1_Paint_1(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button_Calculs_Click(eventSender As Object, eventArgs As EventArgs) Handles Button_Calculs.Click
        ' When both maxi and Total_prod equal 150, the calculation window is refused with a
        ' message; any other combination opens FenCalculs and brings it to the front.
        If maxi = 150 AndAlso Total_prod = 150 Then
            MsgBox("Pas disponible sur la démonstration", , "Version Démonstration")
        Else
            FenCalculs.Show()
            FenCalculs.Activate()
        End If
    End Sub

    Private Sub Co_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles co.CheckedChanged
        If eventSender.Checked Then
            ' Changing the side clears the series flags and disables the button, so each
            ' operator's next click writes its first column again.
            NumeroCote = 3
            init_case()
            FenCalculs.Close()
            OK1 = False
            OK2 = 0
            Me.Button_Calculs.Enabled = False
        End If
    End Sub

    Private Sub Di_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles di.CheckedChanged
        If eventSender.Checked Then
            NumeroCote = 1
            init_case()
            ' This also runs while the form is being built, before any calculation window is open.
            If FenCalculs.Visible Then FenCalculs.Close()
            OK1 = False
            OK2 = 0
            Me.Button_Calculs.Enabled = False
        End If
    End Sub

    Private Sub Homme2_Click(eventSender As Object, eventArgs As EventArgs) Handles Homme2.Click

        Dim Ecart As Double
        Dim cmm_i, i As Object
        Dim y As Short

        ' The spread passed to gauss depends on the side: 0.0011, 0.0015 or 0.0013. Any other
        ' NumeroCote leaves Ecart at 0.
        Select Case NumeroCote
            Case 1
                Ecart = 0.0011
            Case 2
                Ecart = 0.0015
            Case 3
                Ecart = 0.0013
        End Select

        'Mise en place de la valeur OK1 permettant d'activer ou hon le calcul au niveau de la Fenétre Calqul
        If ope1m1 = False Then
            y = 0
            ope1m1 = True
        Else
            ' The second and any later click overwrite column 2 and mark operator 1 as done. The
            ' button is enabled only if operator 2 has also finished.
            y = 1
            OK1 = True
            If OK1 And OK2 Then Button_Calculs.Enabled = True
        End If

        For i = 0 To 9
            ' Row i holds the reading for count Total_prod - i*pas, matching the labels set at
            ' load. For example, Total_prod 150, pas 15 and i 9 give Tab_Val(15, side).
            cmm_i = Tab_Val(Total_prod - i * pas, NumeroCote) + gauss(Ecart)
            ' On side 3, operator 1 is shifted down by 0.0005 while operator 2 is shifted up,
            ' which keeps a 0.001 gap between them. Negative results are clamped to 0.
            If NumeroCote = 3 Then cmm_i -= 0.0005
            If cmm_i < 0 Then cmm_i = 0

            ' Tab_cmm columns 1 and 2 belong to operator 1 and columns 3 and 4 to operator 2. The
            ' grid shows them in columns 1-2 and 4-5 because column 3 holds row numbers.
            Tab_cmm(i, 1 + y) = CDbl(cmm_i)
            tableau(i + 1, y + 1).Value = Format(cmm_i, "0.000")
        Next i
        tableau(3, 2).View.BackColor = Color.LightSeaGreen
    End Sub

    Private Sub Image1_Click(eventSender As Object, eventArgs As EventArgs) Handles Image1.Click

        Dim cmm_i, i As Object
        Dim y As Short
        Dim Ecart As Double

        Select Case NumeroCote
            Case 1
                Ecart = 0.0011
            Case 2
                Ecart = 0.0015
            Case 3
                Ecart = 0.0013
        End Select

        'Mise en place de la valeur OK2 permettant d'activer ou hon le calcul au niveau de la Fenétre Calcul
        If ope2m1 = False Then
            y = 0
            ope2m1 = True
        Else
            y = 1
            ' -1 is the numeric value of True, so OK1 And OK2 is nonzero once OK1 has also been
            ' set.
            OK2 = -1
            If OK1 And OK2 Then Button_Calculs.Enabled = True
        End If

        For i = 0 To 9
            cmm_i = Tab_Val(Total_prod - i * pas, NumeroCote) + gauss(Ecart)
            ' This is the opposite of operator 1's shift on side 3.
            If NumeroCote = 3 Then cmm_i += 0.0005
            If cmm_i < 0 Then cmm_i = 0

            Tab_cmm(i, 3 + y) = CDbl(cmm_i)
            tableau(i + 1, 4 + y).Value = Format(cmm_i, "0.000")
        Next i
        tableau(3, 2).View.BackColor = Color.LightSeaGreen
    End Sub

    Private Sub init_case()
        ' Clears the first-series flags so the next click of each operator writes its first
        ' column. It is called whenever the side changes.
        ope1m1 = False
        ope1m2 = False
        ope2m1 = False
        ope2m2 = 0
    End Sub

    Private Sub Lo_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles lo.CheckedChanged
        If eventSender.Checked Then
            NumeroCote = 2
            init_case()
            FenCalculs.Close()
            OK1 = False
            OK2 = 0

            Me.Button_Calculs.Enabled = False
        End If
    End Sub

    Private Sub capa_moyen_mesure_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim col_inact As System.Drawing.Color = System.Drawing.Color.Yellow
        Dim col_act As System.Drawing.Color = System.Drawing.Color.Green

        OK1 = False
        OK2 = 0
        NumeroCote = 1
        ope1m1 = False
        ope1m2 = False
        ope2m1 = False
        ope2m2 = 0

        ' pas splits Total_prod into ten steps: 150 gives 15, so rows are labelled 150 down to 15.
        ' Below 10, Int gives 0 and every row shows Total_prod.
        pas = Int(Total_prod / 10) '--> minimum à 10

        Dim y, i As Short
        With tableau
            .Redim(11, 6)
            .FixedColumns = 1
            .FixedRows = 1

            ' Column 3 is built as a header in every row, so it acts as a second row-number column
            ' between the two operators' blocks.
            For i = 0 To 10
                tableau(i, 0) = New SourceGrid.Cells.RowHeader("")
                tableau(i, 0).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                tableau(i, 3) = New SourceGrid.Cells.ColumnHeader("")
                tableau(i, 3).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
            Next i

            .Columns(0).Width = 60
            'Mise en place des entétes de colonnes
            For i = 1 To 5
                tableau(0, i) = New SourceGrid.Cells.ColumnHeader("")
                tableau(0, i).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
            Next i
            'Mise en place des premiéres colonnes
            For i = 1 To 10
                For y = 1 To 2
                    .Columns(y).Width = 60
                    tableau(i, y) = New SourceGrid.Cells.Cell("")
                    tableau(i, y).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                Next y
            Next i

            For i = 1 To 10
                For y = 4 To 5
                    .Columns(y).Width = 60
                    tableau(i, y) = New SourceGrid.Cells.Cell("")
                    tableau(i, y).View.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
                Next y
            Next i

            Me.tableau(3, 2).View.BackColor = Color.LightSeaGreen
            Me.tableau(3, 2).Grid.BackColor = Color.LightGray

            tableau(0, 0).Value = "N°"
            tableau(0, 1).Value = "Opé1-1"
            tableau(0, 2).Value = "Opé1-2"
            tableau(0, 3).Value = "N°"
            tableau(0, 4).Value = "Opé2-1"
            tableau(0, 5).Value = "Opé2-2"

            For i = 0 To 9
                tableau(i + 1, 0).Value = Format(Total_prod - i * pas, "0")
                tableau(i + 1, 3).Value = Format(Total_prod - i * pas, "0")
            Next i

        End With

        ' When Masque_carte is set, the calculation button is hidden altogether. Otherwise it
        ' starts disabled until both operators finish their second series.
        If Masque_carte = True Then
            Me.Button_Calculs.Visible = False
        Else
            Me.Button_Calculs.Visible = True
            Me.Button_Calculs.Enabled = False
        End If

    End Sub

    Private Sub Label_Operateur1_Click(sender As Object, e As EventArgs) Handles Label_Operateur1.Click

    End Sub
End Class
