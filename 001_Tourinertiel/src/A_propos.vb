''' <summary>
''' Class holding one empty click handler that declares no Handles clause.
''' </summary>
Public Class A_propos
    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub
End Class
