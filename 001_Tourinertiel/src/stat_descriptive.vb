Namespace Global.statdes

    ''' <summary>
    ''' Descriptive statistics sheet of one dimension (Init.statistique_des_echant): a window holding part 002's
    ''' statdes_2015, fed with the values tab(de..à) in samples of Taille_ech parts. That sheet knows no tolerance,
    ''' so the type of dimension, LSI, LSS, Norme_capa and the part references are not shown.
    ''' </summary>
    Friend Class stat_descriptive
        Inherits Form
        Private ReadOnly feuille As New stat_descriptive_2015.statdes_2015

        Public Sub New()
            ClientSize = New Size(1200, 800)
            feuille.Dock = DockStyle.Fill
            Controls.Add(feuille)
        End Sub

        Public Sub statistique_descriptive(titre As String, caract As String, tab() As Double, type As Tour_inertiel.TCote, LSI As Double, LSS As Double, de As Integer, à As Integer, Taille_ech As Integer, Norme_capa As Short, num_piece As String, comp As String, car As String)
            Dim i As Integer
            Dim n As Integer = Math.Max(Taille_ech, 1)
            Dim groupes(Math.Max(à - de, 0) \ n) As stat_descriptive_2015.statdes_2015.mes_pieces
            Text = titre
            feuille.don.Titre = titre
            feuille.don.Nom = caract
            feuille.don.Tableau = New Meta.Numerics.Statistics.Sample
            For i = de To à
                feuille.don.Tableau.Add(tab(i))
                ReDim Preserve groupes((i - de) \ n).x((i - de) Mod n)
                groupes((i - de) \ n).x((i - de) Mod n) = tab(i)
            Next
            If à >= de Then feuille.don.ech = groupes
        End Sub
    End Class
End Namespace
