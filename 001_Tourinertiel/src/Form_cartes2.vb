''' <summary>
''' Control charts (inertia, means, standard deviations) of dimension num_cotes over the measured samples
''' Tab_cart, drawn by part 004's cart_inertielle. num_cotes indexes piece.cotes_plan (0 = first dimension).
''' </summary>
Public Class Form_cartes2
    Public num_cotes As Integer

    Private Sub Form_cartes2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each cote In piece.cotes_plan
            Choix_cote.Items.Add(cote.Nom)
        Next
    End Sub

    ''' <summary>
    ''' Redrawn at each activation: the callers set num_cotes before Show, and samples may have been measured
    ''' meanwhile.
    ''' </summary>
    Private Sub Form_cartes2_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Choix_cote.SelectedIndex <> num_cotes Then Choix_cote.SelectedIndex = num_cotes Else trace()
    End Sub

    Private Sub Choix_cote_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Choix_cote.SelectedIndexChanged
        num_cotes = Choix_cote.SelectedIndex
        trace()
    End Sub

    ''' <summary>
    ''' One chart sample per measured sample (an empty one is skipped), holding dimension num_cotes of its parts.
    ''' The limits use the dimension's target, IMax, tolerance, short-term sigma and the β risk of the steering.
    ''' </summary>
    Public Sub trace()
        Dim echs As New List(Of carte_inertielle.cart_inertielle.mes_pieces)
        If IsArray(Tab_cart) Then
            For Each echant In Tab_cart
                If IsArray(echant.ech) Then
                    Dim m As carte_inertielle.cart_inertielle.mes_pieces
                    ReDim m.x(UBound(echant.ech))
                    For k = 0 To UBound(echant.ech)
                        m.x(k) = echant.ech(k).x(num_cotes)
                    Next
                    echs.Add(m)
                End If
            Next
        End If
        If echs.Count = 0 Then Exit Sub
        With piece.cotes_plan(num_cotes)
            Carte.donnnees_carte.intitule = .Nom
            Carte.donnnees_carte.cible = .Cible
            Carte.donnnees_carte.IMax = .IMax
            Carte.donnnees_carte.LSS = .USL
            Carte.donnnees_carte.LIS = .LSL
            Carte.donnnees_carte.sigmaCT = .SigCT
        End With
        Carte.donnnees_carte.risqueBeta = beta
        Carte.donnnees_carte.ech = echs.ToArray()
        Carte.calcule_les_limites()
    End Sub
End Class
