' Brings GestionLangues.Langues members into scope for an empty class.
Imports GestionLangues.Langues

''' <summary>
''' Declares no members, so instances carry no state or behavior.
''' </summary>
Public Class traductions

End Class
