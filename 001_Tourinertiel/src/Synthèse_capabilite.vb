' Builds a capability summary grid with one row per plan dimension, computed from the values
' measured on every part of every cart. For each dimension it pools all values for the overall
' mean and spread, and combines the spreads of individual carts into a within-cart spread. From
' these it fills the dimension's limits, a deviation from target, and the Cm, Cmk, Cpk and Ppi
' indices, painting cells red under fixed thresholds. Everything runs on activation from the
' shared piece and Tab_cart data, and closing only hides the form, so each reopening recomputes
' the table.
Imports math_stat.Math_stat

Public Class Synthèse_capabilite
    Dim DLightSalmon As New DataGridViewCellStyle
    Dim DAquamarine As New DataGridViewCellStyle
    Dim Dblue As New DataGridViewCellStyle
    Dim Dgray As New DataGridViewCellStyle
    Dim Drouge As New DataGridViewCellStyle
    Dim Dblanc As New DataGridViewCellStyle
    Dim Dcyan As New DataGridViewCellStyle

    ''' <summary>
    ''' Recomputes the whole table every time the form becomes active, so the grid reflects the
    ''' current contents of piece and Tab_cart.
    ''' </summary>
    Private Sub Synthèse_capabilite_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Any runtime error makes execution skip to the next statement, so a failing cell or
        ' statistic leaves that value as it was instead of aborting the rest of the table.
        On Error Resume Next
        Dcyan.BackColor = Color.LightCyan
        Dcyan.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dblanc.BackColor = Color.WhiteSmoke
        Dblanc.Alignment = DataGridViewContentAlignment.MiddleCenter
        DAquamarine.BackColor = Color.Aquamarine
        DAquamarine.Alignment = DataGridViewContentAlignment.MiddleCenter
        Drouge.BackColor = Color.Red
        Drouge.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgray.BackColor = Color.LightGray
        Dgray.Alignment = DataGridViewContentAlignment.MiddleCenter

        GridView1.RowHeadersVisible = False
        GridView1.BackgroundColor = Me.BackColor
        GridView1.BorderStyle = BorderStyle.None
        GridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridView1.AllowUserToAddRows = False
        ' One grid row per plan dimension, in the same order as piece.cotes_plan, so row j and
        ' dimension j match.
        GridView1.RowCount = UBound(piece.cotes_plan) + 1
        For j = 0 To 5
            GridView1.Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            GridView1.Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
        Dim i, nb As Short, nbt As Short, nbr As Short
        Dim tm(), ts(), Vect() As Double
        Dim E_x, V_x, E_z, V_z, P_min, P_max As Double
        Dim CpI, CpS, Cpk, E_cote, Cm, Cmk, Ppi As Double
        ' For dimension j, tm collects that coordinate from every part of every cart, while Vect
        ' holds only the current cart's parts.
        For j = 0 To UBound(piece.cotes_plan)
            nb = 0
            nbt = 0
            nbr = 0
            For i = 0 To UBound(Tab_cart)
                nbr = 0
                For k = 0 To UBound(Tab_cart(i).ech)
                    ' Because nbr and nb restart at zero, ReDim Preserve shrinks the array back to
                    ' one element first, so leftovers from a previous cart or dimension never
                    ' remain in it.
                    ReDim Preserve Vect(nbr)
                    ReDim Preserve tm(nb)
                    tm(nb) = Tab_cart(i).ech(k).x(j)
                    Vect(nbr) = Tab_cart(i).ech(k).x(j)
                    nb = nb + 1
                    nbr = nbr + 1
                Next

                ' ts gets one squared value per cart of more than one part (one part has no spread).
                ' After the cart loop, E_z is the root of their stat_des result, e.g. per-cart 0.01
                ' and 0.03 give √((0.0001+0.0009)/2) ≈ 0.022.
                stat_des(Vect, E_x, V_x, P_min, P_max)
                If nbr > 1 Then
                    ReDim Preserve ts(nbt)
                    ts(nbt) = V_x * V_x
                    nbt = nbt + 1
                End If
            Next
            ' Overwrites E_x and V_x, which the last cart left behind, with statistics over all
            ' parts pooled, and the rest of the row uses these pooled values.
            stat_des(tm, E_x, V_x, P_min, P_max)
            stat_des(ts, E_z, V_z, P_min, P_max)
            E_z = Math.Sqrt(E_z)

            GridView1.Item(0, j).Value = piece.cotes_plan(j).Nom
            GridView1.Item(0, j).Style = Dgray
            GridView1.Item(1, j).Value = piece.cotes_plan(j).Cible
            GridView1.Item(1, j).Style = Dgray
            Dim strForm As String
            strForm = Format(piece.cotes_plan(j).IMax, "0.0000")
            GridView1.Item(2, j).Value = strForm
            GridView1.Item(2, j).Style = Dgray
            strForm = Format(piece.cotes_plan(j).USL - piece.cotes_plan(j).LSL, "0.0000")
            GridView1.Item(3, j).Value = strForm
            GridView1.Item(3, j).Style = Dgray
            ' Combines spread and distance from target into one deviation, e.g. V_x 0.003 and a
            ' mean 0.004 off target give √(0.000009+0.000016) = 0.005, which is then checked
            ' against IMax.
            E_cote = Math.Sqrt(V_x * V_x + (E_x - piece.cotes_plan(j).Cible) ^ 2)
            strForm = Format(E_cote, "0.000")
            GridView1.Item(4, j).Value = strForm
            If E_cote > piece.cotes_plan(j).IMax Then
                GridView1.Item(4, j).Style = Drouge
            Else
                GridView1.Item(4, j).Style = DAquamarine
            End If

            'cm
            Cm = (piece.cotes_plan(j).USL - piece.cotes_plan(j).LSL) / (6 * E_z)
            strForm = Format(Cm, "0.00")
            GridView1.Item(5, j).Value = strForm

            If Cm < 2 Then
                GridView1.Item(5, j).Style = Drouge
            Else
                GridView1.Item(5, j).Style = Dblanc
            End If

            'cmk
            Cmk = (piece.cotes_plan(j).USL - piece.cotes_plan(j).LSL) / (6 * V_x)
            strForm = Format(Cmk, "0.00")
            GridView1.Item(6, j).Value = strForm

            If Cmk < 1.33 Then
                GridView1.Item(6, j).Style = Drouge
            Else
                GridView1.Item(6, j).Style = Dblanc
            End If

            'cpk
            CpI = (piece.cotes_plan(j).USL - E_x) / (3 * V_x)
            CpS = (E_x - piece.cotes_plan(j).LSL) / (3 * V_x)
            Cpk = Math.Min(CpI, CpS)
            strForm = Format(Cpk, "0.00")
            GridView1.Item(7, j).Value = strForm

            If Cpk < 1.33 Then
                GridView1.Item(7, j).Style = Drouge
            Else
                GridView1.Item(7, j).Style = Dblanc
            End If
            'ppi
            Ppi = piece.cotes_plan(j).IMax / E_cote
            strForm = Format(Ppi, "0.00")
            GridView1.Item(8, j).Value = strForm

            If Ppi < 1.33 Then
                GridView1.Item(8, j).Style = Drouge
            Else
                GridView1.Item(8, j).Style = Dblanc
            End If

        Next
    End Sub

    Private Sub Command3D1_Click(sender As Object, e As EventArgs) Handles Command3D1.Click
        ' Hiding instead of closing keeps the form instance, and showing it again raises Activated
        ' and rebuilds the table.
        Me.Hide()
    End Sub
End Class
