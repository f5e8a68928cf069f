<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenParametrageConditions
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenParametrageConditions))
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.TLPButSecondaires = New System.Windows.Forms.TableLayoutPanel()
        Me.butCarteControle = New System.Windows.Forms.RadioButton()
        Me.butConditions = New System.Windows.Forms.RadioButton()
        Me.butSimulateur = New System.Windows.Forms.RadioButton()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_Conteneur = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ImOutil1 = New System.Windows.Forms.PictureBox()
        Me.Imoutil2 = New System.Windows.Forms.PictureBox()
        Me.TrackBar_Outil = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackBar_Vitesse = New System.Windows.Forms.TrackBar()
        Me.Label_Avance = New System.Windows.Forms.Label()
        Me.TextBox_Avance = New System.Windows.Forms.TextBox()
        Me.TrackBar_Profondeur = New System.Windows.Forms.TrackBar()
        Me.Label_Vitesse = New System.Windows.Forms.Label()
        Me.Label_Profondeur = New System.Windows.Forms.Label()
        Me.TrackBar_Avance = New System.Windows.Forms.TrackBar()
        Me.TextBox_Vitesse = New System.Windows.Forms.TextBox()
        Me.TextBox_Profondeur = New System.Windows.Forms.TextBox()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelCentral.SuspendLayout()
        Me.TableLayoutPanel_Conteneur.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ImOutil1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imoutil2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Outil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.TrackBar_Vitesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Profondeur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Avance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Controls.Add(Me.TLPButPrincipaux)
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(201, 665)
        Me.PanelButPrincipaux.TabIndex = 8
        '
        'TLPButPrincipaux
        '
        Me.TLPButPrincipaux.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPButPrincipaux.BackgroundImage = CType(resources.GetObject("TLPButPrincipaux.BackgroundImage"), System.Drawing.Image)
        Me.TLPButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButPrincipaux.ColumnCount = 1
        Me.TLPButPrincipaux.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButPrincipaux.Controls.Add(Me.butFichier, 0, 3)
        Me.TLPButPrincipaux.Controls.Add(Me.butMiseEnSituation, 0, 2)
        Me.TLPButPrincipaux.Controls.Add(Me.butParametrage, 0, 1)
        Me.TLPButPrincipaux.Controls.Add(Me.butSimulation, 0, 0)
        Me.TLPButPrincipaux.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.TLPButPrincipaux.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TLPButPrincipaux.Name = "TLPButPrincipaux"
        Me.TLPButPrincipaux.RowCount = 4
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TLPButPrincipaux.Size = New System.Drawing.Size(201, 665)
        Me.TLPButPrincipaux.TabIndex = 6
        '
        'butFichier
        '
        Me.butFichier.Appearance = System.Windows.Forms.Appearance.Button
        Me.butFichier.AutoSize = True
        Me.butFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butFichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFichier.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butFichier.Location = New System.Drawing.Point(4, 503)
        Me.butFichier.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butFichier.MaximumSize = New System.Drawing.Size(192, 169)
        Me.butFichier.Name = "butFichier"
        Me.butFichier.Size = New System.Drawing.Size(192, 157)
        Me.butFichier.TabIndex = 13
        Me.butFichier.TabStop = True
        Me.butFichier.Text = "Fichier"
        Me.butFichier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butFichier.UseVisualStyleBackColor = True
        '
        'butMiseEnSituation
        '
        Me.butMiseEnSituation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butMiseEnSituation.AutoSize = True
        Me.butMiseEnSituation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butMiseEnSituation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butMiseEnSituation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butMiseEnSituation.Location = New System.Drawing.Point(4, 337)
        Me.butMiseEnSituation.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(192, 169)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(192, 156)
        Me.butMiseEnSituation.TabIndex = 12
        Me.butMiseEnSituation.TabStop = True
        Me.butMiseEnSituation.Text = "Mise En Situation"
        Me.butMiseEnSituation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butMiseEnSituation.UseVisualStyleBackColor = True
        '
        'butParametrage
        '
        Me.butParametrage.Appearance = System.Windows.Forms.Appearance.Button
        Me.butParametrage.AutoSize = True
        Me.butParametrage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butParametrage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butParametrage.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butParametrage.Location = New System.Drawing.Point(4, 171)
        Me.butParametrage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butParametrage.MaximumSize = New System.Drawing.Size(192, 169)
        Me.butParametrage.Name = "butParametrage"
        Me.butParametrage.Size = New System.Drawing.Size(192, 156)
        Me.butParametrage.TabIndex = 11
        Me.butParametrage.TabStop = True
        Me.butParametrage.Text = "Paramétrage"
        Me.butParametrage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butParametrage.UseVisualStyleBackColor = True
        '
        'butSimulation
        '
        Me.butSimulation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butSimulation.AutoSize = True
        Me.butSimulation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butSimulation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSimulation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butSimulation.Location = New System.Drawing.Point(4, 5)
        Me.butSimulation.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butSimulation.MaximumSize = New System.Drawing.Size(192, 169)
        Me.butSimulation.Name = "butSimulation"
        Me.butSimulation.Size = New System.Drawing.Size(192, 156)
        Me.butSimulation.TabIndex = 9
        Me.butSimulation.TabStop = True
        Me.butSimulation.Text = "Simulation"
        Me.butSimulation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butSimulation.UseVisualStyleBackColor = True
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Controls.Add(Me.TLPButSecondaires)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(201, 0)
        Me.PanelButSecondaires.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(164, 665)
        Me.PanelButSecondaires.TabIndex = 9
        '
        'TLPButSecondaires
        '
        Me.TLPButSecondaires.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPButSecondaires.BackgroundImage = CType(resources.GetObject("TLPButSecondaires.BackgroundImage"), System.Drawing.Image)
        Me.TLPButSecondaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButSecondaires.ColumnCount = 1
        Me.TLPButSecondaires.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButSecondaires.Controls.Add(Me.butCarteControle, 0, 1)
        Me.TLPButSecondaires.Controls.Add(Me.butConditions, 0, 2)
        Me.TLPButSecondaires.Controls.Add(Me.butSimulateur, 0, 3)
        Me.TLPButSecondaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPButSecondaires.Location = New System.Drawing.Point(0, 0)
        Me.TLPButSecondaires.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPButSecondaires.Name = "TLPButSecondaires"
        Me.TLPButSecondaires.RowCount = 5
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.57407!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 26.85185!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.84259!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 26.15741!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.03704!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TLPButSecondaires.Size = New System.Drawing.Size(164, 665)
        Me.TLPButSecondaires.TabIndex = 10
        '
        'butCarteControle
        '
        Me.butCarteControle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butCarteControle.Appearance = System.Windows.Forms.Appearance.Button
        Me.butCarteControle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butCarteControle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCarteControle.Location = New System.Drawing.Point(14, 103)
        Me.butCarteControle.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butCarteControle.Name = "butCarteControle"
        Me.butCarteControle.Size = New System.Drawing.Size(135, 123)
        Me.butCarteControle.TabIndex = 11
        Me.butCarteControle.Text = "Cartes De Contrôle"
        Me.butCarteControle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butCarteControle.UseVisualStyleBackColor = True
        '
        'butConditions
        '
        Me.butConditions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butConditions.Appearance = System.Windows.Forms.Appearance.Button
        Me.butConditions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butConditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butConditions.Location = New System.Drawing.Point(14, 270)
        Me.butConditions.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butConditions.Name = "butConditions"
        Me.butConditions.Size = New System.Drawing.Size(135, 123)
        Me.butConditions.TabIndex = 12
        Me.butConditions.Text = "Conditions De Coupe"
        Me.butConditions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butConditions.UseVisualStyleBackColor = True
        '
        'butSimulateur
        '
        Me.butSimulateur.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butSimulateur.Appearance = System.Windows.Forms.Appearance.Button
        Me.butSimulateur.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butSimulateur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSimulateur.Location = New System.Drawing.Point(14, 438)
        Me.butSimulateur.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butSimulateur.Name = "butSimulateur"
        Me.butSimulateur.Size = New System.Drawing.Size(135, 117)
        Me.butSimulateur.TabIndex = 13
        Me.butSimulateur.Text = "Simulateur"
        Me.butSimulateur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butSimulateur.UseVisualStyleBackColor = True
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.TableLayoutPanel_Conteneur)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(365, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(856, 665)
        Me.PanelCentral.TabIndex = 10
        '
        'TableLayoutPanel_Conteneur
        '
        Me.TableLayoutPanel_Conteneur.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel_Conteneur.ColumnCount = 2
        Me.TableLayoutPanel_Conteneur.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.54696!))
        Me.TableLayoutPanel_Conteneur.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 78.45304!))
        Me.TableLayoutPanel_Conteneur.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_Conteneur.Controls.Add(Me.TableLayoutPanel1, 1, 0)
        Me.TableLayoutPanel_Conteneur.Location = New System.Drawing.Point(24, 155)
        Me.TableLayoutPanel_Conteneur.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel_Conteneur.Name = "TableLayoutPanel_Conteneur"
        Me.TableLayoutPanel_Conteneur.RowCount = 1
        Me.TableLayoutPanel_Conteneur.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Conteneur.Size = New System.Drawing.Size(814, 363)
        Me.TableLayoutPanel_Conteneur.TabIndex = 35
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ImOutil1)
        Me.Panel1.Controls.Add(Me.Imoutil2)
        Me.Panel1.Controls.Add(Me.TrackBar_Outil)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(175, 363)
        Me.Panel1.TabIndex = 34
        '
        'ImOutil1
        '
        Me.ImOutil1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ImOutil1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImOutil1.Image = CType(resources.GetObject("ImOutil1.Image"), System.Drawing.Image)
        Me.ImOutil1.Location = New System.Drawing.Point(16, 34)
        Me.ImOutil1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ImOutil1.Name = "ImOutil1"
        Me.ImOutil1.Size = New System.Drawing.Size(144, 138)
        Me.ImOutil1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImOutil1.TabIndex = 30
        Me.ImOutil1.TabStop = False
        '
        'Imoutil2
        '
        Me.Imoutil2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Imoutil2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imoutil2.Image = CType(resources.GetObject("Imoutil2.Image"), System.Drawing.Image)
        Me.Imoutil2.Location = New System.Drawing.Point(16, 37)
        Me.Imoutil2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Imoutil2.Name = "Imoutil2"
        Me.Imoutil2.Size = New System.Drawing.Size(144, 135)
        Me.Imoutil2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Imoutil2.TabIndex = 32
        Me.Imoutil2.TabStop = False
        Me.Imoutil2.Visible = False
        '
        'TrackBar_Outil
        '
        Me.TrackBar_Outil.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TrackBar_Outil.Location = New System.Drawing.Point(4, 269)
        Me.TrackBar_Outil.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TrackBar_Outil.Maximum = 2
        Me.TrackBar_Outil.Minimum = 1
        Me.TrackBar_Outil.Name = "TrackBar_Outil"
        Me.TrackBar_Outil.Size = New System.Drawing.Size(156, 69)
        Me.TrackBar_Outil.TabIndex = 31
        Me.TrackBar_Outil.Value = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBar_Vitesse, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Avance, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_Avance, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBar_Profondeur, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Vitesse, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Profondeur, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBar_Avance, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_Vitesse, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_Profondeur, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(175, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(639, 363)
        Me.TableLayoutPanel1.TabIndex = 33
        '
        'TrackBar_Vitesse
        '
        Me.TrackBar_Vitesse.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBar_Vitesse.Location = New System.Drawing.Point(28, 268)
        Me.TrackBar_Vitesse.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_Vitesse.Maximum = 6
        Me.TrackBar_Vitesse.Name = "TrackBar_Vitesse"
        Me.TrackBar_Vitesse.Size = New System.Drawing.Size(156, 69)
        Me.TrackBar_Vitesse.TabIndex = 27
        Me.TrackBar_Vitesse.Value = 3
        '
        'Label_Avance
        '
        Me.Label_Avance.AutoSize = True
        Me.Label_Avance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Avance.Location = New System.Drawing.Point(429, 0)
        Me.Label_Avance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Avance.Name = "Label_Avance"
        Me.Label_Avance.Size = New System.Drawing.Size(206, 121)
        Me.Label_Avance.TabIndex = 23
        Me.Label_Avance.Text = "Avance (mm par tour)"
        Me.Label_Avance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Avance
        '
        Me.TextBox_Avance.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox_Avance.Location = New System.Drawing.Point(458, 168)
        Me.TextBox_Avance.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox_Avance.Name = "TextBox_Avance"
        Me.TextBox_Avance.ReadOnly = True
        Me.TextBox_Avance.Size = New System.Drawing.Size(148, 26)
        Me.TextBox_Avance.TabIndex = 26
        Me.TextBox_Avance.Text = "0,25"
        Me.TextBox_Avance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TrackBar_Profondeur
        '
        Me.TrackBar_Profondeur.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBar_Profondeur.Location = New System.Drawing.Point(240, 268)
        Me.TrackBar_Profondeur.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_Profondeur.Maximum = 20
        Me.TrackBar_Profondeur.Minimum = 5
        Me.TrackBar_Profondeur.Name = "TrackBar_Profondeur"
        Me.TrackBar_Profondeur.Size = New System.Drawing.Size(156, 69)
        Me.TrackBar_Profondeur.TabIndex = 28
        Me.TrackBar_Profondeur.Value = 10
        '
        'Label_Vitesse
        '
        Me.Label_Vitesse.AutoSize = True
        Me.Label_Vitesse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Vitesse.Location = New System.Drawing.Point(4, 0)
        Me.Label_Vitesse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Vitesse.Name = "Label_Vitesse"
        Me.Label_Vitesse.Size = New System.Drawing.Size(204, 121)
        Me.Label_Vitesse.TabIndex = 21
        Me.Label_Vitesse.Text = "Vitesse de coupe (m/min)"
        Me.Label_Vitesse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Profondeur
        '
        Me.Label_Profondeur.AutoSize = True
        Me.Label_Profondeur.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Profondeur.Location = New System.Drawing.Point(216, 0)
        Me.Label_Profondeur.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Profondeur.Name = "Label_Profondeur"
        Me.Label_Profondeur.Size = New System.Drawing.Size(205, 121)
        Me.Label_Profondeur.TabIndex = 22
        Me.Label_Profondeur.Text = "Profondeur de passe (mm)"
        Me.Label_Profondeur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_Avance
        '
        Me.TrackBar_Avance.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBar_Avance.Location = New System.Drawing.Point(454, 268)
        Me.TrackBar_Avance.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_Avance.Minimum = 1
        Me.TrackBar_Avance.Name = "TrackBar_Avance"
        Me.TrackBar_Avance.Size = New System.Drawing.Size(156, 69)
        Me.TrackBar_Avance.SmallChange = 5
        Me.TrackBar_Avance.TabIndex = 29
        Me.TrackBar_Avance.Value = 5
        '
        'TextBox_Vitesse
        '
        Me.TextBox_Vitesse.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox_Vitesse.Location = New System.Drawing.Point(32, 168)
        Me.TextBox_Vitesse.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox_Vitesse.Name = "TextBox_Vitesse"
        Me.TextBox_Vitesse.ReadOnly = True
        Me.TextBox_Vitesse.Size = New System.Drawing.Size(148, 26)
        Me.TextBox_Vitesse.TabIndex = 24
        Me.TextBox_Vitesse.Text = "150"
        Me.TextBox_Vitesse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Profondeur
        '
        Me.TextBox_Profondeur.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox_Profondeur.Location = New System.Drawing.Point(244, 168)
        Me.TextBox_Profondeur.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox_Profondeur.Name = "TextBox_Profondeur"
        Me.TextBox_Profondeur.ReadOnly = True
        Me.TextBox_Profondeur.Size = New System.Drawing.Size(148, 26)
        Me.TextBox_Profondeur.TabIndex = 25
        Me.TextBox_Profondeur.Text = "1"
        Me.TextBox_Profondeur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1019.0!))
        Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 0, 0)
        Me.TLPBottom.Controls.Add(Me.PanelLogo, 0, 0)
        Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPBottom.Location = New System.Drawing.Point(0, 665)
        Me.TLPBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(1221, 200)
        Me.TLPBottom.TabIndex = 3
        '
        'PanelButTertiaires
        '
        Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
        Me.PanelButTertiaires.BackgroundImage = CType(resources.GetObject("PanelButTertiaires.BackgroundImage"), System.Drawing.Image)
        Me.PanelButTertiaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(202, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(1019, 200)
        Me.PanelButTertiaires.TabIndex = 11
        '
        'PanelLogo
        '
        Me.PanelLogo.BackgroundImage = CType(resources.GetObject("PanelLogo.BackgroundImage"), System.Drawing.Image)
        Me.PanelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLogo.Location = New System.Drawing.Point(0, 0)
        Me.PanelLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelLogo.Name = "PanelLogo"
        Me.PanelLogo.Size = New System.Drawing.Size(202, 200)
        Me.PanelLogo.TabIndex = 9
        '
        'FenParametrageConditions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1221, 865)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MinimumSize = New System.Drawing.Size(1234, 893)
        Me.Name = "FenParametrageConditions"
        Me.Text = "BRIRENEX - TOUR"
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelCentral.ResumeLayout(False)
        Me.TableLayoutPanel_Conteneur.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ImOutil1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imoutil2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Outil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.TrackBar_Vitesse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Profondeur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Avance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLPBottom As TableLayoutPanel
    Friend WithEvents TLPButPrincipaux As TableLayoutPanel
    Friend WithEvents PanelButPrincipaux As Panel
    Friend WithEvents PanelButSecondaires As Panel
    Friend WithEvents PanelCentral As Panel
    Friend WithEvents butFichier As RadioButton
    Friend WithEvents butMiseEnSituation As RadioButton
    Friend WithEvents butParametrage As RadioButton
    Friend WithEvents butSimulation As RadioButton
    Friend WithEvents PanelButTertiaires As Panel
    Friend WithEvents TLPButSecondaires As TableLayoutPanel
    Friend WithEvents PanelLogo As Panel
    Friend WithEvents butCarteControle As RadioButton
    Friend WithEvents butConditions As RadioButton
    Friend WithEvents butSimulateur As RadioButton
    Friend WithEvents TrackBar_Outil As TrackBar
    Public WithEvents ImOutil1 As PictureBox
    Friend WithEvents TrackBar_Avance As TrackBar
    Friend WithEvents TrackBar_Profondeur As TrackBar
    Friend WithEvents TrackBar_Vitesse As TrackBar
    Friend WithEvents TextBox_Avance As TextBox
    Friend WithEvents TextBox_Profondeur As TextBox
    Friend WithEvents TextBox_Vitesse As TextBox
    Friend WithEvents Label_Avance As Label
    Friend WithEvents Label_Profondeur As Label
    Friend WithEvents Label_Vitesse As Label
    Public WithEvents Imoutil2 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel_Conteneur As TableLayoutPanel
End Class
