' Shows two grids of ten paired readings, one grid per operator, taken from columns 1–2 and 3–4 of
' Tab_cmm. From them it derives ranges, means, two sigma values, a combined sigma and a capability
' ratio against a tolerance selected by NumeroCote, then displays the verdict. Everything is
' recomputed each time the form is activated. The print button hands the whole form to
' ClassImpression, and closing the form recolours a cell of FenSimulationMethode's grid.
Option Strict Off
Option Explicit On
Imports SourceGrid


Imports DevAge.Drawing
Imports SourceGrid.Cells
Imports SourceGrid.Cells.Views

Public Class FenCalculs 
    ''' <summary>
    ''' Runs on every activation, so the grids are rebuilt with Redim and refilled from scratch each
    ''' time, not accumulated.
    ''' </summary>
    Private Sub RetR_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Dim sigma1, sigma2, CPC As Double
        Dim TabEtendue(10, 2), tol As Double
        Dim sig, moy1, moy2, moy, somme, somme2 As Double
        Dim cpt As Short

        'Tableau des mesures et Etendues
        Oper1.Redim(11, 4 + 0)
        Oper2.Redim(11, 4 + 0)
        For cpt = 0 To 10
            Oper1(cpt, 0) = New SourceGrid.Cells.RowHeader("")
            Oper1(cpt, 0).View.TextAlignment = ContentAlignment.MiddleCenter
            Oper2(cpt, 0) = New SourceGrid.Cells.RowHeader("")
            Oper2(cpt, 0).View.TextAlignment = ContentAlignment.MiddleCenter
        Next
        Oper1.Columns(0).Width = 40
        Oper2.Columns(0).Width = 40

        For cpt = 1 To 3
            Oper1(0, cpt) = New SourceGrid.Cells.ColumnHeader("")
            Oper1(0, cpt).View.TextAlignment = ContentAlignment.MiddleCenter
            Oper2(0, cpt) = New SourceGrid.Cells.ColumnHeader("")
            Oper2(0, cpt).View.TextAlignment = ContentAlignment.MiddleCenter
        Next

        For i As Short = 1 To 10
            For x As Short = 1 To 3
                Oper1.Columns(x).Width = 84
                Oper1(i, x) = New SourceGrid.Cells.Cell("") : Oper1(i, x).View.TextAlignment = ContentAlignment.MiddleCenter
                Oper2.Columns(x).Width = 84
                Oper2(i, x) = New SourceGrid.Cells.Cell("") : Oper2(i, x).View.TextAlignment = ContentAlignment.MiddleCenter
            Next
            Oper1(i, 3).view = green : Oper2(i, 3).view = green
            Oper1(1, 2).view.BackColor = Color.LightBlue : Oper2(1, 2).view.BackColor = Color.LightBlue
        Next

        For x As Short = 1 To 10
            Oper1(x, 0).Value = x.ToString : Oper2(x, 0).Value = x.ToString
        Next

        Oper1(0, 1).Value = "Mesure 1" : Oper1(0, 2).Value = "Mesure 2" : Oper1(0, 3).Value = "Etendue"
        Oper2(0, 1).Value = "Mesure 1" : Oper2(0, 2).Value = "Mesure 2" : Oper2(0, 3).Value = "Etendue"
        Oper1(3, 3).View.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        For i As Short = 1 To 10
            Oper1(i, 1).Value = Format(Tab_cmm(i - 1, 1), "0.000") : Oper1(i, 2).Value = Format(Tab_cmm(i - 1, 2), "0.000")
            Oper2(i, 1).Value = Format(Tab_cmm(i - 1, 3), "0.000") : Oper2(i, 2).Value = Format(Tab_cmm(i - 1, 4), "0.000")
            ' The range of a pair is the absolute difference of its two readings, e.g. 10.012 and
            ' 10.009 give 0.003.
            TabEtendue(i, 1) = Math.Abs(Tab_cmm(i - 1, 1) - Tab_cmm(i - 1, 2))
            Oper1(i, 3).Value = Format(TabEtendue(i, 1), "0.000")
            TabEtendue(i, 2) = Math.Abs(Tab_cmm(i - 1, 3) - Tab_cmm(i - 1, 4))
            Oper2(i, 3).Value = Format(TabEtendue(i, 2), "0.000")
        Next

        somme = 0 : somme2 = 0 : moy = 0
        moy1 = 0 : moy2 = 0 : moy = 0
        ' somme and somme2 become each operator's mean range over 10 pairs, moy the mean of all 20
        ' ranges, and moy1 and moy2 each operator's mean of 20 readings.
        For i As Short = 1 To 10
            somme = somme + TabEtendue(i, 1)
            somme2 = somme2 + TabEtendue(i, 2)
            moy = moy + TabEtendue(i, 1) + TabEtendue(i, 2)
            moy1 = moy1 + Tab_cmm(i - 1, 1) + Tab_cmm(i - 1, 2)
            moy2 = moy2 + Tab_cmm(i - 1, 3) + Tab_cmm(i - 1, 4)
        Next
        moy = moy / (10 * 2)
        somme = somme / 10 : somme2 = somme2 / 10
        moy1 = moy1 / (10 * 2) : moy2 = moy2 / (10 * 2)

        Label9.Text = Format(moy1, "0.0000") : Label10.Text = Format(somme, "0.0000")
        Label11.Text = Format(moy2, "0.0000") : Label12.Text = Format(somme2, "0.0000")

        ' Divides the mean range by 1.128, e.g. a mean range of 0.002256 gives 0.002.
        sigma1 = moy / 1.128
        sigma2 = Math.Abs(moy1 - moy2) * 0.707358 'Cas de 2 Mesures

        ' Removes sigma1²/20 from sigma2² and clamps at 0 when the result is not positive, e.g.
        ' sigma2 = 0.003 and sigma1 = 0.002 give √(9e-6 − 2e-7) ≈ 0.002966.
        If sigma2 * sigma2 - sigma1 * sigma1 / (2 * 10) > 0 Then sigma2 = Math.Sqrt(sigma2 * sigma2 - sigma1 * sigma1 / (2 * 10)) Else sigma2 = 0

        Sig1.Text = "Sigma = " & Format(sigma1, "0.0000")
        Sig2.Text = "Sigma = " & Format(sigma2, "0.0000")

        sig = Math.Sqrt(sigma1 * sigma1 + sigma2 * sigma2)
        Siginst.Text = Format(sig, "0.0000")

        ' If NumeroCote is not 1, 2 or 3, tol stays 0, CPC becomes 0 and the red verdict is shown.
        If NumeroCote = 1 Then tol = 0.04
        If NumeroCote = 2 Then tol = 0.06
        If NumeroCote = 3 Then tol = 0.05

        ' Divides by the displayed text, implicitly converted, so the sigma used here is rounded
        ' to 4 decimals, e.g. 0.04 / (6 × 0.0010) ≈ 6.67, which is above 4.
        CPC = tol / (6 * Siginst.Text)
        Cmm.Text = Format(CPC, "0.00")

        If CPC > 4 Then Res.ForeColor = Color.Green : Res.Text = "Cpc > 4, Le moyen de mesure est capable" Else Res.ForeColor = Color.Red : Res.Text = "Cpc < 4, Le moyen de mesure n'est pas capable"

    End Sub

    Private Sub ButImprimer_Click(sender As Object, e As EventArgs) Handles butImprimer.Click
        Dim print As New ClassImpression
        print.SetDocument(Me)
        ' A True return from Imprime is treated as failure and triggers the message.
        If print.Imprime(True, False) Then MsgBox("Impossible d'imprimer, verfiez qu'une imprimante est installée !")
    End Sub

    Private Sub FenCalculs_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Closing this form marks cell (3,2) of FenSimulationMethode's grid in light sea green.
        FenSimulationMethode.tableau(3, 2).View.BackColor = Color.LightSeaGreen
    End Sub
End Class
