''' <summary>
''' Password prompt that opens paramètre_tour once the typed text equals the stored password or its
''' lowercase form.
''' </summary>
Public Class passe
    Dim MOT$

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeMyControl()
        TextBox1.Text = ""
        TextBox1.PasswordChar = "*"
        TextBox1.MaxLength = 14
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        MOT = TextBox1.Text
        ' Compared on every keystroke, so a match opens the form without any confirm button.
        If MOT = My.Settings.Mot_de_passe Or MOT = LCase(My.Settings.Mot_de_passe) Then
            paramètre_tour.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub passe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the box is cleared and masked, with a 14-character limit,
        ' each time the prompt returns.
        InitializeMyControl()
    End Sub
End Class
