' Connects the simulator to the EllipseProtect licence library and turns its outcomes into
' application state. testlicence runs the check against this object and copies the licence name
' into NomClient; nouvelle_licence stores new credentials and then repeats that check. The result
' routines switch the global Demo flag and rewrite the main window title and the licence label on
' fen_installation, so a recognised licence leaves Demo False and a missing one sets it back to
' True.
Imports El_protect
Public Class class_Protect
    Inherits EllipseProtect
    Sub New()
        MyBase.New()
    End Sub
    Sub testlicence()
        ' The base form is shown only for the duration of the check and hidden again afterwards.
        MyBase.Show()
        software = "BRIRENEX"
        CheckLicence(Me)
        NomClient = licenceName
        MyBase.Hide()
    End Sub
    Sub nouvelle_licence(username As String, password As String)
        Dim AccountDetails = CFRCompliance.LoggedWatcher.Instance.GetLicenceSettings()
        ' Only the encrypted password is written to the settings and to the local store; the plain
        ' one is not kept here.
        Dim pw = EllipseProtect.Crypt.EncryptString(password)
        AccountDetails("Password") = pw
        AccountDetails("Username") = username
        CFRCompliance.LoggedWatcher.Instance.SetLicenceSettings(AccountDetails)
        EllipseProtect.SaveLocalUserAuths(username, pw, "https://www.app.example")
        ' Re-checks at once so the new credentials take effect in this session.
        testlicence()
    End Sub
    Sub AskForNewLicenceFrancais()
        Dim fen As New askLicence(Me, FenPrincipale)
        fen.Hide_langage()
        fen.BringToFront()
        fen.ShowDialog()
    End Sub
    Sub supprime_licence()
        DesinstallLicence()
    End Sub
    Sub affichemsg(message As String, titre As String)
        Dim f As New Form
        Dim lbl As New Label()
        f.Controls.Add(lbl)
        lbl.Dock = DockStyle.Fill
        f.Text = titre
        lbl.Text = message
        f.Height = 60
        ' Width grows with message length: a 60-character message gives 60 * 5 + 20 = 320 pixels;
        ' the form is shown non-modally.
        f.Width = lbl.Text.Length * 5 + 20
        f.Show()
    End Sub
    Overrides Sub LicenceRecognized()
        FenPrincipale.Text = "BRIRENEX MSP - " + licenceName
        Me.Name = licenceName
        Demo = False
        If licenceLocale Then
            If licenceLocaleFast = False Then
                affichemsg("Licence Locale " & Me.daysLeft & "j " & Me.hoursLeft & "h restantes pour vous connecter. ", "Licence Ixsato")
            End If
            fen_installation.Label_licence.Text = "Licence Locale (" & Me.daysLeft & " j " & Me.hoursLeft & " h) "
        Else
            ' A licence_left of -1 leaves the remaining count out of the label.
            If Me.licence_left = -1 Then
                fen_installation.Label_licence.Text = "Licence reconnue " + expiration_date
            Else
                fen_installation.Label_licence.Text = "Licence reconnue " + expiration_date + " Licences restantes :" & licence_left
            End If
        End If
    End Sub
    Function licenceMissing() As String
        'demo
        FenPrincipale.Text = "BRIRENEX MSP - Version Démonstration"
        Demo = True
        fen_installation.Label_licence.Text = "Licence non reconnue " + cause + " " + expiration_date
        Return ""
    End Function
    Function desinstallUnsuccessful() As String
        MsgBox("Desinstallation non réussi", vbCritical, "Licence Ixsato")
        Return ""
    End Function
    Function desinstallSuccessful() As String
        ' Resets the window title, label and Demo flag to the demo state before confirming.
        licenceMissing()
        MsgBox("Desinstallation OK", vbCritical, "Licence Ixsato")
        Return ""
    End Function
    Function licenceInstalled() As String
        MsgBox("Licence installée", vbOKOnly)
        FenPrincipale.Text = "BRIRENEX MSP - " + licenceName
        Me.Name = licenceName
        Demo = False
        If licenceLocale Then
            fen_installation.Label_licence.Text = "Licence Locale (" & Me.daysLeft & " j " & Me.hoursLeft & " h) "
        Else
            If Me.licence_left = -1 Then
                fen_installation.Label_licence.Text = "Licence reconnue " + expiration_date
            Else
                fen_installation.Label_licence.Text = "Licence reconnue " + expiration_date + " Licences restantes :" & Me.licence_left
            End If
        End If
        Return ""
    End Function
    Function licenceNotInstalled() As String
        MsgBox("Licence non installée: " + cause, vbOKOnly)
        Return ""
    End Function
End Class
