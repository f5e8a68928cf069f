''' <summary>
''' Lets the user choose the global Type_de_correction, where Option1 means 0 and Option2 means 1.
''' On load the radio button matching the current value is checked, and the close button only hides
''' the form, so it can be shown again.
''' </summary>
Public Class paramètre_tour

    Private Sub Option1_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles Option1.CheckedChanged

        ' Each handler also runs when its button is unchecked and writes the opposite value, so
        ' the result always matches the option left checked.
        If eventSender.Checked Then
            Type_de_correction = 0
        Else
            Type_de_correction = 1
        End If

    End Sub

    Private Sub Option2_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles Option2.CheckedChanged

        If eventSender.Checked Then
            Type_de_correction = 1
        Else
            Type_de_correction = 0
        End If

    End Sub

    Private Sub Command3D1_Click(sender As Object, e As EventArgs) Handles Command3D1.Click
        Me.Hide()
    End Sub

    Private Sub paramètre_tour_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Checked here fires the handlers, which write back the same value.
        If Type_de_correction = 1 Then Option2.Checked = True Else Option1.Checked = True
    End Sub
End Class
