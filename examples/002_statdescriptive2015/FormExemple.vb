Imports Meta.Numerics.Statistics
Imports stat_descriptive_2015

''' <summary>
''' Shows the descriptive-statistics sheet of statdes_2015 for 40 measured lengths.
''' </summary>
Public Class FormExemple
    Inherits Form

    ''' <summary>
    ''' The 40 lengths that New copies one by one into the control's sample; the array itself is
    ''' never changed.
    ''' </summary>
    Private ReadOnly mesures() As Double = {
        25.31, 25.45, 25.19, 25.42, 25.27, 25.27, 25.53, 25.32, 25.29, 25.39,
        25.44, 25.3, 25.37, 25.18, 25.26, 25.25, 25.14, 25.12, 25.1, 25.27,
        25.28, 25.26, 25.31, 25.14, 25.29, 25.33, 25.39, 25.2, 25.25, 25.06,
        25.24, 25.04, 25.13, 25.43, 25.04, 25.4, 25.34, 25.26, 25.36, 25.36}

    Public Sub New()
        Text = "statdes_2015 - exemple"
        Width = 1100
        Height = 700
        Dim stat As New statdes_2015()
        stat.Dock = DockStyle.Fill
        ' A fresh, empty Sample is put in place first, so the loop below adds exactly these 40
        ' values to it.
        stat.don.Tableau = New Sample()
        For Each x In mesures
            stat.don.Tableau.Add(x)
        Next
        stat.don.Nom = "Longueur"
        stat.don.Titre = "Longueur (mm)"
        ' Called only after the sample, Nom and Titre are all set in don.
        stat.affiche()
        Controls.Add(stat)
    End Sub
End Class
