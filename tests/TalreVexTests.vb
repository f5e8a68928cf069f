Imports System.Reflection
Imports TalreVex

''' <summary>
''' 005 TalreVex (BRIRENEX MSP) driven through its own forms, as a user would. Each test starts the program afresh:
''' every default form disposed, the run's tables emptied, then the main window shown (its Load checks the licence
''' and initialises). The timers' ticks are given one after another (Timer.OnTick) instead of being waited for.
''' </summary>
Public Class TalreVexTests
    Implements IDisposable

    Private Shared ReadOnly Fen As TalreVex.My.MyProject.MyForms = TalreVex.My.MyProject.Forms
    Private ReadOnly principale As FenPrincipale
    Private ReadOnly minuteries As New List(Of Timer)

    Public Sub New()
        For Each p As PropertyInfo In GetType(TalreVex.My.MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Fen, Nothing)
        Next
        Tab_val = Nothing : Tab_regl = Nothing : productionfaites = False : Nb_ds_ech = 0 : dir_sauvegarde = ""
        ' Mono's file dialog opens on the Desktop when the folder it last used is gone, and where there is no
        ' Desktop either it stops on a notice at each Open: give it a Desktop that exists.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", IO.Path.GetTempPath())
        ' Bain1.rtf and Bain2.rtf are read from the current directory: the program's folder.
        Environment.CurrentDirectory = IO.Path.GetDirectoryName(New Uri(GetType(FenPrincipale).Assembly.CodeBase).LocalPath)
        principale = Fen.FenPrincipale
        principale.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each t As Timer In minuteries
            t.Dispose()
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Assembly Is GetType(FenPrincipale).Assembly OrElse f.Text.StartsWith("Statistiques pour") Then f.Close()
        Next
        Application.DoEvents()
    End Sub

    Private Shared Sub Tic(horloge As Timer, n As Integer)
        Dim onTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For i As Integer = 1 To n
            onTick.Invoke(horloge, New Object() {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>"Production": one day's run, 31 ticks of Horloge.</summary>
    Private Shared Sub Journee()
        Fen.Fen_simulation_production.Production.PerformClick()
        Tic(Fen.Fen_simulation_production.Horloge, 31)
    End Sub

    ''' <summary>"Contrôle PH": the operator's walk, Horloge2 from t = 1 to 8.</summary>
    Private Shared Sub ControlePH()
        Fen.Fen_simulation_production.Controle.PerformClick()
        Tic(Fen.Fen_simulation_production.Horloge2, 7)
    End Sub

    ''' <summary>A day's run, n pH checks, then in Mesures pièces k samples of 2 parts.</summary>
    Private Shared Sub JourneeControlesEchantillons(n As Integer, k As Integer)
        Journee()
        For i As Integer = 1 To n
            ControlePH()
        Next
        Fen.Fen_simulation.Mesure.Checked = True
        Dim m = Fen.Fen_simulation_mesure
        For i As Integer = 1 To k
            m.Mesures.PerformClick()
            m.Mesures.PerformClick()
            m.Nouv_ech.PerformClick()
        Next
    End Sub

    ''' <summary>Paramétrage › Cartes de contrôle: show or hide the charts, λ and the sample size.</summary>
    Private Sub Cartes(voir As Boolean, lambda As Decimal, taille As Decimal)
        principale.butParametrage.Checked = True
        Fen.Fen_paramètrage.But_cartes.PerformClick()
        Dim p = Fen.Fen_paramétrage_cartes
        If voir Then p.Voir.Checked = True Else p.Masquer.Checked = True
        p.NumericUpDownLambda.Value = lambda
        p.NumericUpDownTaille.Value = taille
    End Sub

    Private Function Affiche(panneau As Control) As Boolean
        Return principale.PanelCentral.Controls.Contains(panneau)
    End Function

    ''' <summary>Closes each message box that opens (the program's MsgBox) and keeps its title.</summary>
    Private Function FermeMessages() As List(Of String)
        Dim vus As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        minuteries.Add(t)
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then vus.Add(f.Text) : f.Close()
                               Next
                           End Sub
        t.Start()
        Return vus
    End Function

    ''' <summary>Answers the next file dialog with this path: Mono's dialog, its file name box and Open/Save button.</summary>
    Private Sub RepondDialogue(dlg As FileDialog, chemin As String)
        Dim champ = Function(nom As String) GetType(FileDialog).GetField(nom, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg)
        Dim t As New Timer With {.Interval = 100}
        minuteries.Add(t)
        AddHandler t.Tick, Sub()
                               Dim nom = DirectCast(champ("fileNameComboBox"), ComboBox)
                               If Not nom.Visible Then Return
                               t.Stop()
                               nom.Text = chemin
                               DirectCast(champ("openSaveButton"), Button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub Licence_refusee_le_programme_tourne_en_demonstration()
        Dim install = Fen.Fen_installation
        Assert.Equal("BRIRENEX MSP - Version Démonstration", principale.Text)
        Assert.True(Affiche(install.Panel1))
        Assert.StartsWith("Licence non reconnue", install.Label_licence.Text)
        install.UserTxtBox.Text = "client"
        install.PwdTxtBox.Text = "secret"
        install.Button_new.PerformClick()
        Assert.True(Demo)
        Assert.Equal("BRIRENEX MSP - Version Démonstration", principale.Text)
    End Sub

    <Fact>
    Public Sub Production_fabrique_le_quota_du_jour()
        principale.butSimulation.Checked = True
        Dim prod = Fen.Fen_simulation_production
        Dim quota As Integer = List_Prod(1)
        Journee()
        Assert.Equal(quota, CInt(Total_prod))
        Assert.Equal(quota, Tab_val.Length)
        ' Depth 7.2 − 1.5 (pH1 − 4.5) − 1.5 (pH2 − 6) ± 0.25, to a tenth: about 7.16 on day 1.
        Assert.All(Tab_val, Sub(v) Assert.Equal(Math.Round(v, 1), v, 9))
        Assert.InRange(Tab_val.Average(), 6.9, 7.4)
        Assert.Equal(Format(quota * 0.6, "0") & " €", prod.aff_cout.Text)
        Assert.Equal(quota.ToString(), prod.Aff_pt.Text)
        Assert.Equal(List_Prod(2).ToString(), prod.Aff_pj.Text)
        ' Tuesday the 2nd, day 2 (the day of the month stayed at 01).
        Assert.Equal("Mardi 02  (02)", prod.Affdate.Text)
        Assert.True(prod.Production.Enabled)
        Assert.True(Fen.Fen_simulation.Mesure.Enabled)
    End Sub

    <Fact>
    Public Sub Controle_PH_trace_les_cartes_EWMA()
        Cartes(True, 0.2D, 5D)
        principale.butSimulation.Checked = True
        ControlePH()
        Assert.Equal(Format(Ph1, "0.00"), Fen.Fen_simulation_production.Aff_ph1.Text)
        Assert.Equal(10.0, CDbl(Cout))
        ' M1 = (1 − λ) 4.5 + λ pH1 with λ = 0.2; the moving range starts at the second check.
        Assert.Equal(0.8 * 4.5 + 0.2 * Ph1, CarteEWMA(1).M(1), 9)
        ControlePH()
        Assert.Equal(0.8 * CarteEWMA(2).M(1) + 0.2 * CarteEWMA(2).X(2), CarteEWMA(2).M(2), 9)
        Assert.Equal(Math.Abs(CarteEWMA(2).X(2) - CarteEWMA(2).X(1)), CarteEWMA(2).R(2), 9)
        Fen.Fen_simulation.Aff_cartes.Checked = True
        Dim ewma = Fen.Fen_simulation_carte_EWMA
        Assert.True(Affiche(ewma.PanelCentral))
        ewma.Image.Refresh()
        Assert.Equal(Format(CarteEWMA(1).X(2), "0.00"), ewma.Don1(1, 2).Value)
        Assert.Equal(Format(CarteEWMA(1).M(2), "0.00"), ewma.Don1(3, 2).Value)
    End Sub

    <Fact>
    Public Sub Validation_du_reglage_corrige_le_bain_et_le_note()
        principale.butSimulation.Checked = True
        Dim prod = Fen.Fen_simulation_production
        Journee()
        ControlePH()
        Dim cout0 As Double = CDbl(Cout)
        prod.Cmd_bain1.Value = 0.1D
        prod.OK_regl.PerformClick()
        Assert.Equal(4.6, Ph1init, 9)
        Assert.Equal(6.0, ph2init, 9)
        Assert.Equal(0D, prod.Cmd_bain1.Value)
        Assert.Equal(cout0 + 20, CDbl(Cout), 9)
        Assert.Equal("R1", Tab_regl(CInt(Total_prod)))
        ' The next pH check restarts bath 1's EWMA from the target (λ = 0.15), with no moving range across it.
        ControlePH()
        Assert.Equal("R1", CarteEWMA(1).Intervention(2))
        Assert.Equal(0.85 * 4.5 + 0.15 * Ph1, CarteEWMA(1).M(2), 9)
        Assert.Equal(0.0, CarteEWMA(1).R(2))
        Assert.Equal(0.85 * CarteEWMA(2).M(1) + 0.15 * PH2, CarteEWMA(2).M(2), 9)
    End Sub

    <Fact>
    Public Sub Mesures_remplit_l_echantillon_puis_Poubelle_et_nouvel_echantillon()
        Cartes(True, 0.15D, 3D)
        principale.butSimulation.Checked = True
        Journee()
        Dim n As Integer = CInt(Total_prod), cout0 As Double = CDbl(Cout)
        Fen.Fen_simulation.Mesure.Checked = True
        Dim m = Fen.Fen_simulation_mesure
        Assert.Equal(CDec(n), m.NumMesure.Value)
        Tab_val(n - 4) = Tab_val(n - 3) + 1
        For k As Integer = 0 To 2
            m.Mesures.PerformClick()
            Assert.Equal(Format(Tab_val(n - 1 - k), "0.0"), m.Prof_text.Text)
            ' Deviation from the target 7.
            Assert.Equal(Format(Tab_val(n - 1 - k) - 7, "0.0"), m.ecart_text.Text)
        Next
        Assert.Equal(cout0 + 18, CDbl(Cout), 9)
        ' A repaint, once the selector has moved on to the next piece, keeps the mark at the depth shown.
        Dim image As New Bitmap(m.PictureBox1.Width, m.PictureBox1.Height)
        m.PictureBox1.DrawToBitmap(image, m.PictureBox1.ClientRectangle)
        Dim x1 As Integer = (80 + (Tab_val(n - 3) - 7) * 10) * image.Width / 130
        Assert.Equal(Color.Purple.ToArgb(), image.GetPixel(x1, 10).ToArgb())
        ' The sample of 3 is full: it goes to the Shewhart table with the number of its last part.
        Assert.Equal(1, nb_echant)
        Assert.Equal({Tab_val(n - 1), Tab_val(n - 2), Tab_val(n - 3), n - 2},
                     {Tab_carte(1, 1, 1), Tab_carte(1, 2, 1), Tab_carte(1, 3, 1), Tab_carte(1, 7, 1)})
        Assert.True(m.Nouv_ech.Visible)
        ' Poubelle throws the part shown (n − 2) away: the later parts move down one place.
        Dim apres As Double = Tab_val(n - 2)
        m.Poubelle.PerformClick()
        Assert.Equal(n - 1, CInt(Total_prod))
        Assert.Equal(apres, Tab_val(n - 3))
        ' It only shows the piece selected: no reading, no cost, and the selector stays.
        Assert.Equal(CDec(n - 3), m.NumMesure.Value)
        Assert.Equal(Format(Tab_val(n - 4), "0.0"), m.Prof_text.Text)
        Assert.Equal(3, Nb_ds_ech)
        Assert.Equal(cout0 + 18, CDbl(Cout), 9)
        m.Nouv_ech.PerformClick()
        Assert.Equal(0, Nb_ds_ech)
        Assert.False(m.Nouv_ech.Visible)
        ' Every piece thrown away: the panel repaints and Mesure measures nothing, without an error.
        While Total_prod > 0
            m.Poubelle.PerformClick()
        End While
        m.PictureBox1.DrawToBitmap(image, m.PictureBox1.ClientRectangle)
        m.Mesures.PerformClick()
        Assert.Equal(0D, m.NumMesure.Value)
    End Sub

    <Fact>
    Public Sub Carte_Shewhart_montre_moyenne_et_etendue_des_echantillons()
        Cartes(True, 0.15D, 2D)
        principale.butSimulation.Checked = True
        Journee()
        Fen.Fen_simulation.Mesure.Checked = True
        Dim m = Fen.Fen_simulation_mesure
        m.Mesures.PerformClick()
        m.Mesures.PerformClick()
        Fen.Fen_simulation.Aff_cartes.Checked = True
        Dim sh = Fen.Fen_simulation_cartes_Shewhart
        sh.Carte_XR.Checked = True
        Assert.True(Affiche(sh.PanelCentral))
        sh.Image.Refresh()
        Dim a As Double = Tab_carte(1, 1, 1), b As Double = Tab_carte(1, 2, 1)
        Assert.Equal(Format(a, "0.0"), sh.Don(1, 1).Value)
        Assert.Equal(Format((a + b) / 2, "0.00"), sh.Don(7, 1).Value)
        Assert.Equal(Format(Math.Abs(a - b), "0.00"), sh.Don(8, 1).Value)
    End Sub

    <Fact>
    Public Sub Capabilite_ouvre_la_synthese_de_la_profondeur()
        principale.butSimulation.Checked = True
        Journee()
        Fen.Fen_simulation.Capabilité.Checked = True
        Dim fenetre = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Statistiques pour l'épaisseur de traitement")
        Dim capa = fenetre.Controls.OfType(Of Synth_capa2014.Synth_capa)().Single()
        Assert.Equal(CInt(Total_prod), capa.don.Tableau.Count)
        Assert.Equal({5.0, 9.0}, {capa.don.LSI, capa.don.LSS})
        Assert.Equal("Epaisseur", capa.don.Titre)
        Assert.Equal(Tab_val.Average(), CDbl(capa.RetrieveData()("average")), 0.0001)
        ' Inertia about the target 7 (it was measured about 0): √(s² + (mean − 7)²).
        Dim m As Double = Tab_val.Average(), s2 As Double = Tab_val.Sum(Function(v) (v - m) ^ 2) / (Tab_val.Length - 1)
        Assert.Equal(Math.Sqrt(s2 + (m - 7) ^ 2), CDbl(capa.RetrieveData()("inertia")), 0.0001)
    End Sub

    <Fact>
    Public Sub Film_production_recoit_la_production_et_les_reglages()
        principale.butSimulation.Checked = True
        Dim prod = Fen.Fen_simulation_production
        Journee()
        prod.Cmd_bain2.Value = 0.05D
        prod.OK_regl.PerformClick()
        Journee()
        Fen.Fen_simulation.aff_film.Checked = True
        Dim film = Fen.Fen_simulation_film.Film_production1
        Assert.True(Affiche(Fen.Fen_simulation_film.PanelCentral))
        Assert.Same(Tab_val, film.Valeurs)
        Assert.Equal(CInt(Total_prod), film.Valeurs.Length)
        Assert.Equal("R2", film.journal(List_Prod(1)))
        Assert.Equal({7.0, 5.0, 9.0}, {film.cible, film.mini, film.maxi})
    End Sub

    <Fact>
    Public Sub Parametrage_des_cartes_regle_lambda_taille_et_affichage()
        ' The page lends its panel and is never shown, so its Load never ran: λ and the size were not kept.
        Cartes(True, 0.2D, 3D)
        Assert.Equal(0.2, Lambda, 9)
        Assert.Equal(3, Taille_ech)
        Assert.Equal(0, Masque_carte)
        Assert.True(Fen.Fen_simulation.Aff_cartes.Enabled)
        Cartes(False, 0.2D, 3D)
        Assert.Equal(-1, Masque_carte)
        Assert.False(Fen.Fen_simulation.Aff_cartes.Enabled)
    End Sub

    <Fact>
    Public Sub Programme_de_production_modifie_enregistre_et_ouvre_un_tts()
        Dim prog = Fen.Fen_paramétrage_programme
        Fen.Fen_paramètrage.but_programme.PerformClick()
        ' The grid shows the drawn quotas from the start (it showed zeros: it was filled before Init_PF).
        Assert.Equal(List_Prod(1), CInt(prog.grid1(1, 0).Value))
        Assert.NotEqual(0, List_Prod(1))
        prog.grid1.CurrentCell = prog.grid1(1, 3)
        prog.grid1.BeginEdit(True)
        prog.grid1.EditingControl.Text = "300"
        prog.grid1.EndEdit()
        Assert.Equal(300, List_Prod(4))

        Dim fichier As String = IO.Path.Combine(IO.Path.GetTempPath(), "talrevex_programme.tts")
        IO.File.Delete(fichier)
        RepondDialogue(prog.SaveFileDialog1, fichier)
        prog.But_enregistrer.PerformClick()
        Dim lignes() As String = IO.File.ReadAllLines(fichier)
        Assert.Equal(101, lignes.Length)
        Assert.Equal({"99", "0", List_Prod(1).ToString(), "300"}, {lignes(0), lignes(1), lignes(2), lignes(5)})

        lignes(6) = "111"
        IO.File.WriteAllLines(fichier, lignes)
        RepondDialogue(prog.OpenFileDialog1, fichier)
        prog.But_ouvrir.PerformClick()
        Assert.Equal(111, List_Prod(5))
        Assert.Equal(111, CInt(prog.grid1(1, 4).Value))

        ' A programme of more days than the table holds is read whole; a file cut short is reported and closed again.
        IO.File.WriteAllLines(fichier, {"120"}.Concat(Enumerable.Repeat("200", 121)))
        RepondDialogue(prog.OpenFileDialog1, fichier)
        prog.But_ouvrir.PerformClick()
        Assert.Equal(200, List_Prod(120))
        ReDim Preserve List_Prod(99)
        IO.File.WriteAllLines(fichier, {"99", "0"})
        RepondDialogue(prog.OpenFileDialog1, fichier)
        Dim messages = FermeMessages()
        prog.But_ouvrir.PerformClick()
        Assert.Single(messages)
        IO.File.Delete(fichier)
        RepondDialogue(prog.SaveFileDialog1, fichier)
        prog.But_enregistrer.PerformClick()
        Assert.Equal(101, IO.File.ReadAllLines(fichier).Length)
    End Sub

    <Fact>
    Public Sub Mise_en_situation_montre_les_deux_textes()
        principale.butMiseEnSituation.Checked = True
        Assert.Contains("Présentation générale", Fen.Fen_misesES.Texte.Text)
        Fen.Fen_misesES.Button2.PerformClick()
        Assert.Contains("Votre mission", Fen.Fen_misesES.Texte.Text)
    End Sub

    <Fact>
    Public Sub Initialisations_generale_et_statistiques()
        principale.butSimulation.Checked = True
        Journee()
        principale.butFichier.Checked = True
        Fen.Fen_Fichier.But_init_stat.PerformClick()
        Assert.Equal({0.0, 0.0}, {Total_prod, CDbl(Cout)})
        Assert.True(Affiche(Fen.Fen_fichier_initS.PanelCentral))
        Assert.Equal("Initialisation statistiques réalisée", Fen.Fen_fichier_initS.Label1.Text)
        Assert.False(Fen.Fen_simulation.Mesure.Enabled)

        ' General: everything back to day 1, and what read the cleared run is disabled (it threw on Nothing).
        Fen.Fen_Fichier.But_init_géné.PerformClick()
        Assert.True(Affiche(Fen.fen_fichier_initG.PanelCentral))
        Assert.Null(Tab_val)
        Assert.Equal(1, Nb_Jour)
        Assert.Equal(List_Prod(1), CInt(Prod_Jour))
        Assert.False(Fen.Fen_simulation.Capabilité.Enabled)
        Assert.False(Fen.Fen_simulation.aff_film.Enabled)
        Assert.False(Fen.Fen_simulation_production.OK_regl.Enabled)
    End Sub

    <Fact>
    Public Sub A_propos_montre_la_page()
        principale.butFichier.Checked = True
        Fen.Fen_Fichier.Button1.PerformClick()
        Assert.True(Affiche(Fen.Fen_Fichier_Apropos.PanelCentral))
    End Sub

    <Fact>
    Public Sub Quitter_ferme_le_programme()
        principale.butFichier.Checked = True
        Fen.Fen_Fichier.But_quitter.PerformClick()
        Assert.True(principale.IsDisposed)
    End Sub

    <Fact>
    Public Sub Demonstration_limitee_a_5_jours_meme_apres_un_controle_PH()
        principale.butSimulation.Checked = True
        Dim prod = Fen.Fen_simulation_production
        Dim messages As List(Of String) = FermeMessages()
        For jour As Integer = 1 To 4
            Journee()
            Assert.True(prod.Production.Enabled)
        Next
        Journee()
        Assert.Equal({"Mode démonstration"}, messages)
        Assert.False(prod.Production.Enabled)
        ' The end of a pH check gave the button back.
        ControlePH()
        Assert.False(prod.Production.Enabled)
        Assert.True(prod.Controle.Enabled)
    End Sub

    <Fact>
    Public Sub Jour_99_arrete_la_production_sans_planter()
        principale.butSimulation.Checked = True
        Nb_Jour = 99
        Prod_Jour = List_Prod(99)
        Journee()
        ' The next day's quota was read from List_Prod(100), past the programme's end.
        Assert.Equal(100, Nb_Jour)
        Assert.Equal(0, Prod_Jour)
        Assert.False(Fen.Fen_simulation_production.Production.Enabled)
    End Sub

    <Fact>
    Public Sub Mesurer_la_piece_1_ne_leve_plus()
        principale.butSimulation.Checked = True
        Journee()
        Fen.Fen_simulation.Mesure.Checked = True
        Dim m = Fen.Fen_simulation_mesure
        m.NumMesure.Value = 1
        m.Mesures.PerformClick()
        Assert.Equal(Format(Tab_val(0), "0.0"), m.Prof_text.Text)
        Assert.Equal(1D, m.NumMesure.Value)
    End Sub

    <Fact>
    Public Sub Shewhart_defile_sur_ses_echantillons_apres_la_vue_EWMA()
        ' The charts opened once while empty, then 30 pH checks and 18 samples of 2: the EWMA view moved the
        ' shared cursor to 14, and the Shewhart scrollbar was sized only by an Activated that never runs.
        Cartes(True, 0.15D, 2D)
        principale.butSimulation.Checked = True
        Fen.Fen_simulation.Aff_cartes.Checked = True
        Fen.Fen_simulation.butProduction.Checked = True
        JourneeControlesEchantillons(30, 18)
        Assert.Equal(18, nb_echant)
        Fen.Fen_simulation.Aff_cartes.Checked = True
        Fen.Fen_simulation_carte_EWMA.Image.Refresh()
        Dim sh = Fen.Fen_simulation_cartes_Shewhart
        sh.Carte_XR.Checked = True
        sh.Image.Refresh()
        ' The last 17 samples: 2 to 18.
        Assert.Equal(2, sh.Defil.Maximum)
        Assert.Equal(2, sh.Defil.Value)
        Assert.Equal(Format(Tab_carte(2, 7, 1), "000"), sh.Don(0, 1).Value)
        Assert.Equal(Format(Tab_carte(18, 7, 1), "000"), sh.Don(0, 17).Value)
    End Sub

    <Fact>
    Public Sub Shewhart_puis_EWMA_puis_Shewhart_apres_20_controles_PH()
        ' Unchecking Carte Shewhart ran its handler too: its image then painted after the EWMA view had set the
        ' shared cursor to 4, past its scrollbar's maximum of 1, and the program ended.
        Cartes(True, 0.15D, 2D)
        principale.butSimulation.Checked = True
        JourneeControlesEchantillons(20, 3)
        Fen.Fen_simulation.Aff_cartes.Checked = True
        Dim sh = Fen.Fen_simulation_cartes_Shewhart, ewma = Fen.Fen_simulation_carte_EWMA
        sh.Carte_XR.Checked = True
        Application.DoEvents()
        sh.Carte_EW.Checked = True
        Application.DoEvents()
        Assert.True(Affiche(ewma.PanelCentral))
        Assert.Equal(4, ewma.Defil.Value)
        sh.Carte_XR.Checked = True
        Application.DoEvents()
        Assert.True(Affiche(sh.PanelCentral))
        Assert.Equal(1, sh.Defil.Value)
        Assert.Equal(Format(Tab_carte(3, 7, 1), "000"), sh.Don(0, 3).Value)
        ' Capabilité opens its own window; leaving the charts put the EWMA panel (and its cursor) under the Shewhart one.
        Fen.Fen_simulation.Capabilité.Checked = True
        Assert.False(Affiche(ewma.PanelCentral))
        ' Capabilité stays checked and efface then clears nothing: each chart button still shows its chart alone.
        sh.Carte_EW.Checked = True
        Application.DoEvents()
        Assert.Equal({True, False}, {Affiche(ewma.PanelCentral), Affiche(sh.PanelCentral)})
        sh.Carte_XR.Checked = True
        Application.DoEvents()
        Assert.Equal({False, True}, {Affiche(ewma.PanelCentral), Affiche(sh.PanelCentral)})
        ' Back to the charts (EWMA first): Carte Shewhart had stayed checked, so a click on it did nothing.
        Fen.Fen_simulation.Aff_cartes.Checked = True
        sh.Carte_XR.Checked = True
        Assert.True(Affiche(sh.PanelCentral))
    End Sub

End Class
