' Runs this form's licence check and reacts to its outcome. testlicence shows the form, sets the
' software key, calls the base CheckLicence, copies licenceName into NomClient and hides the form
' again. nouvelle_licence encrypts the password and stores it with the username in the shared
' licence settings and the local user auths, then reruns testlicence. The LicenceRecognized
' override sets plancheGalton.maxi to 32000, clears Demo and writes the licence state to
' Fen_installation.
Imports CFRCompliance
Public Class class_Protect
    Inherits El_protect.EllipseProtect

    Sub testlicence()
        Me.Show()
        software = "BRIRENEX"   ' Cette valeur doit apparaitre dans le gestionnaire de licence
        MyBase.CheckLicence(Me)
        NomClient = licenceName

        Me.Hide()

    End Sub
    Sub nouvelle_licence(ByVal username As String, ByVal password As String)
        Dim Setting As Dictionary(Of String, String) = CFRCompliance.LoggedWatcher.Instance.GetLicenceSettings
        Dim enc As String
        enc = EllipseProtect.Crypt.EncryptString(password)
        Setting("Password") = enc
        Setting("Username") = username
        CFRCompliance.LoggedWatcher.Instance.SetLicenceSettings(Setting)
        El_protect.EllipseProtect.SaveLocalUserAuths(username, enc, "https://www.app.statorix.example")
        Me.testlicence()

    End Sub
    Public Sub AskForNewLicenceFrancais()
        Dim f1 As New askLicence(Me, Fen_installation)
        f1.Hide_langage()
        f1.BringToFront()
        f1.ShowDialog()
    End Sub
    Public Sub supprime_licence()
    End Sub
    Public Sub affichemsg(message As String, titre As String)
        Dim fen As New System.Windows.Forms.Form
        Dim texte As New Label
        fen.Controls.Add(texte)
        texte.Dock = DockStyle.Fill
        fen.Text = titre
        texte.Text = message
        fen.Height = 60
        ' The width grows by 5 pixels per character plus a 20-pixel margin, so a 40-character
        ' message gives a 220-pixel window.
        fen.Width = texte.Text.Length * 5 + 20
        fen.Show()
    End Sub
    Public Overrides Sub LicenceRecognized()
        plancheGalton.Text = "BRIRENEX MSP - " & licenceName
        plancheGalton.maxi = 32000
        Me.Name = licenceName
        Demo = False

        If licenceLocale = True Then
            If licenceLocaleFast = False Then
                affichemsg("Licence Locale " & daysLeft & "j " & hoursLeft & "h restantes pour vous connecter. ", "Licence Statorix")
            End If
            Fen_installation.Label_licence.Text = "Licence Locale (" & CStr(daysLeft) & " j " & CStr(hoursLeft) & " h) "
        Else
            ' A licence_left of -1 leaves the remaining-licence count out of the label.
            If licence_left = -1 Then
                Fen_installation.Label_licence.Text = "Licence reconnue " & expiration_date
            Else
                Fen_installation.Label_licence.Text = "Licence reconnue " & expiration_date & " Licences restantes :" & CStr(licence_left)
            End If
        End If

    End Sub
End Class
