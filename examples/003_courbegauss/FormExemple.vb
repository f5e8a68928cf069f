Imports courbe_gauss

''' <summary>
''' Shows courbe_gauss for a diameter of 10 ± 0.02. The control's Load runs init(), which writes its
''' own demonstration values into co, so the host sets co once the control is loaded, then refreshes.
''' </summary>
Public Class FormExemple
    Inherits Form

    Private ReadOnly courbe As New courbe_gauss.courbe_gauss()

    Public Sub New()
        Text = "courbe_gauss - exemple"
        Width = 700
        Height = 450
        courbe.Dock = DockStyle.Fill
        Controls.Add(courbe)
    End Sub

    Private Sub FormExemple_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        With courbe.co
            .lang = 0
            .Titre = "Diamètre"
            .type = 1
            .cible = 10
            .LSI = 9.98
            .LSS = 10.02
            .mini = 9.96
            .Maxi = 10.04
            .moyenne = .cible
            ' Cp = 1 and the mean on target: the positions the scroll bars took at Load.
            .sigma = (.LSS - .LSI) / 6
            .Imax = .sigma
            .formattol = "0.000"
        End With
        courbe.Refresh()
    End Sub
End Class
