Imports System.Drawing.Printing
Imports System.Reflection
Imports TourV2

''' <summary>
''' 008 TourV2 (BRIRENEX - Simulation de tour à CN) driven through its own forms, as a user would. Each test starts
''' the program afresh in its own folder (Param_Tour, the texts, the .sdi files): every default form disposed, then
''' the main window shown (its Load initialises, reads Param_Tour and checks the licence). Clicks go through the
''' controls' OnClick; timers' ticks are given one after another (Timer.OnTick) instead of being waited for.
''' </summary>
Public Class TourV2Tests
    Implements IDisposable

    Private Shared ReadOnly Fen As TourV2.My.MyProject.MyForms = TourV2.My.MyProject.Forms
    Private Shared ReadOnly dossier As String = IO.Path.Combine(IO.Path.GetTempPath(), "tourv2_tests")
    Private principale As FenPrincipale
    Private ReadOnly minuteries As New List(Of Timer)
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private ReadOnly repertoire As String = Environment.CurrentDirectory

    Public Sub New()
        ' The program writes and reads decimal commas.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        IO.Directory.CreateDirectory(dossier)
        ' Mono's file dialog opens on the Desktop when the folder it last used is gone, and where there is no
        ' Desktop either it stops on a notice at each Open: give it a Desktop that exists.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", dossier)
        IO.File.Delete(IO.Path.Combine(dossier, "Param_Tour"))
        For Each rtf In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.rtf")
            IO.File.Copy(rtf, IO.Path.Combine(dossier, IO.Path.GetFileName(rtf)), True)
        Next
        Demarrer()
    End Sub

    ''' <summary>Starts the program: fresh default forms, the main window shown from its folder.</summary>
    Private Sub Demarrer()
        For Each p As PropertyInfo In GetType(TourV2.My.MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Fen, Nothing)
        Next
        Environment.CurrentDirectory = dossier
        horlogehorsSimulation = True
        principale = Fen.FenPrincipale
        principale.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Quits the program: its windows closed.</summary>
    Private Sub Arreter()
        For Each t As Timer In minuteries
            t.Dispose()
        Next
        Fen.FenSimulationProd.temps_total.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Assembly Is GetType(FenPrincipale).Assembly OrElse f.Text.StartsWith("Statistiques pour") Then f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Arreter()
        Threading.Thread.CurrentThread.CurrentCulture = culture
        Environment.CurrentDirectory = repertoire
    End Sub

    ''' <summary>A user's click: the control must be enabled.</summary>
    Private Shared Sub Clic(c As Control)
        Assert.True(c.Enabled, c.Name & " est grisé")
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub Tic(horloge As Timer, Optional n As Integer = 1)
        Dim onTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For i As Integer = 1 To n
            onTick.Invoke(horloge, New Object() {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>Raises an event of a control as the user's action would (Scroll of a TrackBar, Activated of a form).</summary>
    Private Shared Sub Evenement(c As Object, methode As String, e As EventArgs)
        c.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Simulation › Production: a batch of n parts, then the animation's ticks until the buttons are back.</summary>
    Private Shared Sub Produire(n As Integer)
        Clic(Fen.FenPrincipale.butSimulation)
        Clic(Fen.FenSimulation.butProduction)
        Dim prod = Fen.FenSimulationProd
        prod.NumericUpDownProdQte.Value = n
        Clic(prod.Production)
        Tic(prod.Horloge, 15)
        Assert.True(prod.Production.Enabled)
    End Sub

    ''' <summary>Paramétrage › Carte de contrôle: the chart type shown and the sample size.</summary>
    Private Shared Sub ParametreCartes(type As String, taille As Integer)
        Clic(Fen.FenPrincipale.butParametrage)
        Clic(Fen.FenParametrage.butCarteControle)
        Dim p = Fen.FenParametrageCarte
        Clic(p.FrameType.Controls.OfType(Of RadioButton)().Single(Function(r) CStr(r.Tag) = type))
        Clic(p.Voir)
        p.NumericUpDownTaille.Value = taille
    End Sub

    ''' <summary>Simulation › Mesures, then "Mesures" until one sample is full (entering the page measures once).</summary>
    Private Shared Sub MesurerUnEchantillon()
        Clic(Fen.FenPrincipale.butSimulation)
        Clic(Fen.FenSimulation.Mesure)
        For k As Integer = 2 To Taille_ech
            Clic(Fen.FenSimulationMesures.Mesures)
        Next
    End Sub

    Private Function Affiche(panneau As Control) As Boolean
        Return principale.PanelCentral.Controls.Contains(panneau)
    End Function

    Private Shared Function Fenetre(titre As String) As Form
        Return Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Text = titre)
    End Function

    ''' <summary>Closes each modal box that opens (the program's MsgBox) and keeps its text.</summary>
    Private Function FermeMessages() As List(Of String)
        Dim vus As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        minuteries.Add(t)
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal Then vus.Add(f.Text) : f.Close()
                               Next
                           End Sub
        t.Start()
        Return vus
    End Function

    ''' <summary>Answers the next file dialog (Mono's: its file name box and Open/Save button) with this path.</summary>
    Private Sub RepondDialogue(chemin As String)
        Dim t As New Timer With {.Interval = 100}
        minuteries.Add(t)
        AddHandler t.Tick, Sub()
                               Dim dialogue = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                               If dialogue Is Nothing Then Return
                               Dim tous = Tout(dialogue)
                               Dim nom = tous.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                               If nom Is Nothing Then Return
                               t.Stop()
                               nom.Text = chemin
                               tous.OfType(Of Button)().First(Function(b) b Is dialogue.AcceptButton).PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' The page the document prints, drawn into an image: the printer is a device, and Mono's PrintDocument.Print
    ''' refuses to start without one.
    ''' </summary>
    Private Shared Function PageImprimee(document As ClassImpression) As Bitmap
        Dim page As New Bitmap(850, 1100)
        Using g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
            Dim e As New PrintPageEventArgs(g, New Rectangle(0, 0, 850, 1100), New Rectangle(0, 0, 850, 1100), New PageSettings())
            Evenement(document, "OnPrintPage", e)
            Assert.False(e.HasMorePages)
        End Using
        Return page
    End Function

    ''' <summary>
    ''' Lets the windows paint themselves on the screen, the window of c at its top left: without a window manager
    ''' each new window opens further down, and Imprimer copies what lies on the screen.
    ''' </summary>
    Private Shared Sub AfficherALEcran(c As Control)
        c.FindForm().Location = Point.Empty
        For i As Integer = 1 To 30
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Private Shared Function Tout(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each e As Control In c.Controls
            l.Add(e)
            l.AddRange(Tout(e))
        Next
        Return l
    End Function

    <Fact>
    Public Sub Demarrage_fenetre_principale_en_demonstration_limitee_a_150_pieces()
        Assert.True(principale.Visible)
        Assert.Equal("BRIRENEX MSP - Version Démonstration", principale.Text)
        ' The refused licence leaves the demo: the start page stays the licence page.
        Assert.Equal(150, CInt(maxi))
        Assert.True(Demo)
        Assert.True(Affiche(Fen.Fen_installation.Panel1))
        Assert.StartsWith("Licence non reconnue", Fen.Fen_installation.Label_licence.Text)
        Fen.Fen_installation.UserTxtBox.Text = "client"
        Fen.Fen_installation.PwdTxtBox.Text = "secret"
        Clic(Fen.Fen_installation.Button_new)
        Assert.Equal(150, CInt(maxi))
        Assert.Equal("BRIRENEX MSP - Version Démonstration", principale.Text)
    End Sub

    <Fact>
    Public Sub Production_d_un_lot()
        Dim cout0 As Double = Cout
        Produire(10)
        Assert.Equal(10, CInt(Total_prod))
        Assert.Equal(cout0 + 1.5 + 10 * 0.75, Cout, 9)
        Assert.Equal("0010", Fen.FenSimulationProd.TextBox_Production.Text)
        For i As Integer = 1 To 10
            ' New insert (prod_outil 1..10): diameter 10 ± 0.01 drawn at the start, length 15 ± 0.015, to 0.001.
            Assert.InRange(Tab_Val(i, 1), 9.95, 10.05)
            Assert.InRange(Tab_Val(i, 2), 14.93, 15.07)
            Assert.InRange(Tab_Val(i, 3), 0, 0.05)
            Assert.Equal(Math.Round(Tab_Val(i, 1), 3), Tab_Val(i, 1), 9)
        Next
        Assert.True(Fen.FenSimulation.Mesure.Enabled)
        Assert.True(Fen.FenSimulation.Capa.Enabled)
        Assert.False(Fen.FenSimulation.CommandCmc.Enabled)
    End Sub

    <Fact>
    Public Sub Correction_de_l_outil()
        Produire(5)
        Dim prod = Fen.FenSimulationProd
        Dim diam0 As Double = diamval, long0 As Double = Longval, cout0 As Double = Cout
        prod.TextBoxProdDiam.Text = "0,05"
        Assert.Equal("0,050", prod.TextBoxProdDiam.Text)
        prod.TextBoxProdLong.Text = "-0,02"
        Clic(prod.ButValider)
        Assert.Equal(diam0 + 0.05, diamval, 9)
        Assert.Equal(long0 - 0.02, Longval, 9)
        ' Marked against the next part, 1 € and 2 minutes.
        Assert.Equal({1S, 1S}, {Tab_regl(6, 1), Tab_regl(6, 2)})
        Assert.Equal(cout0 + 1, Cout, 9)
        Assert.Equal("0,000", prod.TextBoxProdDiam.Text)
        Produire(1)
        Assert.InRange(Tab_Val(6, 1) - Tab_Val(5, 1), 0.02, 0.08)
    End Sub

    <Fact>
    Public Sub Changement_de_plaquette()
        Produire(20)
        Dim cout0 As Double = Cout
        Clic(Fen.FenSimulationProd.But_ChangerPlaquette)
        Assert.Equal(0, CInt(prod_outil))
        Assert.Equal(1S, Tab_regl(20, 3))
        Assert.Equal(cout0 + 10, Cout, 9)
        Assert.InRange(diamval, 9.95, 10.05)
        Assert.InRange(Longval, 14.93, 15.07)
        Tic(Fen.FenSimulationProd.Horloge2, 2)
        Produire(1)
        Assert.Equal(1, CInt(prod_outil))
        ' Evolution 1 with an insert worn past 1400 parts: the lengths spread with σ 0.004.
        Clic(principale.butParametrage)
        Clic(Fen.FenParametrage.butSimulateur)
        Clic(Fen.FenParametrageSimulateur.Prod1)
        prod_outil = 1450
        Produire(20)
        Dim longueurs = Enumerable.Range(CInt(Total_prod) - 19, 20).Select(Function(i) Tab_Val(i, 2)).ToArray()
        Dim moyenne As Double = longueurs.Average()
        Assert.InRange(Math.Sqrt(longueurs.Sum(Function(v) (v - moyenne) ^ 2) / 19), 0, 0.012)
    End Sub

    <Fact>
    Public Sub Mesures_remplissent_l_echantillon_Poubelle_et_nouvel_echantillon()
        ParametreCartes("Moy_couleur", 3)
        Produire(10)
        Dim cout0 As Double = Cout
        MesurerUnEchantillon()
        Dim m = Fen.FenSimulationMesures
        ' Parts 10, 9, 8 measured (gauge noise s = 0.0011): one sample of 3, in thousandths from 10.
        Assert.Equal(1, nb_echant)
        Assert.Equal(3, Tab_carte.taille(1))
        For k As Integer = 1 To 3
            Assert.InRange(Tab_carte.valeur(1, k, 1) - (Tab_Val(11 - k, 1) - 10) * 1000, -6.0, 6.0)
        Next
        Assert.Equal(8.0, Tab_carte.valeur(1, 7, 1))
        Assert.Equal(cout0 + 3 * 0.5, Cout, 9)
        Assert.True(Fen.FenSimulation.aff_cartes.Enabled)
        ' Leaving the page measures nothing.
        Clic(Fen.FenSimulation.butProduction)
        Assert.Equal(cout0 + 3 * 0.5, Cout, 9)

        ' Back on the page, part 7 is measured; Poubelle throws it away: the later parts and their adjustment
        ' marks move down one place.
        Tab_regl(8, 1) = 1
        Dim p8 As Double = Tab_Val(8, 1)
        Clic(Fen.FenSimulation.Mesure)
        Clic(m.Poubelle)
        Assert.Equal(9, CInt(Total_prod))
        Assert.Equal(p8, Tab_Val(7, 1))
        Assert.Equal({1S, 0S}, {Tab_regl(7, 1), Tab_regl(8, 1)})
        Clic(m.Newec)
        Assert.Equal(0, CInt(Nb_ds_ech))
    End Sub

    <Fact>
    Public Sub Carte_moyennes_etendues_classique()
        ParametreCartes("Moyenne", 5)
        Produire(10)
        MesurerUnEchantillon()
        Clic(Fen.FenSimulation.aff_cartes)
        Dim c = Fen.Cartes
        Assert.True(c.Visible)
        c.dessin_carte.DrawToBitmap(New Bitmap(c.dessin_carte.Width, c.dessin_carte.Height), c.dessin_carte.ClientRectangle)
        Dim v = Enumerable.Range(1, 5).Select(Function(k) Tab_carte.valeur(1, k, 1)).ToArray()
        Assert.Equal("006", c.don(0, 1).Value)
        Assert.Equal(Format(v(0), "0.0"), c.don(1, 1).Value)
        Assert.Equal(Format(v.Average(), "0.0"), c.don(7, 1).Value)
        Assert.Equal(Format(v.Max() - v.Min(), "0.0"), c.don(8, 1).Value)
        ' σ = 6.66 / Cm 2 (µm), R moy = d2(5) σ = 7.73, LSCX = A2(5) R moy = 4.46, LSCR = D4(5) R moy = 16.33.
        Assert.Equal({"LSCX = 4,5", "LICX = -4,5", "R moy = 7,7", "LSCR = 16,3"}, {c.LSCX.Text, c.LICX.Text, c.Rb.Text, c.LSCR.Text})
        Clic(c.Stat)
        Dim capa = Fenetre("Statistiques pour le diamètre").Controls.OfType(Of Synth_capa2014.Synth_capa)().Single()
        Assert.Equal(5, capa.don.Tableau.Count)
        Assert.Equal(10 + v(0) / 1000, capa.don.Tableau(0), 9)
        ' Inertia about the nominal 10: √(s² + (mean − 10)²).
        Dim x = v.Select(Function(y) 10 + y / 1000).ToArray()
        Dim s As Double = Math.Sqrt(x.Sum(Function(y) (y - x.Average()) ^ 2) / 4)
        Assert.Equal(Format(Math.Sqrt(s ^ 2 + (x.Average() - 10) ^ 2), "0.0000"), capa.RetrieveData()("inertia"))
    End Sub

    <Fact>
    Public Sub Cartes_medianes_et_tiers_central_avec_la_taille_de_chaque_echantillon()
        ParametreCartes("Mediane", 5)
        Produire(20)
        MesurerUnEchantillon()
        ' A second sample of 3: the median and range use its own size, not the one in force.
        Fen.FenParametrageCarte.NumericUpDownTaille.Value = 3
        Clic(Fen.FenSimulationMesures.Newec)
        For k As Integer = 1 To 3
            Clic(Fen.FenSimulationMesures.Mesures)
        Next
        Assert.Equal(2, nb_echant)
        Clic(Fen.FenSimulation.aff_cartes)
        Dim c = Fen.CartMoyCoul
        Evenement(c, "OnActivated", EventArgs.Empty)
        c.dessin_carte.DrawToBitmap(New Bitmap(c.dessin_carte.Width, c.dessin_carte.Height), c.dessin_carte.ClientRectangle)
        For j As Integer = 1 To 2
            Dim v = Enumerable.Range(1, Tab_carte.taille(j)).Select(Function(k) Tab_carte.valeur(j, k, 1)).OrderBy(Function(x) x).ToArray()
            Dim mediane As Double = If(v.Length = 5, v(2), v(1))
            Assert.Equal(Format(mediane, "0.0"), c.don(1, j).Value)
            Assert.Equal(Format(v.Last() - v.First(), "0.0"), c.don(3, j).Value)
        Next
        Assert.Equal("Cartes de contrôle Médianes/Etendues", c.Text)

        Clic(Fen.FenPrincipale.butParametrage)
        Clic(Fen.FenParametrageCarte.OptTiers)
        Assert.Equal("Tiers", TypedeCarte)
        Clic(Fen.FenPrincipale.butSimulation)
        Clic(Fen.FenSimulation.aff_cartes)
        Dim t = Fen.CarttiersCoul
        Assert.True(t.Visible)
        Assert.False(c.Visible)
        ' Under Mono the window may paint before it is activated.
        t.dessin_carte.DrawToBitmap(New Bitmap(t.dessin_carte.Width, t.dessin_carte.Height), t.dessin_carte.ClientRectangle)
        Assert.Equal("Cartes de contrôle au tiers central", t.Text)
        Assert.Equal(c.don(2, 2).Value, t.don(2, 2).Value)
        Assert.Equal(c.don(3, 2).Value, t.don(3, 2).Value)
        ' Activated again, Diamètre still checked: the grid it clears is filled again.
        Evenement(t, "OnActivated", EventArgs.Empty)
        Assert.Equal(c.don(2, 2).Value, t.don(2, 2).Value)
    End Sub

    <Fact>
    Public Sub Imprimer_une_carte_passe_par_son_document()
        ParametreCartes("Moy_couleur", 2)
        Produire(5)
        MesurerUnEchantillon()
        Clic(Fen.FenSimulation.aff_cartes)
        Dim c = Fen.CartMoyCoul
        ' The page Imprimer prints: the window as on screen, followed here without a printer.
        AfficherALEcran(c)
        Dim impression As New ClassImpression
        impression.SetDocument(c)
        Dim bmp As Bitmap = PageImprimee(impression)
        ' The chart's drawn area (orange zone) is on the page.
        Dim orange As Integer = 0
        For x As Integer = 0 To Math.Min(bmp.Width, c.ClientSize.Width) - 1 Step 4
            For y As Integer = 0 To Math.Min(bmp.Height, c.ClientSize.Height) - 1 Step 4
                If bmp.GetPixel(x, y).ToArgb() = Color.Orange.ToArgb() Then orange += 1
            Next
        Next
        Assert.True(orange > 100, "page blanche")
    End Sub

    <Fact>
    Public Sub Capabilite_histogrammes_detail_et_film()
        Produire(20)
        Clic(Fen.FenSimulation.Capa)
        Dim capa = Fen.FenSimulationCapa1
        Assert.True(Affiche(capa.PanelCentral))
        Dim d = Enumerable.Range(1, 20).Select(Function(i) Tab_Val(i, 1)).ToArray()
        Dim m As Double = d.Average(), s As Double = Math.Sqrt(d.Sum(Function(x) (x - m) ^ 2) / 20)
        ' Norme 2 (Pp): 0.04 / 6σ, the nearer limit over 3σ, and Ppm with the offset from 10.
        Assert.Equal(Format(0.04 / (6 * s), "0.00"), capa.Aff_Cpd.Text)
        Assert.Equal(Format(Math.Min(10.02 - m, m - 9.98) / (3 * s), "0.00"), capa.Aff_Cpkd.Text)
        Assert.Equal(Format(0.04 / (6 * Math.Sqrt(s ^ 2 + (m - 10) ^ 2)), "0.00"), capa.Aff_Cpmd.Text)
        Assert.Equal("Pp", capa.Cap1.Text)
        Dim h = capa.Histo_20141
        h.DrawToBitmap(New Bitmap(h.Width, h.Height), h.ClientRectangle)
        Assert.Equal({"Diamètre", "Longueur", "Concentricité"}, {h.don(0).Nom, capa.Histo_20142.don(0).Nom, capa.Histo_20143.don(0).Nom})

        Clic(capa.Button1)
        Dim detail = Fenetre("Statistiques pour le diamètre").Controls.OfType(Of Synth_capa2014.Synth_capa)().Single()
        Assert.Equal(d, detail.don.Tableau.ToArray())
        Assert.Equal({9.98, 10.02}, {detail.don.LSI, detail.don.LSS})
        ' Inertia about the nominal 10 (s with n − 1).
        Dim sd As Double = Math.Sqrt(d.Sum(Function(x) (x - m) ^ 2) / 19)
        Assert.Equal(Format(Math.Sqrt(sd ^ 2 + (m - 10) ^ 2), "0.0000"), detail.RetrieveData()("inertia"))

        Tab_regl(7, 1) = 1
        Clic(capa.butFilmProd)
        Dim film = Fen.FenFilmProd
        Evenement(film, "OnActivated", EventArgs.Empty)
        Assert.Equal(d, film.Film_production1.Valeurs)
        Assert.Equal("R", film.Film_production1.journal(6))
        Assert.Equal({10.0, 9.98, 10.02}, {film.Film_production1.cible, film.Film_production1.mini, film.Film_production1.maxi})
        Clic(film.OptionCirc)
        Assert.Equal(Tab_Val(20, 3), film.Film_production1.Valeurs(19))

        ' Imprimer: the page as on screen.
        film.Close()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Text.StartsWith("Statistiques pour")).ToList()
            f.Close()
        Next
        AfficherALEcran(capa.PanelCentral)
        Dim impression As New ClassImpression
        impression.SetDocument(capa.PanelCentral)
        ' The first histogram's fitted curve (dark blue) is on the page.
        Dim page As Bitmap = PageImprimee(impression)
        Dim courbe As Integer = 0
        For x As Integer = 0 To Math.Min(page.Width, capa.PanelCentral.Width) - 1
            For y As Integer = 0 To Math.Min(page.Height, capa.PanelCentral.Height) - 1 Step 2
                If page.GetPixel(x, y).ToArgb() = Color.DarkBlue.ToArgb() Then courbe += 1
            Next
        Next
        Assert.True(courbe > 20, "page sans les histogrammes")
    End Sub

    <Fact>
    Public Sub Etude_R_et_R_deux_operateurs_et_calculs()
        Produire(20)
        ' With the chart shown, as without it, Calcul waits for both operators' measurements.
        Masque_carte = False
        Clic(Fen.FenSimulation.CommandCmc)
        Dim rr = Fen.FenSimulationMethode
        Assert.False(rr.Button_Calculs.Enabled)
        Assert.Equal("20", rr.tableau(1, 0).Value)
        Assert.Equal("2", rr.tableau(10, 0).Value)
        Clic(rr.Homme2) : Clic(rr.Homme2)
        Assert.False(rr.Button_Calculs.Enabled)
        Clic(rr.Image1) : Clic(rr.Image1)
        ' Part 20 − 2i read with gauge noise 0.0011.
        Assert.InRange(Tab_cmm(1, 1) - Tab_Val(18, 1), -0.006, 0.006)
        Clic(rr.Button_Calculs)
        Dim calc = Fen.FenCalculs
        Evenement(calc, "OnActivated", EventArgs.Empty)
        Dim r1 = Enumerable.Range(0, 10).Select(Function(i) Math.Abs(Tab_cmm(i, 1) - Tab_cmm(i, 2))).Average()
        Dim r2 = Enumerable.Range(0, 10).Select(Function(i) Math.Abs(Tab_cmm(i, 3) - Tab_cmm(i, 4))).Average()
        Dim m1 = Enumerable.Range(0, 10).Select(Function(i) Tab_cmm(i, 1) + Tab_cmm(i, 2)).Sum() / 20
        Dim m2 = Enumerable.Range(0, 10).Select(Function(i) Tab_cmm(i, 3) + Tab_cmm(i, 4)).Sum() / 20
        ' Repeatability R̄ / 1.128; reproducibility |m1 − m2| 0.707 less the repeatability share σ1² / 20.
        Dim s1 As Double = (r1 + r2) / 2 / 1.128
        Dim s2 As Double = Math.Sqrt(Math.Max(0, (Math.Abs(m1 - m2) * 0.707358) ^ 2 - s1 ^ 2 / 20))
        Dim sigma As String = Format(Math.Sqrt(s1 ^ 2 + s2 ^ 2), "0.0000")
        Assert.Equal("Sigma = " & Format(s1, "0.0000"), calc.Sig1.Text)
        Assert.Equal(sigma, calc.Siginst.Text)
        Dim cpc As Double = 0.04 / (6 * CDbl(sigma))
        Assert.Equal(Format(cpc, "0.00"), calc.Cmm.Text)
        Assert.StartsWith(If(cpc > 4, "Cpc > 4", "Cpc < 4"), calc.Res.Text)

        ' Calculations made on the length close when the diameter is chosen again.
        rr.lo.Checked = True
        Clic(rr.Homme2) : Clic(rr.Homme2) : Clic(rr.Image1) : Clic(rr.Image1)
        Clic(rr.Button_Calculs)
        Assert.True(Fen.FenCalculs.Visible)
        rr.di.Checked = True
        Assert.False(Fen.FenCalculs.Visible)
    End Sub

    <Fact>
    Public Sub Conditions_de_coupe_changent_la_capabilite_machine()
        Clic(principale.butParametrage)
        Clic(Fen.FenParametrage.butConditions)
        Dim cond = Fen.FenParametrageConditions
        Assert.True(Affiche(cond.PanelCentral))
        cond.TrackBar_Vitesse.Value = 6
        Evenement(cond.TrackBar_Vitesse, "OnScroll", EventArgs.Empty)
        Assert.Equal(180.0, VC)
        Assert.Equal("180", cond.TextBox_Vitesse.Text)
        ' Tool 1, speed 180 (χv = 1), feed 0,25 (χf = 0.4), depth 1: coef 1.18, Cm = 2 × 1.18.
        Assert.Equal(2.36, Cm, 9)
        cond.TrackBar_Avance.Value = 10
        Evenement(cond.TrackBar_Avance, "OnScroll", EventArgs.Empty)
        Assert.Equal(50.0, Avance)
        Assert.Equal("0,5", cond.TextBox_Avance.Text)
        cond.TrackBar_Profondeur.Value = 15
        Evenement(cond.TrackBar_Profondeur, "OnScroll", EventArgs.Empty)
        Assert.Equal(1.5, Prof_Passe)
        ' χf = 0.9, χp = 1: coef = 0.924 + 0.25 − 0.15·0.81 + 0.2·0.9 − 0.15 + 0.1 − 0.03.
        Assert.Equal(2 * (0.924 + 0.25 - 0.15 * 0.81 + 0.18 - 0.15 + 0.1 - 0.03), Cm, 9)
        ' A new machine capability (simulator page) resets the conditions; the page shows them on return.
        Clic(Fen.FenParametrage.butSimulateur)
        Evenement(Fen.FenParametrageSimulateur.Cmd_capa, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 25))
        Assert.Equal(2.5, Cm, 9)
        Clic(Fen.FenParametrage.butConditions)
        Assert.Equal(3, cond.TrackBar_Vitesse.Value)
        Assert.Equal("150", cond.TextBox_Vitesse.Text)
        Assert.Equal(5, cond.TrackBar_Avance.Value)
    End Sub

    <Fact>
    Public Sub Parametres_du_simulateur_gardes_dans_Param_Tour()
        Clic(principale.butParametrage)
        Clic(Fen.FenParametrage.butSimulateur)
        Dim simu = Fen.FenParametrageSimulateur
        Assert.True(Affiche(simu.PanelCentral))
        ' The clock switch shows the clock running outside the simulation.
        Assert.True(simu.FancyStyleToggleSwitch.Checked)
        Clic(simu.Option2)
        Clic(simu.Prod3)
        Clic(simu.TypeCR)
        Assert.Equal({1, 3, 2}, {CInt(Norme_capa), CInt(type_evolution), CInt(SimSPC)})
        ' Leaving the page saves; the next start reads them back after its defaults.
        Clic(Fen.FenParametrage.butCarteControle)
        Assert.True(IO.File.Exists(IO.Path.Combine(dossier, "Param_Tour")))
        Arreter()
        Demarrer()
        Assert.Equal({1, 3, 2}, {CInt(Norme_capa), CInt(type_evolution), CInt(SimSPC)})
        Clic(principale.butParametrage)
        Clic(Fen.FenParametrage.butSimulateur)
        Assert.True(Fen.FenParametrageSimulateur.Option2.Checked)
        Assert.True(Fen.FenParametrageSimulateur.Prod3.Checked)
    End Sub

    <Fact>
    Public Sub Parametrage_des_cartes()
        Dim p = Fen.FenParametrageCarte
        Clic(Fen.FenParametrage.butCarteControle)
        Assert.True(Affiche(p.PanelCentral))
        Assert.True(p.OptMoyCouleur.Checked)
        Assert.True(p.Masquer.Checked)
        ParametreCartes("Shainin", 4)
        p.NumericUpDownElargDiam.Value = 4
        p.NumericUpDownRatio.Value = 3
        Clic(p.CheckBoxMessage)
        Assert.Equal("Shainin", TypedeCarte)
        Assert.False(Masque_carte)
        Assert.Equal(4, Taille_ech)
        Assert.Equal({4.0, 3.0}, {Elargissement(1), RatioRéglage})
        Assert.True(Message)
        ' Back on the page, the settings in force are shown; hiding the charts greys their buttons.
        Clic(Fen.FenParametrage.butConditions)
        Clic(Fen.FenParametrage.butCarteControle)
        Assert.True(p.OptShainin.Checked)
        Assert.Equal(4D, p.NumericUpDownTaille.Value)
        Produire(4)
        MesurerUnEchantillon()
        Assert.True(Fen.FenSimulation.aff_cartes.Enabled)
        Clic(principale.butParametrage)
        Clic(p.Masquer)
        Assert.True(Masque_carte)
        Assert.False(Fen.FenSimulation.aff_cartes.Enabled)
        Assert.False(Fen.FenSimulationMesures.Newec.Enabled)
    End Sub

    <Fact>
    Public Sub Mise_en_situation_montre_les_trois_textes()
        Clic(principale.butMiseEnSituation)
        Dim mes = Fen.FenMES
        Assert.True(Affiche(mes.PanelCentral))
        Assert.Contains("Description de l'installation", mes.Texte.Text)
        Clic(mes.butPresentation)
        Assert.Contains("Présentation générale", mes.Texte.Text)
        Clic(mes.butMission)
        Assert.Contains("Votre mission", mes.Texte.Text)
    End Sub

    <Fact>
    Public Sub Enregistrer_et_ouvrir_un_fichier_sdi()
        Produire(4)
        Tab_regl(3, 2) = 1
        Dim valeurs = Enumerable.Range(1, 4).Select(Function(i) Tab_Val(i, 1)).ToArray()
        Dim cout0 As Double = Cout
        Clic(principale.butFichier)
        Dim fichier As String = IO.Path.Combine(dossier, "essai.sdi")
        IO.File.Delete(fichier)
        RepondDialogue(fichier)
        Clic(Fen.FenFichier.butEnregistrer)
        Assert.True(IO.File.Exists(fichier))
        Assert.Equal(1 + 2 * 4, IO.File.ReadAllLines(fichier).Length)

        Clic(Fen.FenFichier.butInitStats)
        Assert.Equal(0, CInt(Total_prod))
        Clic(principale.butFichier)
        RepondDialogue(fichier)
        Clic(Fen.FenFichier.butOuvrir)
        Assert.Equal(4, CInt(Total_prod))
        Assert.Equal(valeurs, Enumerable.Range(1, 4).Select(Function(i) Tab_Val(i, 1)).ToArray())
        Assert.Equal(1S, Tab_regl(3, 2))
        Assert.Equal(cout0, Cout, 9)
        Assert.Equal("0004", Fen.FenSimulationProd.TextBox_Production.Text)
        Assert.True(Fen.FenSimulation.Capa.Enabled)
        Assert.True(Affiche(Fen.FenSimulationProd.PanelCentral))
    End Sub

    <Fact>
    Public Sub Ouvrir_un_fichier_illisible_puis_enregistrer()
        Produire(2)
        Dim mauvais As String = IO.Path.Combine(dossier, "illisible.sdi")
        IO.File.WriteAllText(mauvais, "pas un fichier de pièces")
        Clic(principale.butFichier)
        RepondDialogue(mauvais)
        Clic(Fen.FenFichier.butOuvrir)
        Assert.Equal(2, CInt(Total_prod))
        ' The unread file is closed: the next save writes.
        Dim fichier As String = IO.Path.Combine(dossier, "apres.sdi")
        IO.File.Delete(fichier)
        RepondDialogue(fichier)
        Clic(Fen.FenFichier.butEnregistrer)
        Assert.Equal(1 + 2 * 2, IO.File.ReadAllLines(fichier).Length)
    End Sub

    <Fact>
    Public Sub Les_trois_initialisations()
        Clic(principale.butParametrage)
        Clic(Fen.FenParametrage.butSimulateur)
        Clic(Fen.FenParametrageSimulateur.Prod3)
        Produire(12)
        ' Statistics: the parts are forgotten, the cost and settings kept.
        Dim cout0 As Double = Cout
        Clic(principale.butFichier)
        Clic(Fen.FenFichier.butInitStats)
        Assert.Equal(0, CInt(Total_prod))
        Assert.Equal(cout0, Cout, 9)
        Assert.False(Fen.FenSimulation.Capa.Enabled)
        ' General keeping the parameters: cost and clock back to the start, the wear profile kept.
        Produire(3)
        Clic(principale.butFichier)
        Clic(Fen.FenFichier.butIniGeneraleMemeParam)
        Assert.Equal({0.0, 0.0}, {CDbl(Total_prod), Cout})
        Assert.Equal(3, CInt(type_evolution))
        Assert.Equal("05:00", Fen.FenSimulationProd.TBHeure.Text)
        ' General: the defaults come back and are written to Param_Tour.
        Clic(principale.butFichier)
        Clic(Fen.FenFichier.butInitGenerale)
        Assert.Equal(2, CInt(type_evolution))
        Assert.Equal({"2", "2", "2", "1"}, IO.File.ReadAllLines(IO.Path.Combine(dossier, "Param_Tour")))
        Assert.True(Affiche(Fen.FenSimulationProd.PanelCentral))
    End Sub

    <Fact>
    Public Sub A_propos()
        Clic(principale.butFichier)
        Clic(Fen.FenFichier.butAPropos)
        Dim a = Fen.APropos
        Assert.True(a.Visible)
        Evenement(a, "OnActivated", EventArgs.Empty)
        Assert.Equal("Version de démonstration (limitée à 150 pièces)", a.lblVersion.Text)
    End Sub

    <Fact>
    Public Sub Horloge_compte_le_temps_hors_simulation()
        Dim prod = Fen.FenSimulationProd
        Dim cout0 As Double = Cout
        ' 10 s of clock: 0,10 € and one minute; 16 hours later the day turns.
        Tic(prod.temps_total)
        Assert.Equal(cout0 + 0.1, Cout, 9)
        Assert.Equal("05:01", prod.TBHeure.Text)
        Tic(prod.temps_total, 16 * 60)
        Assert.Equal("Mardi", prod.TBJour.Text)
        Assert.Equal("05:01", prod.TBHeure.Text)
        ' Switched off on the simulator page, the clock stops.
        Clic(principale.butParametrage)
        Clic(Fen.FenParametrage.butSimulateur)
        Fen.FenParametrageSimulateur.FancyStyleToggleSwitch.Checked = False
        Dim cout1 As Double = Cout
        Tic(prod.temps_total)
        Assert.Equal(cout1, Cout, 9)
    End Sub

    <Fact>
    Public Sub La_demonstration_s_arrete_a_150_pieces()
        Produire(150)
        Assert.Equal(150, CInt(Total_prod))
        Dim messages = FermeMessages()
        Dim cout0 As Double = Cout
        Clic(Fen.FenSimulationProd.Production)
        Assert.Equal(150, CInt(Total_prod))
        Assert.Contains("Version Démonstration", messages)
        Assert.Equal(cout0 + 1.5, Cout, 9)
        Tic(Fen.FenSimulationProd.Horloge, 15)
        ' The gauge study's calculation is not available at the limit either.
        Clic(Fen.FenSimulation.CommandCmc)
        Dim rr = Fen.FenSimulationMethode
        Clic(rr.Homme2) : Clic(rr.Homme2) : Clic(rr.Image1) : Clic(rr.Image1)
        Clic(rr.Button_Calculs)
        Assert.Equal(2, messages.Count)
        Assert.False(Fen.FenCalculs.Visible)
    End Sub
End Class
