''' <summary>
''' Smallest host of the 004 control: seven samples of a Ø10 dimension (1 to 3 pieces each), target 10,
''' tolerance 9.97..10.03, IMax 0.02; the control pools σCT, computes the limits and draws its three charts.
''' </summary>
Public Class FenExemple
    Inherits Form

    Private ReadOnly carte As New carte_inertielle.cart_inertielle()

    Public Sub New()
        Text = "Exemple : carte de contrôle inertielle (004)"
        ClientSize = New Size(900, 650)
        carte.Dock = DockStyle.Fill
        Controls.Add(carte)
    End Sub

    Private Sub FenExemple_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim valeurs()() As Double = {
            New Double() {10.0, 10.01}, New Double() {10.01, 10.0}, New Double() {10.005, 10.003, 10.003},
            New Double() {9.995, 10.008}, New Double() {10.001, 9.997}, New Double() {10.001}, New Double() {10.002}}
        With carte
            .donnnees_carte.intitule = "Diam 10"
            .donnnees_carte.cible = 10
            .donnnees_carte.IMax = 0.02
            .donnnees_carte.LSS = 10.03
            .donnnees_carte.LIS = 9.97
            .donnnees_carte.risqueBeta = 0.1
            ReDim .donnnees_carte.ech(valeurs.Length - 1)
            For k = 0 To valeurs.Length - 1
                .donnnees_carte.ech(k).x = valeurs(k)
            Next
            .calcule_les_limites()
        End With
    End Sub
End Class
