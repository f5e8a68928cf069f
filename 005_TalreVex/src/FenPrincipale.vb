' The main window shows views by borrowing panels from other forms. Each top-level button handler
' clears the secondary, central and tertiary panels, then moves panels owned by another form into
' them. On load, the window shows the simulation panels and builds the shared data folder path. It
' then runs the set-up calls, switches to the parameter view, tests the licence and fills in the
' weekday names.
Imports film_production.Déclarations_générales
Public Class FenPrincipale
    Private Sub FormPrincipale_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        PanelButSecondaires.Controls.Add(Fen_simulation.PanelButSecondaires) ' on affiche le panel du formulaire  par défaut
        PanelCentral.Controls.Add(Fen_simulation_production.PanelCentral)

        ' Changing Checked raises butSimulation_CheckedChanged, which clears all three panels and
        ' hosts the simulation panels again, including the tertiary one.
        butSimulation.Checked = True

        Fen_simulation.butProduction.Checked = True
        Fen_simulation.Aff_cartes.Enabled = False
        Dim chemin As String

        chemin = Application.CommonAppDataPath
        ' InStr is 1-based and Remove keeps that many characters, so the cut keeps the backslash:
        ' a match at 5 in "C:\X\BRIRENEX MSP\1.0" gives "C:\X\BRIRENEX MSP". With no match InStr
        ' returns 0 and only the folder name is left.
        Dim nombre As Integer = InStr(chemin, "\BRIRENEX MSP")

        projet_path_data = chemin.Remove(nombre) + "BRIRENEX MSP"
        Init_PF()

        ' This simulated click switches the display to the parameter view, so that view replaces
        ' the simulation one when loading ends.
        butParametrage.PerformClick()

        Fen_paramètrage.Button1.PerformClick()

        class_Protect.testlicence()

        ' Slots 1 to 5 hold Monday to Friday; slot 0 is not filled here.
        Listjour(1) = "Lundi"
        Listjour(2) = "Mardi"
        Listjour(3) = "Mercredi"
        Listjour(4) = "Jeudi"
        Listjour(5) = "Vendredi"
        Initialisation()

    End Sub
    ''' <summary>
    ''' Only clears the central and tertiary panels, and only when Capabilité is unchecked; the
    ''' secondary button panel always stays.
    ''' </summary>
    Sub efface()
        If Fen_simulation.Capabilité.Checked = False Then
            PanelCentral.Controls.Clear()
            PanelButTertiaires.Controls.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Like the other view handlers, this one does not test Checked, so it runs every time the
    ''' state flips, on uncheck as well as on check.
    ''' </summary>
    Private Sub butSimulation_CheckedChanged(sender As Object, e As EventArgs) Handles butSimulation.CheckedChanged
        PanelCentral.Controls.Clear()
        PanelButSecondaires.Controls.Clear()
        PanelButTertiaires.Controls.Clear()
        PanelButSecondaires.Controls.Add(Fen_simulation.PanelButSecondaires)
        PanelCentral.Controls.Add(Fen_simulation_production.PanelCentral)
        PanelButTertiaires.Controls.Add(Fen_simulation_production.PanelButTertiaires)
        Fen_simulation.butProduction.Select()

    End Sub

    Private Sub butParametrage_CheckedChanged(sender As Object, e As EventArgs) Handles butParametrage.CheckedChanged
        PanelCentral.Controls.Clear()
        PanelButSecondaires.Controls.Clear()
        PanelButTertiaires.Controls.Clear()
        PanelButSecondaires.Controls.Add(Fen_paramètrage.PanelButSecondaires)
        PanelCentral.Controls.Add(Fen_paramétrage_programme.PanelCentral)
        PanelButTertiaires.Controls.Add(Fen_paramétrage_programme.PanelButTertiaires)
        Fen_paramétrage_programme.affiche_données()

        Fen_paramètrage.but_programme.Select()
    End Sub

    ''' <summary>
    ''' Only the secondary button panel is hosted, so the central and tertiary areas stay empty.
    ''' </summary>
    Private Sub butFichier_CheckedChanged(sender As Object, e As EventArgs) Handles butFichier.CheckedChanged
        PanelCentral.Controls.Clear()
        PanelButSecondaires.Controls.Clear()
        PanelButTertiaires.Controls.Clear()
        PanelButSecondaires.Controls.Add(Fen_Fichier.PanelButSecondaires)

    End Sub

    Private Sub butMiseEnSituation_CheckedChanged(sender As Object, e As EventArgs) Handles butMiseEnSituation.CheckedChanged
        PanelCentral.Controls.Clear()
        PanelButSecondaires.Controls.Clear()
        PanelButTertiaires.Controls.Clear()
        PanelButSecondaires.Controls.Add(Fen_misesES.PanelButSecondaires)
        PanelCentral.Controls.Add(Fen_misesES.PanelCentral)
        Fen_misesES.Button1.Select()
        Fen_misesES.affiche()
    End Sub
End Class
