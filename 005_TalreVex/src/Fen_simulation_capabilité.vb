''' <summary>
''' When the Capabilité box on Fen_simulation is checked, dessine wraps
''' Déclarations_générales.Tab_val in a Meta.Numerics sample and hands it to a Synth_capa control
''' set for bilateral limits 5 to 9 with target 7. Affiche runs before the control is docked to fill
''' a new 1200 by 800 window. Each checked call opens another window; unchecked, nothing happens.
''' </summary>
Public Class Fen_simulation_capabilité
    Public Sub dessine()
        If (Fen_simulation.Capabilité.Checked) Then
            Dim noeud As New Meta.Numerics.Statistics.Sample(Déclarations_générales.Tab_val)
            Dim capa As Synth_capa2014.Synth_capa
            Dim autoriser As Boolean = False
            capa = New Synth_capa2014.Synth_capa(autoriser)
            capa.don.Tableau = noeud
            capa.don.pas_de_perte = True
            capa.don.LSI = 5
            capa.don.LSS = 9
            capa.don.cible = 7
            capa.don.Nom = "Epaisseur"
            capa.don.Titre = "Epaisseur"
            capa.don.type_de_cote = Math_Stat_C.Capabilite.TCote.Bilateral
            capa.don.pas_autre_transformation = True
            capa.Affiche()
            Dim fen As New Form
            fen.Height = 800 : fen.Width = 1200 : fen.Text = "Statistiques pour l'épaisseur de traitement"
            fen.Controls.Add(capa)
            fen.Icon = My.Resources.Resources.Bain
            capa.Dock = DockStyle.Fill
            fen.Show()

        End If
    End Sub


End Class
