' Settings form for the turning simulator, where each control writes straight into shared
' variables (Cm0, Cm, Norme_capa, type_evolution, SimSPC, dispersion, horlogehorsSimulation) that
' the simulation reads elsewhere. Lit_param loads four of these from the text file "Param_Tour",
' and closing the form calls ecrit_param to save them. raffraichit_affichage does the reverse and
' pushes the variables back into the controls. Init_Click resets the run, reopens
' FenSimulationProd and closes this form.
Imports CFRClient
Imports math_stat
Imports FonctionsGenerales



Partial Public Class FenParametrageSimulateur


    Dim MOT As String

    ''' <summary>
    ''' The scroll position is in tenths, so 15 gives Cm0 = 1.5, shown as "1.50". This also resets
    ''' cutting speed, tool type, feed and depth of cut to fixed values.
    ''' </summary>
    Private Sub Cmd_capa_Change(ByVal newScrollValue As Integer)
        Cm0 = newScrollValue / 10
        Cm = Cm0
        VC = 150
        TypeOutil = 1
        Avance = 25
        Prof_Passe = 1
        capa_mach.Text = Format(Cm0, "0.00")
    End Sub

    ''' <summary>
    ''' Clears the production count and the min/max limits, then locks the capability and measure
    ''' buttons on the production form.
    ''' </summary>
    Private Sub Command1_Click()
        Total_prod = 0

        Hmax_diam = 0
        Hmin_Diam = 0
        Hmax_Long = 0
        Hmin_Long = 0
        Hmax_Conc = 0
        FenSimulationProd.Capa.Enabled = False
        FenSimulationProd.Mesure.Enabled = False
    End Sub

    ''' <summary>
    ''' The mapping runs in reverse: disp1 gives the widest value (3) and disp3 gives 1.
    ''' </summary>
    Private Sub disp1_Click(ByRef Index As Short, ByRef Value As Short)
        dispersion = 3
    End Sub

    Private Sub disp2_Click(ByRef Index As Short, ByRef Value As Short)
        dispersion = 2
    End Sub

    Private Sub disp3_Click(ByRef Index As Short, ByRef Value As Short)
        dispersion = 1
    End Sub

    ''' <summary>
    ''' Values are read in a fixed order that must match the file layout. Any error jumps to the
    ''' label, so fields read before the failure keep their new values and the rest keep their old
    ''' ones.
    ''' </summary>
    Sub Lit_param()
        On Error GoTo lecture_pa
        FileOpen(1, "Param_Tour", OpenMode.Input)
        Input(1, Norme_capa)
        Input(1, Cm0)
        Cm = Cm0
        Input(1, type_evolution)
        Input(1, SimSPC)
' Both success and error reach this label, so the file is always closed.
lecture_pa:
        FileClose(1)
    End Sub
    '-------------------------------------------------------------------------------------------
    Private Sub parametresGene_Closed(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Closed

        'Sauvegarde des param machines dans le fichier texte "Param_Tour"
        '------------------------------------------
        ecrit_param()
    End Sub

    ''' <summary>
    ''' Sets the same evolution type as Prod3 but leaves capa_choix unchanged.
    ''' </summary>
    Private Sub GroupPush3D3_Click(ByRef Value As Short)
        type_evolution = 3
    End Sub

    Private Sub Init_Click()
        Call Initialisation()
        FenSimulationProd.Close()

        FenSimulationProd.Visible = True

        ' With a production count of 0, the "0000" format shows "0000".
        FenSimulationProd.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationProd.TextBox_Euro.Text = "0 €"
        FenSimulationProd.NumericUpDownProdQte.Text = 30
        FenSimulationProd.Capa.Enabled = False
        FenSimulationProd.Mesure.Enabled = False
        Me.Close()
    End Sub

    Private Sub Option1_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Option1.CheckedChanged
        If eventSender.Checked Then
            Norme_capa = 2
            ICm.Text = "Cp"
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Option2.CheckedChanged
        If eventSender.Checked Then
            Norme_capa = 1
            ICm.Text = "Cm"
        End If
    End Sub

    ''' <summary>
    ''' Only evolution type 1 disables capa_choix. Types 2 and 3 enable it.
    ''' </summary>
    Private Sub prod1_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Prod1.CheckedChanged
        If eventSender.Checked Then
            type_evolution = 1
            capa_choix.Enabled = False
        End If
    End Sub

    Private Sub Prod2_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Prod2.CheckedChanged
        If eventSender.Checked Then
            type_evolution = 2
            capa_choix.Enabled = True
        End If
    End Sub

    Private Sub Prod3_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Prod3.CheckedChanged
        If eventSender.Checked Then
            type_evolution = 3
            capa_choix.Enabled = True
        End If
    End Sub

    Private Sub TypeCR_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles TypeCR.CheckedChanged
        If eventSender.Checked Then
            SimSPC = 2
            ' In this mode the noise around the nominal 10 and 15 is smaller than in SPC mode
            ' (0.007 against 0.01 and 0.01 against 0.015).
            diamval = 10 + gauss(0.007)
            Longval = 15 + gauss(0.01)
            Me.TypeSPC.Checked = False
            Me.TypeCR.Checked = True
        End If
    End Sub

    Private Sub typeSPC_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles TypeSPC.CheckedChanged
        If eventSender.Checked Then
            SimSPC = 1
            diamval = 10 + gauss(0.01)
            Longval = 15 + gauss(0.015)
        End If
    End Sub

    ''' <summary>
    ''' Acts only on EndScroll, so Cm0 changes only when the thumb is released.
    ''' </summary>
    Private Sub Cmd_capa_Scroll(ByVal eventSender As Object, ByVal eventArgs As ScrollEventArgs) Handles Cmd_capa.Scroll
        Select Case eventArgs.Type
            Case ScrollEventType.EndScroll
                Cmd_capa_Change(eventArgs.NewValue)

        End Select
    End Sub

    '*****************************************************************************************************
    ' FONCTION : maj des caractéristiques à partir des variables
    '*****************************************************************************************************
    Public Sub raffraichit_affichage()
        capa_mach.Text = Format(Cm0, "0.00")
        ' This reverses the scroll mapping, so 1.5 becomes position 15.
        Cmd_capa.Value = Cm0 * 10
        ' Any value other than 1 is shown as Cp.
        If Norme_capa = 1 Then
            ICm.Text = "Cm"
            Option2.Checked = True
        Else
            ICm.Text = "Cp"
            Option1.Checked = True
        End If
        ' A type_evolution outside 1–3 leaves the radio buttons as they are.
        If (type_evolution = 3) Then
            Prod3.Checked = True
        End If
        If (type_evolution = 2) Then
            Prod2.Checked = True
        End If
        If (type_evolution = 1) Then
            Prod1.Checked = True
        End If
        ' Changing these boxes can fire their CheckedChanged handlers, which draw new random
        ' diamval and Longval.
        If (SimSPC = 1) Then
            TypeSPC.Checked = True
            TypeCR.Checked = False
        Else
            TypeCR.Checked = True
            TypeSPC.Checked = False
        End If
        ' The clock switch shows whether time runs outside the simulation (True at start).
        FancyStyleToggleSwitch.Checked = horlogehorsSimulation
    End Sub

    Private Sub FancyStyleToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles FancyStyleToggleSwitch.CheckedChanged
        ' Copies the switch state back into the shared clock flag.
        horlogehorsSimulation = FancyStyleToggleSwitch.Checked

    End Sub
End Class
