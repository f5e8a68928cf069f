''' <summary>
''' About box (Fichier, "A Propos"): the program's name, whether it runs in demonstration mode, and credits.
''' </summary>
Public Class APropos

    Private Sub APropos_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' maxi is the part limit: 150 while the licence is not recognised.
        If Demo Then
            lblVersion.Text = "Version de démonstration (limitée à " & maxi & " pièces)"
        Else
            lblVersion.Text = "Version sous licence " & NomClient
        End If
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Close()
    End Sub
End Class
