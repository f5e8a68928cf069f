''' <summary>
''' Form that edits shared settings held outside the class. On each activation it copies the current
''' setting values into its controls, and each control's change handler writes its new value
''' straight back to the matching shared variable. Closing it by the user only hides it, so the same
''' instance is reused.
''' </summary>
Friend Class parametresCart

    Private Sub Command3D1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3D1.Click
        Me.Close()
    End Sub


    Private Sub Init_Click()
        Call Initialisation()
        Form_principale.Close()
        Form_principale.Visible = True
        ' Total_prod is shown padded to four digits, so 42 displays as "0042".
        Form_principale.Compteur_prod.Text = Format(Total_prod, "0000")
        Form_principale.aff_cout.Text = "0 €"
        Form_principale.Aff_lot.Text = 30
        Form_principale.Capa.Enabled = False
        Form_principale.Mesure.Enabled = False
        Me.Close()
    End Sub

    Private Sub parametresCart_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only closes started by the user are cancelled and turned into a hide; any other close
        ' reason proceeds normally.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub parametresCart_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Setting these controls fires their change handlers, which write the same values back to
        ' the shared variables.
        Modif_taille.Value = Taille_ech
        CheckBox1.Checked = pondération_inertielle
        CheckBox2.Checked = pondération_réglage
        CheckBox3.Checked = Filtrage_écarts
        modif_beta.Value = beta
        Check_filtre_beta.Checked = filtre_beta
        cor_complete.Checked = correction_complete
    End Sub

    Private Sub Modif_taille_ValueChanged(sender As Object, e As EventArgs) Handles Modif_taille.ValueChanged
        Taille_ech = Modif_taille.Value
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        pondération_inertielle = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        pondération_réglage = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        Filtrage_écarts = CheckBox3.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        filtrage_sur_correcteurs = CheckBox5.Checked
        ' Switching this on unchecks CheckBox3, whose handler then clears Filtrage_écarts;
        ' switching it off leaves CheckBox3 unchanged.
        If filtrage_sur_correcteurs Then
            CheckBox3.Checked = False
        End If

    End Sub

    Private Sub Check_filtre_beta_CheckedChanged(sender As Object, e As EventArgs) Handles Check_filtre_beta.CheckedChanged
        filtre_beta = Check_filtre_beta.Checked
    End Sub

    Private Sub modif_beta_ValueChanged(sender As Object, e As EventArgs) Handles modif_beta.ValueChanged
        beta = modif_beta.Value

    End Sub

    Private Sub cor_complete_CheckedChanged(sender As Object, e As EventArgs) Handles cor_complete.CheckedChanged
        correction_complete = cor_complete.Checked
    End Sub
End Class
