''' <summary>
''' Drives the main window's navigation between sections. When a top-level toggle button is checked,
''' efface empties the central and tertiary panels, and the button strip and panels of another form
''' are then moved into this window's three host panels. The target form's sub-buttons are cleared
''' first and a default one is checked again, so each section opens on the same sub-view. At load
''' the window sets shared paths and parameters, then opens the Paramétrage section by simulating a
''' click. Resizing switches the hosted panels between a large and a small layout around a width
''' threshold fixed at load, and refits the CommandCmc grid while that view is active.
''' </summary>
Public Class FenPrincipale
    Private Sub butSimulation_CheckedChanged(sender As Object, e As EventArgs) Handles butSimulation.CheckedChanged
        ' Every sub-button is unchecked before the Checked test. On uncheck the section is left
        ' with none selected. On check the default one goes from False to True, so it raises its
        ' CheckedChanged event even if it was the one selected last time.
        FenSimulation.butProduction.Checked = False
        FenSimulation.Mesure.Checked = False
        FenSimulation.Capa.Checked = False
        FenSimulation.CommandCmc.Checked = False
        If butSimulation.Checked = True Then
            ' efface empties the central and tertiary hosts before the new section's panels are
            ' added; without it the previous section's panels would stay next to the new ones.
            efface()
            FenSimulation.butProduction.Checked = True
            ' The secondary host is cleared here rather than in efface, so each handler replaces
            ' the button strip itself. Adding a control that already has a parent moves it out of
            ' that parent, so the strip and panels stay in this window until another section takes
            ' them.
            PanelButSecondaires.Controls.Clear()
            PanelButSecondaires.Controls.Add(FenSimulation.TLPButSecondaires)
            ' The central and tertiary panels come from FenSimulationProd, while FenSimulation
            ' supplies only the button strip.
            PanelCentral.Controls.Add(FenSimulationProd.PanelCentral)
            PanelButTertiaires.Controls.Add(FenSimulationProd.PanelButTertiaires)
        End If
    End Sub
    Private Sub butParametrage_CheckedChanged(sender As Object, e As EventArgs) Handles butParametrage.CheckedChanged
        FenParametrage.butCarteControle.Checked = False
        FenParametrage.butConditions.Checked = False
        FenParametrage.butSimulateur.Checked = False

        If butParametrage.Checked = True Then
            efface()
            FenParametrage.butCarteControle.Checked = True
            PanelButSecondaires.Controls.Clear()
            PanelButSecondaires.Controls.Add(FenParametrage.TLPButSecondaires)
            PanelCentral.Controls.Add(FenParametrage.PanelCentral)
            ' The tertiary buttons come from FenParametrageCarte, matching the butCarteControle
            ' sub-view checked above; init_param_cartes runs only after all three panels are in
            ' place.
            PanelButTertiaires.Controls.Add(FenParametrageCarte.PanelButTertiaires)
            FenParametrageCarte.init_param_cartes()
        End If
    End Sub
    Private Sub butMiseEnSituation_CheckedChanged(sender As Object, e As EventArgs) Handles butMiseEnSituation.CheckedChanged
        FenMES.butPresentation.Checked = False
        FenMES.butDescription.Checked = False
        FenMES.butMission.Checked = False
        If butMiseEnSituation.Checked = True Then
            efface()
            ' butDescription, not butPresentation, is the sub-view selected when this section
            ' opens.
            FenMES.butDescription.Checked = True
            PanelButSecondaires.Controls.Clear()
            PanelButSecondaires.Controls.Add(FenMES.TLPButSecondaires)
            PanelCentral.Controls.Add(FenMES.PanelCentral)
            PanelButTertiaires.Controls.Add(FenMES.PanelButTertiaires)
        End If
    End Sub
    Private Sub butFichier_CheckedChanged(sender As Object, e As EventArgs) Handles butFichier.CheckedChanged
        ' FenFichier has no sub-buttons to reset, so this handler does nothing when the button is
        ' unchecked.
        If butFichier.Checked = True Then
            efface()
            PanelButSecondaires.Controls.Clear()
            PanelButSecondaires.Controls.Add(FenFichier.TLPButSecondaires)
            PanelCentral.Controls.Add(FenFichier.PanelCentral)
            PanelButTertiaires.Controls.Add(FenFichier.PanelButTertiaires)
        End If
    End Sub
    ''' <summary>
    ''' Leaves PanelButSecondaires untouched; the section handlers clear it themselves when they
    ''' replace the button strip.
    ''' </summary>
    Public Sub efface()
        PanelCentral.Controls.Clear()
        PanelButTertiaires.Controls.Clear()
    End Sub

    Private Sub FenPrincipale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FenSimulationProd.PictureBox1.Visible = True

        ' The threshold is fixed from the width at load: a form 1200 wide gives 1600, and the
        ' resize handler uses the large layout only once the width goes past 1600.
        valRedim = Me.Size.Width + 400 ' Variable de constante source de rédimension
        dir_général = CurDir()
        dir_sauvegarde = ""

        ' These three calls run before the première test, so the test sees whatever value
        ' Lit_param leaves.
        Initialisation()
        Init_param()
        Lit_param()
        ' While première holds any value other than 1025, Init1 is reset to False and première is
        ' set to 1025.
        If première <> 1025 Then
            Init1 = False
            première = 1025
        End If

        Dim chemin As String = Application.CommonAppDataPath 'récupére chemin du DATA
        ' InStr is 1-based, so Remove(pos) keeps everything up to and including the backslash
        ' before "BRIRENEX MSP". For example, "C:\ProgramData\BRIRENEX MSP\x" gives pos 15, which keeps
        ' "C:\ProgramData\" and yields "C:\ProgramData\BRIRENEX MSP". If the text is absent, pos is 0
        ' and only "BRIRENEX MSP" remains.
        Dim pos As Integer = (InStr(chemin, "\BRIRENEX MSP")) 'recherche position de BRIRENEX
        projet_path_data = chemin.Remove(pos) + "BRIRENEX MSP" 'concatène chemin du projet avant le mot BRIRENEX et le mot BRIRENEX

        maxi = 150

        ' Opens the Paramétrage section at start-up through the same CheckedChanged handler that a
        ' user click uses, so its panels and card parameters are set up before RadioButton1 is
        ' clicked.
        butParametrage.PerformClick()

        FenParametrage.RadioButton1.PerformClick()
        ' The licence test runs last, after the start-up section is already shown.
        class_Protect.testlicence()
    End Sub
    Private Sub FenPrincipale_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.Resize
        Dim i As Integer
        ' The grid is refitted only while the CommandCmc view is selected; otherwise it keeps its
        ' last sizes until a resize happens with that view active.
        If FenSimulation.CommandCmc.Checked = True Then
            For i = 0 To 5
                ' Six columns share the panel width equally: a 600-wide panel gives 100 per
                ' column. The Double result is rounded when it is stored as an Integer width.
                FenSimulationMethode.tableau.Columns(i).Width = FenSimulationMethode.PanelCentral.Size.Width / 6
            Next
            For i = 0 To 10
                ' Eleven rows share the height left below PanelTop, divided by 11.2 rather than 11
                ' so that a fifth of a row stays free: a 600-high panel with a 40-high top gives
                ' 560 / 11.2 = 50 per row.
                FenSimulationMethode.tableau.Rows(i).Height = (FenSimulationMethode.PanelCentral.Size.Height - FenSimulationMethode.PanelTop.Height) / 11.2
            Next
            ' Cell (3, 2) gets its background colour set again after every refit of this grid.
            FenSimulationMethode.tableau(3, 2).View.BackColor = Color.LightSeaGreen
        End If

        ' The comparison is strict, so a width equal to valRedim keeps the small layout. Both
        ' branches set the same controls, so each resize switches every hosted panel fully to one
        ' layout, whichever section is currently shown.
        If Me.Size.Width > valRedim Then
            FenSimulationMesures.AffDiam.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)
            FenSimulationMesures.labEcartLargeur.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)
            FenSimulationMesures.Aff_ec_diam.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)
            FenSimulationMesures.afflong1.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)
            FenSimulationMesures.labEcartLongueur.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)
            FenSimulationMesures.Aff_ec_long.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)
            FenSimulationMesures.affconc1.Font = New Font("Microsoft Sans Serif", 15, FontStyle.Bold)

            ' Large layout: fixed sizes and 15-point fonts, not scaled to the actual window width.
            FenParametrageConditions.TableLayoutPanel_Conteneur.Size = New Size(1000, 300)
            FenParametrageConditions.TableLayoutPanel1.Size = New Size(800, 250)

            FenParametrageConditions.Label_Vitesse.Font = New Font("Microsoft Sans Serif", 15)
            FenParametrageConditions.Label_Profondeur.Font = New Font("Microsoft Sans Serif", 15)
            FenParametrageConditions.Label_Avance.Font = New Font("Microsoft Sans Serif", 15)

            FenParametrageConditions.TextBox_Vitesse.Font = New Font("Microsoft Sans Serif", 15)
            FenParametrageConditions.TextBox_Profondeur.Font = New Font("Microsoft Sans Serif", 15)
            FenParametrageConditions.TextBox_Avance.Font = New Font("Microsoft Sans Serif", 15)

            FenParametrageConditions.TextBox_Vitesse.Size = New Size(120, 25)
            FenParametrageConditions.TextBox_Profondeur.Size = New Size(120, 25)
            FenParametrageConditions.TextBox_Avance.Size = New Size(120, 25)

            FenParametrageConditions.TrackBar_Vitesse.Size = New Size(120, 50)
            FenParametrageConditions.TrackBar_Profondeur.Size = New Size(120, 50)
            FenParametrageConditions.TrackBar_Avance.Size = New Size(120, 50)

            FenParametrageConditions.Panel1.Size = New Size(150, 237)
            FenParametrageConditions.ImOutil1.Size = New Size(126, 120)
            FenParametrageConditions.Imoutil2.Size = New Size(126, 120)
            FenParametrageConditions.TrackBar_Outil.Size = New Size(110, 50)

            ' The simulator's frames and option buttons grow with their fonts, so the 15-point
            ' text fits inside them.
            FenParametrageSimulateur.capa_choix.Size = New Size(230, 180)
            FenParametrageSimulateur.capa_choix.Font = New Font("Microsoft Sans Serif", 15)
            FenParametrageSimulateur.capa_mach.Size = New Size(89, 32)
            FenParametrageSimulateur.ICm.Size = New Size(61, 31)
            FenParametrageSimulateur.Cmd_capa.Size = New Size(85, 30)
            FenParametrageSimulateur.Frame2.Size = New Size(330, 180)
            FenParametrageSimulateur.Frame2.Font = New Font("Microsoft Sans Serif", 15)

            FenParametrageSimulateur.Prod1.Size = New Size(320, 50)
            FenParametrageSimulateur.Prod2.Size = New Size(320, 50)
            FenParametrageSimulateur.Prod3.Size = New Size(320, 50)
            FenParametrageSimulateur.Frame1.Size = New Size(330, 180)
            FenParametrageSimulateur.Frame1.Font = New Font("Microsoft Sans Serif", 15)

            FenParametrageSimulateur.TypeSPC.Size = New Size(320, 50)
            FenParametrageSimulateur.TypeCR.Size = New Size(320, 50)
            FenParametrageSimulateur.Capa.Size = New Size(700, 100)
            FenParametrageSimulateur.Capa.Font = New Font("Microsoft Sans Serif", 15)

            FenParametrageSimulateur.Option1.Size = New Size(320, 50)
            FenParametrageSimulateur.Option2.Size = New Size(320, 50)
        Else
            ' Small layout: the same controls are set back to fixed, smaller sizes and 9 or
            ' 9.75-point fonts on every resize that stays at or below the threshold.
            FenSimulationMesures.AffDiam.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)
            FenSimulationMesures.labEcartLargeur.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)
            FenSimulationMesures.Aff_ec_diam.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)
            FenSimulationMesures.afflong1.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)
            FenSimulationMesures.labEcartLongueur.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)
            FenSimulationMesures.Aff_ec_long.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)
            FenSimulationMesures.affconc1.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Bold)

            FenParametrageConditions.TableLayoutPanel_Conteneur.Size = New Size(543, 236)
            FenParametrageConditions.TableLayoutPanel1.Size = New Size(427, 236)

            FenParametrageConditions.Label_Vitesse.Font = New Font("Microsoft Sans Serif", 9)
            FenParametrageConditions.Label_Profondeur.Font = New Font("Microsoft Sans Serif", 9)
            FenParametrageConditions.Label_Avance.Font = New Font("Microsoft Sans Serif", 9)

            FenParametrageConditions.TextBox_Vitesse.Font = New Font("Microsoft Sans Serif", 9)
            FenParametrageConditions.TextBox_Profondeur.Font = New Font("Microsoft Sans Serif", 9)
            FenParametrageConditions.TextBox_Avance.Font = New Font("Microsoft Sans Serif", 9)

            FenParametrageConditions.TextBox_Vitesse.Size = New Size(100, 20)
            FenParametrageConditions.TextBox_Profondeur.Size = New Size(100, 20)
            FenParametrageConditions.TextBox_Avance.Size = New Size(100, 20)

            FenParametrageConditions.TrackBar_Vitesse.Size = New Size(104, 45)
            FenParametrageConditions.TrackBar_Profondeur.Size = New Size(104, 45)
            FenParametrageConditions.TrackBar_Avance.Size = New Size(104, 45)

            FenParametrageConditions.Panel1.Size = New Size(116, 236)
            FenParametrageConditions.ImOutil1.Size = New Size(96, 90)
            FenParametrageConditions.Imoutil2.Size = New Size(96, 90)
            FenParametrageConditions.TrackBar_Outil.Size = New Size(104, 45)

            ' Restores the smaller simulator frames and buttons to match the 9-point fonts.
            FenParametrageSimulateur.capa_choix.Size = New Size(140, 105)
            FenParametrageSimulateur.capa_choix.Font = New Font("Microsoft Sans Serif", 9)
            FenParametrageSimulateur.capa_mach.Size = New Size(49, 22)
            FenParametrageSimulateur.ICm.Size = New Size(41, 21)
            FenParametrageSimulateur.Cmd_capa.Size = New Size(65, 25)
            FenParametrageSimulateur.Frame2.Size = New Size(179, 106)
            FenParametrageSimulateur.Frame2.Font = New Font("Microsoft Sans Serif", 9)

            FenParametrageSimulateur.Prod1.Size = New Size(150, 27)
            FenParametrageSimulateur.Prod2.Size = New Size(150, 27)
            FenParametrageSimulateur.Prod3.Size = New Size(150, 27)
            FenParametrageSimulateur.Frame1.Size = New Size(151, 106)
            FenParametrageSimulateur.Frame1.Font = New Font("Microsoft Sans Serif", 9)

            FenParametrageSimulateur.TypeSPC.Size = New Size(143, 36)
            FenParametrageSimulateur.TypeCR.Size = New Size(143, 36)
            FenParametrageSimulateur.Capa.Size = New Size(400, 60)
            FenParametrageSimulateur.Capa.Font = New Font("Microsoft Sans Serif", 9)

            FenParametrageSimulateur.Option1.Size = New Size(205, 17)
            FenParametrageSimulateur.Option2.Size = New Size(161, 25)
        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub
End Class
