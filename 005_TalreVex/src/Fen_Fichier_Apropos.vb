''' <summary>
''' Declares this public class; this declaration adds no members, state or behavior.
''' </summary>
Public Class Fen_Fichier_Apropos
End Class
