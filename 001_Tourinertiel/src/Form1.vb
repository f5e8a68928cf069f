''' <summary>
''' Declares Form1 as a class with no members of its own.
''' </summary>
Public Class Form1

End Class
