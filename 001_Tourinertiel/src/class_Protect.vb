''' <summary>
''' Runs the licence check inherited from EllipseProtect and reflects its outcome in the
''' application's shared state and windows. testlicence shows this form, sets the product
''' identifier, calls CheckLicence, copies licenceName into the global NomClient, then hides the
''' form. nouvelle_licence encrypts the password, writes the credentials into the licence settings,
''' saves them locally and calls testlicence again so they take effect at once. LicenceRecognized
''' overrides the base hook, and licenceMissing does the opposite work: each sets Demo, the main
''' form title and the installation window's licence label.
''' </summary>
Public Class class_Protect
    Inherits El_protect.EllipseProtect

    Sub New()
        MyBase.New()
    End Sub

    Public Sub testlicence()
        Me.Show()
        ' software is assigned before CheckLicence, so the check runs for this identifier.
        software = "BRIRENEX"
        Me.CheckLicence(Me)
        ' Read only after CheckLicence, so NomClient holds the name that check left in
        ' licenceName.
        NomClient = Me.licenceName
        Me.Hide()
    End Sub

    Public Sub nouvelle_licence(username As String, password As String)
        Dim myLicence As Dictionary(Of String, String) = CFRCompliance.LoggedWatcher.Instance.GetLicenceSettings()
        ' Only the encrypted form is put in the settings and passed to SaveLocalUserAuths.
        Dim myPass As String = EllipseProtect.Crypt.EncryptString(password)


        ' Dictionary.Item assignment adds the key when it is absent and overwrites it otherwise.
        myLicence.Item("Password") = myPass
        myLicence.Item("Username") = username
        CFRCompliance.LoggedWatcher.Instance.SetLicenceSettings(myLicence)

        SaveLocalUserAuths(username, myPass, "https://www.app.ixsato.com")
        ' Rechecking straight away refreshes Demo and the licence labels with the new credentials.
        testlicence()
    End Sub

    Public Sub AskForNewLicenceFrancais()
        Dim askLicence As New askLicence(Me, Form_principale)
        askLicence.Hide_langage()
        askLicence.BringToFront()
        ' ShowDialog blocks until the dialog is closed.
        askLicence.ShowDialog()
    End Sub

    Public Sub supprime_licence()


    End Sub
    '_____________________HELP ME PROCEDURE_____________
    Public Sub affichemsg(message$, titre$)
        Dim msg As New Form, EtiMsg As New Label
        msg.Controls.Add(EtiMsg)
        EtiMsg.Dock = DockStyle.Fill
        msg.Text = titre
        EtiMsg.Text = message
        msg.Height = 60
        ' Width allows about 5 pixels per character plus a 20-pixel margin, so a 40-character
        ' message gives 220 pixels; Show is non-modal, so the caller keeps running.
        msg.Width = EtiMsg.Text.Length * 5 + 20
        msg.Show()
    End Sub


    Public Overrides Sub LicenceRecognized()
        Form_principale.Text = "BRIRENEX MSP - " & Me.licenceName
        Me.Name = Me.licenceName
        Demo = False
        ' A recognized licence clears Demo and raises maxi to 32000.
        maxi = 32000
        ' For a local licence the popup appears only when licenceLocaleFast is False, but the
        ' label is always set; with 3 days and 5 hours it reads "Licence Locale (3 j 5 h) ".
        If licenceLocale Then
            If licenceLocaleFast = False Then
                affichemsg("Licence Locale " & CStr(daysLeft) & "j " & CStr(hoursLeft) & "h restantes pour vous connecter. ", "Licence Ixsato")
            End If
            Fen_installation.Label_licence.Text = "Licence Locale (" & CStr(daysLeft) & " j " & CStr(hoursLeft) & " h) "
        Else
            ' A licence_left of -1 leaves the remaining count off the label.
            If licence_left = -1 Then
                Fen_installation.Label_licence.Text = "Licence reconnue " + expiration_date
            Else
                Fen_installation.Label_licence.Text = "Licence reconnue " + expiration_date + " Licences restantes :" & licence_left
            End If
        End If
    End Sub

    Public Function licenceMissing() As String
        Form_principale.Text = "BRIRENEX MSP - Version Démonstration"
        Demo = True
        ' Returns an empty string in every case.
        Fen_installation.Label_licence.Text = "Licence non reconnue " & cause & " " & expiration_date
        Return ("")
    End Function
End Class
