Option Explicit On
''' <summary>
''' Screen for saving and reloading a session and for the three kinds of simulator reset; its
''' buttons act directly on shared variables and on the other simulation windows.
''' </summary>
Public Class FenFichier

    'Procédure associée au choix de quitter la simulation
    Private Sub butQuitter_Click(sender As Object, e As EventArgs) Handles butQuitter.Click
        'Ferme tout le programme
        FenPrincipale.Close()

    End Sub

    'Procédure associée au choix d'ouvrir un fichier pré-sauvegardé
    Private Sub butOuvrir_Click(sender As Object, e As EventArgs) Handles butOuvrir.Click
        'Déclaration des variables
        Dim Fichier_a_ouvrir As OpenFileDialog
        Dim nomficOuvrir As String
        Dim cptOuvrir As Short
        Dim num_produit As Short
        Dim TBjourtemp As String
        Dim tot_prodtemp As Short
        Dim minutetemp As Short


        Fichier_a_ouvrir = New OpenFileDialog
        TBjourtemp = ""

        'Sécurisation selon nom de dossier
        If dir_sauvegarde <> "" Then
            ChDir(dir_sauvegarde)
        End If
        ' An empty name makes a cancelled dialog skip the load at the check below, since
        ' ShowDialog's result is not tested.
        Fichier_a_ouvrir.FileName = ""
        '----------------------------------------------
        On Error GoTo Err_butOuvrir_Click
        '----------------------------------------------
        Fichier_a_ouvrir.Title = "Choisir le nom du fichier" 'Titre de la fenetre
        Fichier_a_ouvrir.Filter = "Serial Digital Interface (*.sdi)|*.sdi" 'Filtre les fichiers pour choisir le type

        Fichier_a_ouvrir.ShowDialog() 'Affiche la fenetre
        If Fichier_a_ouvrir.FileName <> "" Then
            nomficOuvrir = Fichier_a_ouvrir.FileName
            ' Fields must be read in the order butEnregistrer_Click writes them: hours, minutes,
            ' day text, cost, part count, then two lines per part.
            FileOpen(1, nomficOuvrir, OpenMode.Input)
            ' This first value comes from Heures and goes back into Heures further down.
            Input(1, tot_prodtemp)
            Input(1, minutetemp)
            Input(1, TBjourtemp)
            Input(1, Cout)
            Input(1, num_produit)
            ' A count of zero reads no part lines; parts are stored from index 1.
            For cptOuvrir = 1 To num_produit
                'Entrée des données du fichier dans les variables
                Input(1, Tab_Val(cptOuvrir, 1))
                Input(1, Tab_Val(cptOuvrir, 2))
                Input(1, Tab_Val(cptOuvrir, 3))
                Input(1, Tab_regl(cptOuvrir, 1))
                Input(1, Tab_regl(cptOuvrir, 2))
                Input(1, Tab_regl(cptOuvrir, 3))
            Next cptOuvrir
            ' File number 1 is freed here so the next save or load can reuse it.
            FileClose(1)
            Total_prod = num_produit
            ' Format pads the count to four digits, e.g. 42 gives "0042".
            FenSimulationProd.TextBox_Production.Text = Format(Total_prod, "0000")
            FenSimulationMesures.TextBox_Production.Text = Format(Total_prod, "0000")
            FenSimulationCapa1.TextBox_Production.Text = Format(Total_prod, "0000")
            Heures = tot_prodtemp
            Minutes = minutetemp
            FenSimulationProd.TBJour.Text = TBjourtemp
            Affiche_cout()
            Affiche_heure(0)
            ' Measurement, capability and tool change become available only when more than 3 parts
            ' were loaded.
            If Total_prod > 3 Then
                FenSimulation.Capa.Enabled = True
                FenSimulation.Mesure.Enabled = True
                FenSimulationProd.But_ChangerPlaquette.Enabled = True
            End If
            ' The dialog leaves the current directory in the chosen folder; it is kept for the
            ' next dialog before returning to dir_général.
            dir_sauvegarde = CurDir()
            ChDir(dir_général)
            redirectionProd()
        End If
        Exit Sub

Err_butOuvrir_Click:
        FileClose(1)
        ChDir(dir_général)
    End Sub

    'Procédure associée au choix d'enregistrer la simulation actuelle
    Private Sub butEnregistrer_Click(sender As Object, e As EventArgs) Handles butEnregistrer.Click
        'Déclaration des variables
        Dim Fichier_a_Creer As SaveFileDialog
        Dim nomficsauv As String
        Dim cptsauv As Short


        'Sécurisation selon le nom de dossier
        If dir_sauvegarde <> "" Then
            ChDir(dir_sauvegarde)
        End If


        Fichier_a_Creer = New SaveFileDialog
        'Choix du nom par défaut du fichier
        Fichier_a_Creer.FileName = "BrirenexFile1"
        'Filtre les fichiers pour choisir le type
        Fichier_a_Creer.Filter = "Serial Digital Interface (*.sdi)|*.sdi"

        'Affiche la fenetre
        If Fichier_a_Creer.ShowDialog() <> DialogResult.OK Then Fichier_a_Creer.FileName = ""
        'Vérification pour éviter le dysfonctionnement du logiciel si
        'aucun chemin n'est spécifié
        If Fichier_a_Creer.FileName <> "" Then
            'nomficsauv reprend toute la chaine de caractère indiquant
            'le chemin du fichier
            nomficsauv = Fichier_a_Creer.FileName
            FileOpen(1, nomficsauv, OpenMode.Output)
            ' WriteLine separates fields with commas and quotes strings, which is the form Input
            ' reads back.
            WriteLine(1, Heures, Minutes, FenSimulationProd.TBJour.Text, Cout, Total_prod)
            'Ecriture des données dans le fichier
            For cptsauv = 1 To Total_prod
                WriteLine(1, Tab_Val(cptsauv, 1), Tab_Val(cptsauv, 2), Tab_Val(cptsauv, 3))
                WriteLine(1, Tab_regl(cptsauv, 1), Tab_regl(cptsauv, 2), Tab_regl(cptsauv, 3))
            Next cptsauv
            FileClose(1)
            dir_sauvegarde = CurDir()
            ChDir(dir_général)
        End If
    End Sub

    Private Sub butAPropos_Click(sender As Object, e As EventArgs) Handles butAPropos.Click
        'Affiche une fenetre reprenant les informations sur le logiciel BRIRENEX-MODIF
        APropos.Show()
        ' Activate brings the window to the front when it is already open.
        APropos.Activate()
    End Sub

    Private Sub butInitGenerale_Click(sender As Object, e As EventArgs) Handles butInitGenerale.Click
        redirectionProd()
        'Reinitialise toutes les variables de production pour un redémarrage total
        Initialisation()
        'Reinitialise tous les paramètres possibles pour un redémarrage total
        Init_param()

        'Reinitialise quelques variables spécifiques
        Cm0 = 2
        ' Cm0 is set first because Cm takes its value.
        Cm = Cm0
        VC = 150
        TypeOutil = 1
        Avance = 25
        Prof_Passe = 1
        'Charge la moyenne de base
        type_evolution = 2
        'Initialise l'usure à sa valeur de base
        SimSPC = 1
        'Réécris les paramètres modifiés
        ecrit_param()
        'Affiche les informations de manière brute à l'utilisateur
        FenSimulationProd.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationProd.TextBox_Euro.Text = "0" & " €"
        FenSimulationProd.NumericUpDownProdQte.Text = 1
        FenSimulationMesures.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationMesures.TextBox_Euro.Text = "0" & " €"
        FenSimulationCapa1.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationCapa1.TextBox_Euro.Text = "0" & " €"
        'Réinitialise les paramètres du logiciels pour le faire
        'redémarrer comme il le ferait telle une première utilisation
        'Désactive certains boutons inutiles pour le moment
        FenSimulation.Mesure.Enabled = False
        FenSimulation.Capa.Enabled = False
        FenSimulation.CommandCmc.Enabled = False
        FenSimulation.aff_cartes.Enabled = False
        FenSimulationMesures.Newec.Enabled = False
        'Active les boutons nécessaires à la production
        FenSimulationProd.But_ChangerPlaquette.Enabled = True
        FenSimulationProd.ButValider.Enabled = True

    End Sub

    Private Sub butIniGeneraleMemeParam_Click(sender As Object, e As EventArgs) Handles butIniGeneraleMemeParam.Click
        ' These three values are copied before Initialisation() and put back after it, so only
        ' they survive this reset.
        Dim SimSPC_save As Double
        Dim type_evolution_save As Double
        Dim Cm_save As Double


        'Cette fonction permet une simulation plus rapide tout en gardant
        'les mêmes paramètres de base
        'Les mêmes étapes sont effectuées que la fonction
        'lors de l'initialisation complète mais certaines variables
        'sont sauvegardées
        redirectionProd()
        SimSPC_save = SimSPC
        type_evolution_save = type_evolution
        Cm_save = Cm
        Initialisation()
        FenSimulationProd.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationProd.TextBox_Euro.Text = "0" & " €"
        FenSimulationProd.NumericUpDownProdQte.Text = 30
        FenSimulationMesures.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationMesures.TextBox_Euro.Text = "0" & " €"
        FenSimulationCapa1.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationCapa1.TextBox_Euro.Text = "0" & " €"
        Cm = Cm_save
        SimSPC = SimSPC_save
        type_evolution = type_evolution_save
        Lot = 1
        ' The quantity ends at 1; both Text and Value are set.
        FenSimulationProd.NumericUpDownProdQte.Text = 1
        FenSimulationProd.NumericUpDownProdQte.Value = 1

        FenSimulation.Mesure.Enabled = False
        FenSimulation.Capa.Enabled = False
        FenSimulation.CommandCmc.Enabled = False
        FenSimulation.aff_cartes.Enabled = False

        FenSimulationProd.But_ChangerPlaquette.Enabled = True
        FenSimulationProd.ButValider.Enabled = True
        FenSimulationMesures.Newec.Enabled = False
    End Sub

    Private Sub butInitStats_Click(sender As Object, e As EventArgs) Handles butInitStats.Click
        redirectionProd()
        'Remet toutes les variables de production à 0 sauf
        'les moyenne
        'Complète l'initialisation générale par une totale
        'initialisation des variables de production
        Total_prod = 0
        Hmax_diam = 0
        Hmin_Diam = 0
        Hmax_Long = 0
        Hmin_Long = 0
        Hmax_Conc = 0

        'Affiche les changements des variables
        FenSimulationProd.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationMesures.TextBox_Production.Text = Format(Total_prod, "0000")
        FenSimulationCapa1.TextBox_Production.Text = Format(Total_prod, "0000")

        'Désactive les boutons inutiles lors d'un premier touchage
        FenSimulation.Mesure.Enabled = False
        FenSimulation.Capa.Enabled = False
        ' Unlike the two general resets, this one leaves the production buttons disabled.
        FenSimulationProd.But_ChangerPlaquette.Enabled = False
        FenSimulationProd.ButValider.Enabled = False
    End Sub

    Private Sub TLPButSecondaires_Paint(sender As Object, e As PaintEventArgs) Handles TLPButSecondaires.Paint

    End Sub
End Class
