' Wraps the inherited licence protection for this application and pushes its outcome into the main
' window and installation form. testlicence shows this form, names the software, runs CheckLicence
' on itself, copies licenceName into NomClient and hides the form again. nouvelle_licence stores
' new credentials, with the password encrypted, and then reruns that check. LicenceRecognized and
' licenceInstalled clear Demo and show the licence name, while licenceMissing sets Demo back and
' shows the cause in the label.
Imports El_protect
Imports CFRCompliance


Public Class class_Protect
    Inherits EllipseProtect

    Public Sub testlicence()

        ' The form is shown before CheckLicence runs and hidden only after NomClient has been set
        ' from the result.
        Me.Show()
        Me.software = "BRIRENEX"

        CheckLicence(Me)
        NomClient = licenceName

        Me.Hide()
    End Sub
    Public Sub nouvelle_licence(ByVal username As String, ByVal password As String)

        ' The password is encrypted once and the same value goes into the settings dictionary and
        ' the local store, so both hold matching credentials.
        Dim licenceSettings As Dictionary(Of String, String) = LoggedWatcher.Instance.GetLicenceSettings
        Dim encryptedPass As String = Crypt.EncryptString(password)
        licenceSettings("Password") = encryptedPass
        licenceSettings("Username") = username

        LoggedWatcher.Instance.SetLicenceSettings(licenceSettings)
        EllipseProtect.SaveLocalUserAuths(username, encryptedPass, "https://www.app.ixsato.com")

        ' The check reruns so the new credentials take effect at once.
        Call testlicence() 'Retest la nouvelle licence
    End Sub

    Public Sub AskForNewLicenceFrancais()
        Dim ask As New askLicence(Me, FenPrincipale)
        ask.Hide_langage()
        ask.BringToFront()
        ask.ShowDialog()
    End Sub
    Public Sub supprime_licence()
    End Sub
    Public Sub affichemsg(ByVal message As String, ByVal titre As String)
        Dim fenmsg As New System.Windows.Forms.Form
        Dim lab As New System.Windows.Forms.Label
        fenmsg.Controls.Add(lab)
        fenmsg.Text = titre
        lab.Text = message
        fenmsg.Height = 60
        ' The width grows with the message, e.g. 40 characters give 40 * 5 + 20 = 220 pixels.
        fenmsg.Width = lab.Text.Length * 5 + 20
        fenmsg.Show()
    End Sub

    Public Overrides Sub LicenceRecognized()

        FenPrincipale.Text = "BRIRENEX MSP - " & Me.licenceName
        Me.Name = licenceName
        Demo = False
        maxi = 20000
        'desiminaer ce qui n'est pas d'acces libre
        FenPrincipale.PanelButSecondaires.Controls.Add(FenSimulation.PanelButSecondaires)
        FenPrincipale.butSimulation.Checked = True
        FenSimulation.butProduction.Checked = True
        FenSimulation.aff_cartes.Enabled = False
        FenSimulationMesures.Newec.Enabled = False
        FenParametrageSimulateur.FancyStyleToggleSwitch.Style = JCS.ToggleSwitch.ToggleSwitchStyle.Fancy
    End Sub

    Public Function licenceMissing() As String
        FenPrincipale.Text = "BRIRENEX MSP - Version Démonstration"
        Demo = True
        ' cause and expiration_date are expected to be filled in by the preceding check.
        Fen_installation.Label_licence.Text = "Licence non reconnue " & cause & " " & expiration_date
        Return ""

    End Function

    Public Function desinstallUnsuccessful() As String

        MsgBox("Desinstallation non réussi", MsgBoxStyle.Critical, "Licence Ixsato")
        Return ""
    End Function

    Public Function desinstallSuccessful() As String
        ' It goes through licenceMissing first so the title and Demo flag return to demonstration
        ' mode.
        licenceMissing()
        MsgBox("Desinstallation OK", MsgBoxStyle.Critical, "Licence Ixsato")
        Return ""

    End Function

    Public Function licenceInstalled() As String

        MsgBox("Licence installée")
        FenPrincipale.Text = "BRIRENEX MSP - " & Me.licenceName
        Me.Name = licenceName
        Demo = False
        If Me.licenceLocale Then
            If licenceLocaleFast Then
                Fen_installation.Label_licence.Text = "Licence Locale (" & Me.daysLeft & " j " & Me.hoursLeft & " h) "
            Else
                Fen_installation.Label_licence.Text = "Licence Locale (" & Me.daysLeft & " j " & Me.hoursLeft & " h) "
            End If

        ElseIf Me.licence_left = -1 Then
            Fen_installation.Label_licence.Text = "Licence reconnue " & expiration_date
        Else
            Fen_installation.Label_licence.Text = "Licence reconnue " & expiration_date & " Licences restantes :" & CStr(Me.licence_left)
        End If

        Return ""
    End Function

    Public Function licenceNotInstalled() As String
        MsgBox("Licence non installée: " & Me.cause)
        Return ""

    End Function

End Class
