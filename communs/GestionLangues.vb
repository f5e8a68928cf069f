' GestionLangues: the maker's language handling called by 002 and 007 (getString, lit_langue).
Imports System.Globalization
Imports System.Threading

Namespace GestionLangues.Langues

    ''' <summary>Languages of the interface, in the order of the parts' own lists (0 French, 1 English, ...).</summary>
    Public Enum Langue
        Francais = 0
        Anglais = 1
        Japonais = 2
        Allemand = 3
        Espagnol = 4
        Italien = 5
    End Enum

End Namespace

Namespace GestionLangues

    Public Class GestionLangues

        ''' <summary>
        ''' The language of the user interface, read from the current UI culture; French when the
        ''' culture is none of the listed languages.
        ''' </summary>
        Public Shared Function lit_langue() As Langues.Langue
            Select Case Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName
                Case "en" : Return Langues.Langue.Anglais
                Case "ja" : Return Langues.Langue.Japonais
                Case "de" : Return Langues.Langue.Allemand
                Case "es" : Return Langues.Langue.Espagnol
                Case "it" : Return Langues.Langue.Italien
                Case Else : Return Langues.Langue.Francais
            End Select
        End Function

        ''' <summary>
        ''' Text to show for the key s. The keys are the French texts of the interface (and the
        ''' names of the laws) and no translation table ships with the suite, so the key itself is
        ''' the text; Nothing gives "".
        ''' </summary>
        Public Shared Function getString(s As String) As String
            If s Is Nothing Then Return ""
            Return s
        End Function

    End Class

End Namespace
