''' <summary>
''' Shows one of three RTF pages in the main window when its button is checked. Each handler first
''' calls FenPrincipale.efface, then loads the page into Texte, and finally calls afficheTexte. The
''' enlarged file is chosen when the main window is wider than FonctionsGenerales.valRedim.
''' </summary>
Public Class FenMES

#Region "Affichage pages"

    Private Sub butPresentation_CheckedChanged(sender As Object, e As EventArgs) Handles butPresentation.CheckedChanged
        ' This runs before the Checked test, so it runs on both checking and unchecking.
        FenPrincipale.efface()
        If butPresentation.Checked Then
            If FenPrincipale.Size.Width > FonctionsGenerales.valRedim Then
                Texte.LoadFile("tour2Agrandi.rtf")
            Else
                Texte.LoadFile("Tour2.rtf")
                afficheTexte()
            End If
            afficheTexte()
        End If

    End Sub

    Private Sub butDescription_CheckedChanged(sender As Object, e As EventArgs) Handles butDescription.CheckedChanged
        FenPrincipale.efface()
        If butDescription.Checked Then
            If FenPrincipale.Size.Width > FonctionsGenerales.valRedim Then
                Texte.LoadFile("Tour1Agrandi.rtf")
            Else
                Texte.LoadFile("Tour1.rtf")
            End If
            afficheTexte()
        End If
    End Sub

    Private Sub butMission_CheckedChanged(sender As Object, e As EventArgs) Handles butMission.CheckedChanged
        FenPrincipale.efface()
        If butMission.Checked Then
            If FenPrincipale.Size.Width > FonctionsGenerales.valRedim Then
                Texte.LoadFile("tour3Agrandi.rtf")
            Else
                Texte.LoadFile("Tour3.rtf")
            End If
            afficheTexte()
        End If
    End Sub

    ''' <summary>
    ''' Adding PanelCentral to another container's Controls moves it out of this form, so this
    ''' form's panel is shown inside the main window's central panel.
    ''' </summary>
    Public Sub afficheTexte()
        FenPrincipale.PanelCentral.Controls.Add(Me.PanelCentral)
    End Sub

#End Region

End Class
