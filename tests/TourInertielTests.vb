Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports Tour_inertiel

' 001_Tourinertiel: each job run through the program's own windows (its My.Forms default instances), on parts
' given known dimensions so that the figures can be checked by hand.
Public Class TourInertielTests

    Private Shared ReadOnly F As Tour_inertiel.My.MyProject.MyForms = Tour_inertiel.My.MyProject.Forms

#Region "Helpers"

    ''' <summary>
    ''' The main window loaded once (its Load runs Initialisation and Init_param and refuses the licence), then the
    ''' state of a fresh start: no part made, settings at their initial values, the other windows closed.
    ''' </summary>
    Private Shared Sub Demarre()
        F.Mesure_inert2 = Nothing : F.saisie_de_la_matrice = Nothing : F.Correcteurs = Nothing
        F.Form_cartes2 = Nothing : F.Synthèse_capabilite = Nothing : F.capabilitévb = Nothing
        F.Dereglage_lpp = Nothing : F.affiche_matrice = Nothing
        ' Mono's file dialog opens on the Desktop when the folder it last used is gone, and where there is no
        ' Desktop either it stops on a notice at each Open: give it a Desktop that exists.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Path.GetTempPath())
        If Not F.Form_principale.Visible Then F.Form_principale.Show()
        Initialisation()
        Init_param()
        Tab_Val = Nothing : Tab_cart = Nothing : echantillon_actuel = 0 : Piece_cont = 0
        Array.Clear(tab_correcteur, 0, tab_correcteur.Length)
        Filtrage_écarts = True : correction_complete = True : filtre_beta = False : pondération_réglage = False
        filtrage_sur_correcteurs = False
        beta = 0.1 : Type_de_correction = 0
        F.Form_principale.Horloge.Interval = 1          ' the lathe animation, shortened
        Pompe()
    End Sub

    Private Shared Sub Pompe()
        For i = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    Private Shared Sub Attend(condition As Func(Of Boolean))
        Dim fin = DateTime.Now.AddSeconds(20)
        While Not condition() AndAlso DateTime.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(2)
        End While
        Assert.True(condition(), "attente trop longue")
    End Sub

    ''' <summary>A window manager activates a shown window; under a bare X server the tests do it.</summary>
    Private Shared Sub Active(f As Form)
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
        Pompe()
    End Sub

    ''' <summary>Runs action and answers every message box it opens; returns their captions.</summary>
    Private Shared Function Messages(action As Action) As List(Of String)
        Dim titres As New List(Of String)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each boite In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name.Contains("MessageBox")).ToList()
                                       titres.Add(boite.Text)
                                       boite.Close()
                                   Next
                               End Sub
            t.Start()
            action()
            Pompe()
        End Using
        Return titres
    End Function

    ''' <summary>Makes a lot of parts with the main window's Production button and waits for the lathe.</summary>
    Private Shared Sub Produit(lot As Integer)
        Dim p = F.Form_principale
        p.Aff_lot.Text = ""
        p.Aff_lot.Text = CStr(lot)
        Attend(Function() p.Production.Enabled)
        p.Production.PerformClick()
        Attend(Function() p.Production.Enabled)
    End Sub

    ''' <summary>Every dimension of every part made on its target.</summary>
    Private Shared Sub SurCible()
        For i = 1 To Total_prod
            For k = 0 To 11
                Tab_Val(i).x(k) = piece.cotes_plan(k).Cible
            Next
        Next
    End Sub

    ''' <summary>Opens the measuring bench from the main window.</summary>
    Private Shared Function Banc() As Mesure_inert2
        F.Form_principale.Mesure.PerformClick()
        Active(F.Mesure_inert2)
        Return F.Mesure_inert2
    End Function

    ''' <summary>Measures nb parts from part premiere downwards (the bench counts down) into the current sample.</summary>
    Private Shared Sub Mesure(premiere As Integer, nb As Integer)
        F.Mesure_inert2.Num_mesu.Text = CStr(premiere)
        For k = 1 To nb
            F.Mesure_inert2.Mesure.PerformClick()
        Next
    End Sub

    ''' <summary>Types texte into a cell of a SourceGrid as a user does: the cell selected, the text typed, Enter.</summary>
    Private Shared Sub Saisit(grille As SourceGrid.Grid, ligne As Integer, colonne As Integer, texte As String)
        grille.Selection.Focus(New SourceGrid.Position(ligne, colonne), True)
        Appelle(grille, "OnKeyPress", New KeyPressEventArgs(texte(0)))
        Dim boite = grille.Controls.OfType(Of TextBox)().First()
        boite.Text = texte
        Appelle(boite, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Pompe()
    End Sub

    Private Shared Sub Appelle(c As Control, methode As String, e As EventArgs)
        GetType(Control).GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Shared Function Texte(v As Double) As String
        Return v.ToString(CultureInfo.CurrentCulture)
    End Function

    ''' <summary>
    ''' Types incidence coefficients in the matrix window opened from the main window ("matrice"): a 1 for
    ''' corrector k on dimension k (k = 1..10), then the extra (dimension, corrector, value) entries.
    ''' </summary>
    Private Shared Sub SaisitMatrice(ParamArray autres() As Double)
        F.Form_principale.Button1.PerformClick()
        Dim s = F.saisie_de_la_matrice
        For k = 1 To 10
            Saisit(s.Grid1, k, k + 3, "1")
        Next
        For i = 0 To autres.Length - 1 Step 3
            Saisit(s.Grid1, CInt(autres(i)), CInt(autres(i + 1)) + 3, Texte(autres(i + 2)))
        Next
        s.Button1.PerformClick()
    End Sub

#End Region

    <Fact>
    Public Sub Production_d_un_lot_fabrique_les_pieces_et_compte_le_cout()
        Demarre()
        Produit(10)
        Dim p = F.Form_principale
        Assert.Equal(10, Total_prod)
        Assert.Equal(10, UBound(Tab_Val))
        Assert.All(Enumerable.Range(1, 10), Sub(i) Assert.Equal(11, UBound(Tab_Val(i).x)))
        ' 8.5 per lot + 3.75 per part.
        Assert.Equal(Format(46.0, "00.00") & " €", p.aff_cout.Text)
        Assert.Equal("0010", p.Compteur_prod.Text)
        Assert.True(p.Capa.Enabled)
        Assert.Equal("10", F.Mesure_inert2.Num_mesu.Text)
        ' L a = target + drift 5 + noise of σ 0.022: the mean of the lot lies near target + drift.
        Dim moyenne = Enumerable.Range(1, 10).Average(Function(i) Tab_Val(i).x(0))
        Assert.InRange(moyenne - piece.cotes_plan(0).Cible - valeurs_théo(5), -0.03, 0.03)
        ' A negative lot typed in the box counts as 1.
        p.Aff_lot.Text = "-5"
        Assert.Equal(1, Lot)
    End Sub

    <Fact>
    Public Sub Licence_refusee_production_limitee_a_30_pieces_et_banc_a_jour()
        Demarre()
        Dim installation = F.Fen_installation
        installation.UserTxtBox.Text = "dupont"
        installation.PwdTxtBox.Text = "secret"
        installation.Button_new.PerformClick()
        Assert.Equal(30, maxi)
        Assert.Contains("Démonstration", F.Form_principale.Text)
        Assert.StartsWith("Licence non reconnue", installation.Label_licence.Text)

        Produit(20)
        Dim titres = Messages(Sub() Produit(20))
        Assert.Equal({"Version Démonstration"}, titres)
        Assert.Equal(30, Total_prod)
        ' The parts made before the limit reach the measuring bench.
        Assert.Equal("30", F.Mesure_inert2.Num_mesu.Text)
        Assert.Equal(30, F.Mesure_inert2.cmd_Num.Maximum - F.Mesure_inert2.cmd_Num.LargeChange + 1)
    End Sub

    <Fact>
    Public Sub Mesure_remplit_l_echantillon_puis_nouvel_echantillon_et_production()
        Demarre()
        Produit(5)
        SurCible()
        Tab_Val(5).x(0) = 5.41 : Tab_Val(4).x(0) = 5.43 : Tab_Val(3).x(0) = 5.45
        Dim m = Banc()
        Mesure(5, 3)
        Assert.Equal(2, UBound(Tab_cart(0).ech))
        Assert.Equal(Format(5.43, "0.000"), m.GridView1(9, 0).Value)
        Assert.Equal(Format(0.02, "0.0000"), m.GridView1(10, 0).Value)
        Assert.Equal(Format(0.03, "0.000"), m.GridView1(11, 0).Value)
        ' Inside the dead band 3·σ/√3 = 0.0385: no correction asked.
        Assert.Equal(Format(0.0, "0.000"), m.GridView1(12, 0).Value)
        Assert.IsAssignableFrom(Of Image)(m.GridView1(13, 0).Value)         ' the "carte" column's picture
        Assert.Equal({"Mesure"}, Messages(Sub() m.Mesure.PerformClick()))

        m.Newec.PerformClick()
        Assert.Equal(1, echantillon_actuel)
        Produit(1)
        Assert.Equal(6, Total_prod)
        Mesure(6, 1)
        Assert.Equal(1, UBound(Tab_cart))
        Assert.Same(Tab_Val(6).x, Tab_cart(1).ech(0).x)
        ' One value in the new sample: no s shown (not the previous sample's).
        Assert.Equal("", m.GridView1(10, 0).Value)
    End Sub

    <Fact>
    Public Sub Poubelle_retire_la_piece_mesuree()
        Demarre()
        Produit(5)
        For i = 1 To 5
            Tab_Val(i).x(0) = i
        Next
        Dim m = Banc()
        Mesure(5, 1)
        m.Poubelle.PerformClick()
        Assert.Equal(4, Total_prod)
        Assert.Equal({1.0, 2, 3, 4}, Enumerable.Range(1, 4).Select(Function(i) Tab_Val(i).x(0)))
        Mesure(4, 1)
        Assert.Equal(4.0, Tab_cart(0).ech(1).x(0))
    End Sub

    <Fact>
    Public Sub Correction_puis_Correcteurs_saisie_import_et_validation()
        Demarre()
        Produit(3)
        SurCible()
        For i = 1 To 3
            Tab_Val(i).x(0) = 5.45
        Next
        SaisitMatrice()
        Dim m = Banc()
        Mesure(3, 3)
        m.Button2.PerformClick()
        Dim c = F.Correcteurs
        Active(c)
        ' One corrector per dimension: T01X takes the whole offset of L a.
        Assert.Equal(-0.05, tab_correcteur(0), 10)
        Assert.Equal(-0.05, CDbl(c.Grid_correct(1, 2).Value), 10)

        Saisit(c.Grid_correct, 2, 2, Texte(0.01))
        Assert.Equal(0.01, tab_correcteur(1), 10)

        Dim fichier = Path.Combine(Path.GetTempPath(), "correcteurs_001.csv")
        File.WriteAllLines(fichier, {"1;T04Z;0,0031", "2;T03Za;0.004;", "sans valeur"})
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       Dim tous = Descendants(d).ToList()
                                       tous.OfType(Of ComboBox)().First(Function(x) x.Text = "Téléchargements").Text = fichier
                                       tous.OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = "Open").PerformClick()
                                   Next
                               End Sub
            t.Start()
            c.Button3.PerformClick()
        End Using
        Assert.Equal(0.003, tab_correcteur(9), 10)
        Assert.Equal(0.004, tab_correcteur(7), 10)

        Dim avant = valeurs_théo.ToArray()
        Dim coutAvant = Cout
        c.Button1.PerformClick()
        ' Trapèze model: T01X acts by half on the diameter, T02Xa and T03Zb are subtracted, T03Za and T04Z added.
        Assert.Equal(avant(0) + 0.025, valeurs_théo(0), 10)
        Assert.Equal(avant(1) - 0.01, valeurs_théo(1), 10)
        Assert.Equal(avant(7) + 0.004, valeurs_théo(7), 10)
        Assert.Equal(avant(9) + 0.003, valeurs_théo(9), 10)
        Assert.Equal(coutAvant + 4, Cout)
        Assert.All(tab_correcteur, Sub(v) Assert.Equal(0.0, v))
    End Sub

    <Fact>
    Public Sub Filtrage_sur_correction_ecarte_les_correcteurs_dans_leur_incertitude()
        Demarre()
        Produit(3)
        SurCible()
        For i = 1 To 3
            Tab_Val(i).x(0) = 5.45           ' L a: 0.05 lies within 3·SigCT = 0.067
            Tab_Val(i).x(1) = 3.73           ' L b: 0.01 lies beyond 3·SigCT = 0.005
        Next
        SaisitMatrice()
        filtrage_sur_correcteurs = True
        Banc()
        Mesure(3, 3)
        ' Weighted steering: the offsets are divided by IMax, and their variances by IMax² with them.
        Assert.Equal(0.0, tab_correcteur(0))
        Assert.Equal(-0.01, tab_correcteur(1), 10)
    End Sub

    <Fact>
    Public Sub Mot_de_passe_du_simulateur_lu_dans_les_reglages()
        Demarre()
        Dim reglages = Tour_inertiel.My.MySettings.Default
        F.passe.Show()
        Try
            F.passe.TextBox1.Text = "brirenex"
            Assert.True(F.paramètre_tour.Visible)
            F.paramètre_tour.Hide()
            reglages("Mot_de_passe") = "Atelier"
            F.passe.TextBox1.Text = "BRIRENEX"
            Assert.False(F.paramètre_tour.Visible)
            F.passe.TextBox1.Text = "Atelier"
            Assert.True(F.paramètre_tour.Visible)
        Finally
            reglages("Mot_de_passe") = "BRIRENEX"
            F.paramètre_tour.Hide()
            F.passe.Hide()
        End Try
    End Sub

    Private Shared Iterator Function Descendants(c As Control) As IEnumerable(Of Control)
        For Each enfant As Control In c.Controls
            Yield enfant
            For Each d In Descendants(enfant)
                Yield d
            Next
        Next
    End Function

    <Fact>
    Public Sub CorrectionT2_ne_garde_que_les_correcteurs_significatifs()
        Demarre()
        Produit(3)
        SurCible()
        For i = 1 To 3
            Tab_Val(i).x(0) = 5.45           ' L a: T² = 3·(0.05/0.0222)² = 15.2 > χ²(0.9973; 1) = 9
            Tab_Val(i).x(1) = 3.721          ' L b: T² = 3·(0.001/0.00167)² = 1.1
        Next
        SaisitMatrice()
        Dim m = Banc()
        Mesure(3, 3)
        m.T2.PerformClick()
        Assert.Equal(-0.05, tab_correcteur(0), 10)
        Assert.All(tab_correcteur.Skip(1), Sub(v) Assert.Equal(0.0, v))
        Assert.False(Filtrage_écarts)
        Assert.True(F.Correcteurs.Visible)
    End Sub

    <Fact>
    Public Sub Reglage_le_plus_probable_liste_les_configurations_et_applique_le_choix()
        Demarre()
        Produit(3)
        SurCible()
        For i = 1 To 3
            Tab_Val(i).x(0) = 5.45
            Tab_Val(i).x(7) = 13.53
        Next
        SaisitMatrice()
        Dim m = Banc()
        Mesure(3, 3)
        m.Dér_le_plus_prob.PerformClick()
        Dim d = F.Dereglage_lpp
        Assert.True(d.Visible)
        ' Rows run from 10 correctors down to none; with 2 kept (T01X for L a, T03Za for ø 1) nothing is left off
        ' target, so each dimension scores min(IMax/σ, 3).
        Dim ligne = d.Liste.Rows(8)
        Assert.Equal(2, CInt(ligne.Cells(0).Value))
        Assert.Equal("T01X T03Za", ligne.Cells(2).Value)
        Dim attendu = Math.Pow(piece.cotes_plan.Aggregate(1.0, Function(a, c) a * Math.Min(c.IMax / c.SigCT, 3)), 1 / 12)
        Assert.Equal(Format(attendu, "0.000"), ligne.Cells(1).Value)

        d.Liste.CurrentCell = ligne.Cells(0)
        d.Appliquer.PerformClick()
        Assert.True(F.Correcteurs.Visible)
        Assert.Equal(-0.05, tab_correcteur(0), 10)
        Assert.Equal(-0.01, tab_correcteur(7), 10)
        Assert.Equal(8, tab_correcteur.Take(10).Count(Function(v) v = 0))
    End Sub

    <Fact>
    Public Sub Cartes_de_la_fenetre_principale_tracent_la_premiere_cote()
        Demarre()
        Produit(3)
        SurCible()
        Tab_Val(3).x(0) = 5.41 : Tab_Val(2).x(0) = 5.43 : Tab_Val(1).x(0) = 5.45
        Banc()
        Mesure(3, 3)
        F.Form_principale.aff_cartes.PerformClick()
        Dim cartes = F.Form_cartes2
        Active(cartes)
        Assert.Equal("L a", cartes.Carte.donnnees_carte.intitule)
        Assert.Equal(5.43, cartes.Carte.calcul_carte.Xb(0), 10)
        Assert.Equal(0.02, cartes.Carte.calcul_carte.S(0), 10)
        ' I = √(S² + (X̄ − cible)²) = √(0.02² + 0.03²)
        Assert.Equal(Math.Sqrt(0.0013), cartes.Carte.calcul_carte.I(0), 10)
    End Sub

    <Fact>
    Public Sub Synthese_des_capabilites_sur_les_echantillons_dont_un_incomplet()
        Demarre()
        Produit(7)
        SurCible()
        Dim valeurs = {5.41, 5.43, 5.45, 5.4, 5.41, 5.42, 5.42}
        For k = 0 To 6
            Tab_Val(7 - k).x(0) = valeurs(k)
        Next
        Dim m = Banc()
        Mesure(7, 3) : m.Newec.PerformClick()
        Mesure(4, 3) : m.Newec.PerformClick()
        Mesure(1, 1)
        m.capa.PerformClick()
        Dim s = F.Synthèse_capabilite
        Active(s)
        ' Cp from the two samples of 3 only (s 0.02 and 0.01; a single part has no spread): 0.2/(6·√(0.0005/2)).
        Assert.Equal(Format(0.2 / (6 * Math.Sqrt(0.00025)), "0.00"), s.GridView1(5, 0).Value)
        ' Seven values: mean 5.42, s = √(0.0016/6); Inertie = √(s² + 0.02²), Pp = 0.2/6s, Ppk = 0.08/3s, Ppi = IMax/Inertie.
        Dim sd = Math.Sqrt(0.0016 / 6)
        Dim inertie = Math.Sqrt(sd * sd + 0.0004)
        Assert.Equal(Format(inertie, "0.000"), s.GridView1(4, 0).Value)
        Assert.Equal(Format(0.2 / (6 * sd), "0.00"), s.GridView1(6, 0).Value)
        Assert.Equal(Format(0.08 / (3 * sd), "0.00"), s.GridView1(7, 0).Value)
        Assert.Equal(Format(piece.cotes_plan(0).IMax / inertie, "0.00"), s.GridView1(8, 0).Value)
    End Sub

    <Fact>
    Public Sub Capabilites_des_pieces_produites_par_cote()
        Demarre()
        Produit(6)
        SurCible()
        For i = 1 To 6
            Tab_Val(i).x(0) = 5.4 + i / 100
            Tab_Val(i).x(11) = 11.8 + i / 1000
        Next
        F.Form_principale.Capa.PerformClick()
        Dim fenetre = F.capabilitévb
        Dim synthese = fenetre.Controls.OfType(Of Synth_capa2014.Synth_capa)().Single()
        Assert.Equal(6, synthese.don.Tableau.Count)
        Assert.Equal(5.435, synthese.don.Tableau.Average(), 10)
        Assert.Equal(5.3, synthese.don.LSI)
        Assert.Equal(5.5, synthese.don.LSS)
        Assert.Equal(piece.cotes_plan(0).IMax, synthese.don.IMax)

        fenetre.Choix_cote.SelectedIndex = 11
        synthese = fenetre.Controls.OfType(Of Synth_capa2014.Synth_capa)().Single()
        Assert.Equal("ø 5", synthese.don.Nom)
        Assert.Equal(11.8035, synthese.don.Tableau.Average(), 10)
    End Sub

    <Fact>
    Public Sub Matrice_d_incidence_saisie_et_matrice_de_pilotage()
        Demarre()
        Matrice_incidence(1, 1) = 2
        F.Form_principale.Button1.PerformClick()
        Dim s = F.saisie_de_la_matrice
        ' The coefficient of L a for T01X shows in the cell of L a and T01X.
        Assert.Equal(2.0, CDbl(s.Grid1(1, 4).Value))
        Assert.Equal(0.0, CDbl(s.Grid1(1, 5).Value))
        For k = 2 To 10
            Saisit(s.Grid1, k, k + 3, "1")
        Next
        Saisit(s.Grid1, 12, 13, "-1")
        Assert.Equal(1.0, Matrice_incidence(10, 10))
        Assert.Equal(-1.0, Matrice_incidence(12, 10))
        s.Button2.PerformClick()
        Dim a = F.affiche_matrice
        Active(a)
        Assert.Equal(Format(0.5, "0.000"), a.Grille(0, 0).Value)
        Assert.Equal(Format(1.0, "0.000"), a.Grille(1, 1).Value)
        ' T04Z sees ø 3 (+1) and ø 5 (−1): least squares gives ±1/2.
        Assert.Equal(Format(0.5, "0.000"), a.Grille(9, 9).Value)
        Assert.Equal(Format(-0.5, "0.000"), a.Grille(11, 9).Value)
    End Sub

    <Fact>
    Public Sub Init_param_remet_toute_la_matrice_d_incidence_a_zero()
        Demarre()
        Matrice_incidence(12, 10) = 1
        Matrice_incidence(11, 9) = 1
        Init_param()
        Assert.Equal(0.0, Matrice_incidence(12, 10))
        Assert.Equal(0.0, Matrice_incidence(11, 9))
    End Sub

    <Fact>
    Public Sub Correction_complete_leve_aussi_la_bande_morte_de_la_douzieme_cote()
        Demarre()
        Produit(3)
        SurCible()
        For i = 1 To 3
            Tab_Val(i).x(0) = 5.45
            Tab_Val(i).x(11) = 11.804        ' ø 5: 0.004 inside its dead band 3·0.0032/√3 = 0.0055
        Next
        SaisitMatrice(12, 1, 1)              ' T01X also moves ø 5
        Dim m = Banc()
        Mesure(3, 3)
        Assert.Equal(Format(-0.004, "0.000"), m.GridView1(12, 11).Value)
    End Sub

    <Fact>
    Public Sub Parametrage_taille_d_echantillon_et_correction_par_inclinaison()
        Demarre()
        Produit(1)
        Dim p = F.Form_principale
        p.CarteDeContrôleToolStripMenuItem.PerformClick()
        Active(F.parametresCart)
        Assert.Equal(3D, F.parametresCart.Modif_taille.Value)
        F.parametresCart.Modif_taille.Value = 4
        Assert.Equal(4, Taille_ech)

        p.TypeDeCorrectionDoutilsToolStripMenuItem.PerformClick()
        Dim t = F.paramètre_tour
        Assert.True(t.Option1.Checked)
        Assert.NotEmpty(t.Option1.Text)
        t.Option2.Checked = True
        Assert.Equal(1, Type_de_correction)

        p.Ok_regl.PerformClick()
        Dim c = F.Correcteurs
        Saisit(c.Grid_correct, 4, 2, Texte(0.02))
        Dim avant = valeurs_théo(3)
        c.Button1.PerformClick()
        ' Inclinaison: the T03X correction is added whole (the trapèze model would take off half).
        Assert.Equal(avant + 0.02, valeurs_théo(3), 10)
    End Sub

    <Fact>
    Public Sub A_propos_et_schema_des_correcteurs_s_ouvrent()
        Demarre()
        Produit(1)
        F.Form_principale.AProposToolStripMenuItem.PerformClick()
        Assert.True(F.A_propos.Visible)
        F.Form_principale.Ok_regl.PerformClick()
        F.Correcteurs.Button2.PerformClick()
        Assert.True(F.Gamme_de_Fabrication.Visible)
    End Sub
End Class
