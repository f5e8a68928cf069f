Imports Meta.Numerics.Statistics
Imports Synth_capa2014

''' <summary>
''' Shows the capability summary of Synth_capa for 60 measured diameters (target 10, tolerance 9.98 to
''' 10.02, a slightly right-skewed sample, so that every law applies),
''' in the order its callers use: New Synth_capa(False), fill don, Affiche(), put it in a form.
''' </summary>
Public Class FormExemple
    Inherits Form

    Private ReadOnly mesures() As Double = {
        9.995, 10.002, 10.0, 9.999, 10.007, 10.001, 10.0, 10.013, 9.999, 9.996,
        9.995, 9.999, 10.005, 10.006, 10.008, 10.014, 10.013, 10.005, 10.01, 10.005,
        9.999, 10.006, 10.002, 10.0, 10.016, 10.006, 9.999, 10.001, 10.019, 10.0,
        10.006, 10.005, 10.004, 10.005, 9.999, 9.999, 10.0, 10.0, 10.006, 10.012,
        9.997, 10.004, 9.997, 9.998, 10.0, 10.002, 9.999, 9.992, 10.01, 10.0,
        9.998, 10.005, 9.998, 9.995, 10.004, 10.004, 9.997, 10.006, 10.003, 9.996}

    Public Sub New()
        Text = "Synth_capa - exemple"
        Width = 1200
        Height = 800
        Dim capa As New Synth_capa(False)
        capa.don.Tableau = New Sample(mesures)
        capa.don.pas_de_perte = True
        capa.don.LSI = 9.98
        capa.don.LSS = 10.02
        capa.don.cible = 10.0
        capa.don.Nom = "Diamètre"
        capa.don.Titre = "Diamètre (mm)"
        capa.don.type_de_cote = Math_Stat_C.Capabilite.TCote.Bilat
        capa.don.pas_autre_transformation = True
        capa.Affiche()
        Controls.Add(capa)
        capa.Dock = DockStyle.Fill
    End Sub
End Class
