''' <summary>
''' The corrector sets found by "Réglage le plus probable" (Mesure_inert2, config_best_of / capa_best_of): for
''' each number of correctors kept, the score (geometric mean of the capped capabilities left after correcting)
''' and the correctors used. Choosing a set applies it through Mesure_inert2.affiche_correction_lpp, which opens
''' Correcteurs. The line with no corrector is the score before correction, shown for comparison.
''' </summary>
Public Class Dereglage_lpp

    Private Sub Dereglage_lpp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim n, c As Integer
        For n = 10 To 0 Step -1
            Dim noms As New List(Of String)
            For c = 1 To 10
                If n > 0 AndAlso Not config_best_of(n, c) Then noms.Add(Tab_Nom_correcteur(c - 1))
            Next
            Liste.Rows.Add(n, Format(capa_best_of(n), "0.000"), If(n = 0, "aucune correction", String.Join(" ", noms)))
        Next
    End Sub

    Private Sub Appliquer_Click(sender As Object, e As EventArgs) Handles Appliquer.Click, Liste.CellDoubleClick
        If Liste.CurrentRow Is Nothing Then Exit Sub
        Dim n As Integer = CInt(Liste.CurrentRow.Cells(0).Value)
        If n = 0 Then Exit Sub
        Mesure_inert2.affiche_correction_lpp(n)
        Me.Close()
    End Sub
End Class
