Public Class FenParametrageConditions
    Public Sub calcul_Cm()
        ' Maps tool type 1 to 1 and type 2 to 3, so the A5 term adds 0.1 or 0.3.
        Dim chi_o As Double = (TypeOutil - 0.5) * (2)
        Dim chi_v As Double
        Dim chi_f As Double
        Dim chi_p As Double
        ' Each factor is centred and scaled so the reference point gives 0: VC 150 gives 0 and 180
        ' gives 1; Avance 5 gives 0 and 55 gives 1; depth 1 gives 0 and 1.5 gives 1.
        chi_v = (VC - 150) / 30
        chi_f = (Avance - 5) / 50
        chi_p = (Prof_Passe - 1) / 0.5
        ' Depths under 1 mm give no depth effect.
        If Prof_Passe < 1 Then chi_p = 0

        Dim A0 As Double = 0.924
        Dim A1 As Double = 0.25
        Dim A2 As Double = -0.15
        Dim A3 As Double = 0.2
        Dim A4 As Double = -0.15
        Dim A5 As Double = 0.1
        Dim A6 As Double = -0.03

        ' Quadratic fit in the scaled factors; at VC 150, Avance 5, depth 1 and tool 1 it gives
        ' 0.924 + 0.1 = 1.024.
        Dim coef As Double = A0 + (A1 * chi_v + A2 * chi_f ^ 2 + A3 * chi_v * chi_f + A4 * chi_v * chi_v + A5 * chi_o + A6 * chi_p * chi_p)
        ' Leaves coef unchanged when Cm0 is 2, forces it to 1 when Cm0 is 3, and doubles its
        ' deviation from 1 when Cm0 is 1.
        coef = coef - (coef - 1) * (Cm0 - 2)

        Cm = Cm0 * coef

    End Sub

    Private Sub TrackBar_Outil_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Outil.Scroll
        Select Case TrackBar_Outil.Value
            Case 1
                ImOutil1.Visible = True
                Imoutil2.Visible = False
                TypeOutil = 1
            Case 2
                Imoutil2.Visible = True
                ImOutil1.Visible = False
                TypeOutil = 2
        End Select
        ' Cm is recomputed after every slider change so it follows the new setting.
        calcul_Cm()
    End Sub

    Private Sub TrackBar_Vitesse_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Vitesse.Scroll
        ' Slider 3 gives 150 m/min.
        VC = 120 + TrackBar_Vitesse.Value * 10 ' m/min
        TextBox_Vitesse.Text = CStr(VC)
        calcul_Cm()
    End Sub


    Private Sub TrackBar_Profondeur_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Profondeur.Scroll
        ' Slider 10 gives 1 mm.
        Prof_Passe = TrackBar_Profondeur.Value / 10 ' mm
        TextBox_Profondeur.Text = CStr(Prof_Passe)
        calcul_Cm()
    End Sub


    Private Sub TrackBar_Avance_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Avance.Scroll
        ' Avance is kept in hundredths of mm per revolution: slider 5 gives 25, shown as 0,25.
        Avance = TrackBar_Avance.Value * 5
        TextBox_Avance.Text = CStr(Avance / 100)
        calcul_Cm()
    End Sub

    Friend Sub Cond_de_coupe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'Mise à jour des curseurs
        'Outil
        TrackBar_Outil.Value = TypeOutil
        If TypeOutil = 1 Then ImOutil1.Visible = True Else Imoutil2.Visible = True

        'vitesse de coupe
        TextBox_Vitesse.Text = VC.ToString
        ' Inverse of the slider formulas, so VC 150 puts the slider back at 3 and Avance 25 at 5.
        TrackBar_Vitesse.Value = CInt((VC - 120) / 10)
        'Prof passe
        TextBox_Profondeur.Text = Prof_Passe.ToString
        TrackBar_Profondeur.Value = CInt(Prof_Passe * 10)
        'Avance
        Dim avance2 As Double = Avance / 100
        TextBox_Avance.Text = avance2.ToString("0.00")
        TrackBar_Avance.Value = CInt(Avance / 5)
    End Sub

End Class
