Imports CFRClient
Imports math_stat

Module Fonctions

    Public NomClient As String
    Public Const NumLic As Short = 8

    Public Const Titre As String = "BRIRENEX : Planche de Galton "

    Public projet_path_data As String

    Public Demo As Boolean = True  'Boolean DEMO, si 'TRUE' alors version démo.


    Public posBall As Point     'position d'une boule
    Public posStop As Integer   'prochaine position d'arrêt d'une boule
    Public vitessePourUneBille As Integer
    Public vitesseEntreBilles As Integer

    Public comp As Integer      'variable comptant les boules progressivement
    Public car As Integer       'variable contenant le nb total de boules


    Public tail As Integer      'nb de colonnes

    Public H1() As Integer      ' histogramme de répartition des billes pour hauteur 1 (par colonne)
    Public H2() As Integer      ' histogramme de répartition des billes pour hauteur 2 (par colonne)
    Public H3() As Integer      ' histogramme de répartition des billes pour hauteur 3 (par colonne)
    Public compteur As Integer


    Function Rand(ByVal Low As Long, ByVal High As Long) As Long
        ' CLng rounds the value from uniforme_intervalle to a whole Long.
        Rand = CLng(math_stat.Math_stat.uniforme_intervalle(Low, High))
    End Function

    ''' <summary>
    ''' cette fonction permet de mettre en place une temporisation
    ''' </summary>
    Public Sub wait(ByVal ms_to_wait As Long)
        Dim wake_up_time As Double
        ' TickCount counts milliseconds, so ms_to_wait is in milliseconds.
        wake_up_time = Environment.TickCount + ms_to_wait ' Time processor points
        Do While (Environment.TickCount < wake_up_time)
            ' DoEvents keeps the forms painting and handling input while this loop spins; only the UI
            ' thread (STA) may run it, the ball threads just wait.
            If Threading.Thread.CurrentThread.GetApartmentState() = Threading.ApartmentState.STA Then Application.DoEvents() Else Threading.Thread.Sleep(1)
        Loop
    End Sub

End Module
