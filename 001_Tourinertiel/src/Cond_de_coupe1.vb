Public Class Cond_de_coupe1
    Private Sub Command1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles Command1.Click
        Close() 'décharge automatique de la feuille
    End Sub

    Public Sub calcul_Cm() 'calcul du coefficent de rendement de coupe
        Dim Cm, Pr As Double

        Pr = (Init.TypeOutil - 0.5) * 2 'puissance de 01 à 3,per pour son utilisationdans l'exposant de calcul de C'm
        Dim VC, A, PP As Double
        VC = (Init.VC - 150) / 30 'ici on centre la vitesse par rapport à la valeur moyenne utilisée pour obtenir C'm
        A = (Init.Avance - 5) / 50
        PP = (Init.Prof_Passe - 1) / 0.5
        ' Without this, a 0.5 mm depth gives PP = -1, and its square would still cost 0.03.
        If Init.Prof_Passe < 1 Then PP = 0

        ' With tool 1, 150 m/min, feed 5 and depth 1 mm, every centred term is zero and Cm = 0.924
        ' + 0.1 = 1.024.
        Cm = 0.924 + (0.25 * VC - 0.15 * A ^ 2 + 0.2 * VC * A - 0.15 * VC * VC + 0.1 * Pr - 0.03 * PP * PP)

        ' At Cm0 = 3 this always gives 1, so Init.Cm becomes 3 whatever the sliders say.
        Cm = Cm - (Cm - 1) * (Init.Cm0 - 2) 'afin d'avoir toujours Cm = C'm lorque ce dernier vaut 2

        Init.Cm = Init.Cm0 * Cm 'inclusion du facteur de rendement dû à la géométrie, la matiére coupée, ...
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        'choix outil
        Select Case TrackBar1.Value
            Case 1
                ImOutil1.Visible = True
                Imoutil2.Visible = False
                Init.TypeOutil = 1
            Case 2
                Imoutil2.Visible = True
                ImOutil1.Visible = False
                Init.TypeOutil = 2
        End Select
        calcul_Cm()
    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        'choix vitesse de coupe
        Init.VC = 120 + (TrackBar2.Value * 10) 'm/min
        Ivitesse.Text = Init.VC.ToString
        calcul_Cm()
    End Sub

    Private Sub TrackBar3_Scroll(sender As Object, e As EventArgs) Handles TrackBar3.Scroll
        'choix profondeur de passe
        Init.Prof_Passe = (TrackBar3.Value / 10)
        Iprof.Text = Init.Prof_Passe.ToString
        calcul_Cm()
    End Sub

    Private Sub TrackBar4_Scroll(sender As Object, e As EventArgs) Handles TrackBar4.Scroll
        'choix avance
        Init.Avance = TrackBar4.Value * 5 ' mm par tour
        Dim Trs As Double
        ' Avance is kept in hundredths of mm per revolution: slider 3 gives 15, shown as 0.15.
        Trs = Init.Avance / 100
        IAvance.Text = Trs.ToString("0.00")
        calcul_Cm()
    End Sub

    Private Sub Cond_de_coupe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        TrackBar1.Value = Init.TypeOutil
        If Init.TypeOutil = 1 Then
            ImOutil1.Visible = True
        Else
            Imoutil2.Visible = True
        End If

        Ivitesse.Text = Init.VC.ToString
        ' Setting Value from code does not raise Scroll, so Init.Cm is not recomputed here.
        ' Init.VC must be 120 to 180 in steps of 10, or this assignment throws.
        TrackBar2.Value = (Init.VC - 120) / 10

        Iprof.Text = Init.Prof_Passe.ToString
        TrackBar3.Value = Init.Prof_Passe * 10

        Dim Ava As Double
        Ava = Init.Avance / 100
        IAvance.Text = Ava.ToString("0.00")
        TrackBar4.Value = Init.Avance / 5

    End Sub

End Class
