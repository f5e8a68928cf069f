''' <summary>
''' Page shown by "Initialisation statistiques": fen_fichier_initG's page, telling that the statistics were reset.
''' </summary>
Public Class Fen_fichier_initS
    Inherits fen_fichier_initG

    Public Sub New()
        MyBase.New()
        Label1.Text = "Initialisation statistiques réalisée"
    End Sub
End Class
