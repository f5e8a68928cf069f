''' <summary>
''' Handles its base class's Load event with an empty handler, so loading runs no code of its own.
''' </summary>
Public Class Fen_simulation_film
    Private Sub Fen_simulation_film_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Film_production1_Load(sender As Object, e As EventArgs)

    End Sub
End Class
