''' <summary>
''' Capability of all the parts made (Tab_Val 1..Total_prod) for one dimension, shown by part 007's Synth_capa
''' as 008 shows its own dimensions (FonctionsGenerales.statistique_des_echant): limits, target and IMax of
''' the dimension.
''' </summary>
Public Class capabilitévb
    Private synthese As Synth_capa2014.Synth_capa
    Private nb_pieces_affichees As Integer = -1

    Private Sub capabilitévb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each cote In piece.cotes_plan
            Choix_cote.Items.Add(cote.Nom)
        Next
        Choix_cote.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Parts made while the window was behind are taken in when it comes back to the front.
    ''' </summary>
    Private Sub capabilitévb_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If nb_pieces_affichees <> Total_prod Then affiche()
    End Sub

    Private Sub Choix_cote_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Choix_cote.SelectedIndexChanged
        affiche()
    End Sub

    Public Sub affiche()
        Dim i As Integer
        Dim j As Integer = Choix_cote.SelectedIndex
        Dim ech As New Meta.Numerics.Statistics.Sample
        For i = 1 To Total_prod
            ech.Add(Tab_Val(i).x(j))
        Next
        nb_pieces_affichees = Total_prod
        If synthese IsNot Nothing Then synthese.Dispose()
        synthese = New Synth_capa2014.Synth_capa(False)
        synthese.don.Tableau = ech
        synthese.don.pas_de_perte = True
        synthese.don.LSI = piece.cotes_plan(j).LSL
        synthese.don.LSS = piece.cotes_plan(j).USL
        synthese.don.cible = piece.cotes_plan(j).Cible
        synthese.don.IMax = piece.cotes_plan(j).IMax
        synthese.don.Nom = piece.cotes_plan(j).Nom
        synthese.don.Titre = piece.cotes_plan(j).Nom
        synthese.don.type_de_cote = Math_Stat_C.Capabilite.TCote.cible
        synthese.don.pas_autre_transformation = True
        synthese.Affiche()
        synthese.Dock = DockStyle.Fill
        Controls.Add(synthese)
        synthese.BringToFront()
    End Sub
End Class
