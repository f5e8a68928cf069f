<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenSimulationProd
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenSimulationProd))
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.TLPButSecondaires = New System.Windows.Forms.TableLayoutPanel()
        Me.Capa = New System.Windows.Forms.RadioButton()
        Me.Mesure = New System.Windows.Forms.RadioButton()
        Me.butProduction = New System.Windows.Forms.RadioButton()
        Me.CommandCmc = New System.Windows.Forms.RadioButton()
        Me.aff_cartes = New System.Windows.Forms.Button()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Indiqu1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.TLPTop = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox_Clock = New System.Windows.Forms.PictureBox()
        Me.Label_Production = New System.Windows.Forms.Label()
        Me.TextBox_Euro = New System.Windows.Forms.TextBox()
        Me.TextBox_Production = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TBHeure = New System.Windows.Forms.TextBox()
        Me.TBJour = New System.Windows.Forms.TextBox()
        Me.PictureBox_Euro = New System.Windows.Forms.PictureBox()
        Me.NumericUpDownProdQte = New System.Windows.Forms.NumericUpDown()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.TLPBottomProd = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Production = New System.Windows.Forms.Button()
        Me.PanProdDesTech = New System.Windows.Forms.Panel()
        Me.TLPBottomProdOptions = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBoxProdLong = New System.Windows.Forms.PictureBox()
        Me.HScrollBarProdLong = New System.Windows.Forms.HScrollBar()
        Me.TextBoxProdLong = New System.Windows.Forms.TextBox()
        Me.HScrollBarProdDiam = New System.Windows.Forms.HScrollBar()
        Me.TextBoxProdDiam = New System.Windows.Forms.TextBox()
        Me.PictureBoxProdDiam = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButValider = New System.Windows.Forms.Button()
        Me.But_ChangerPlaquette = New System.Windows.Forms.Button()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Horloge = New System.Windows.Forms.Timer(Me.components)
        Me.Horloge2 = New System.Windows.Forms.Timer(Me.components)
        Me.temps_total = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSimu = New System.Windows.Forms.Timer(Me.components)
        Me.TLPButPrincipaux.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelCentral.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Indiqu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.TLPTop.SuspendLayout()
        CType(Me.PictureBox_Clock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox_Euro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownProdQte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButTertiaires.SuspendLayout()
        Me.TLPBottomProd.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TLPBottomProdOptions.SuspendLayout()
        CType(Me.PictureBoxProdLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxProdDiam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TLPBottom.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TLPButPrincipaux.Name = "TLPButPrincipaux"
        Me.TLPButPrincipaux.RowCount = 4
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPButPrincipaux.Size = New System.Drawing.Size(134, 432)
        Me.TLPButPrincipaux.TabIndex = 6
        '
        'butFichier
        '
        Me.butFichier.Appearance = System.Windows.Forms.Appearance.Button
        Me.butFichier.AutoSize = True
        Me.butFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butFichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFichier.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butFichier.Location = New System.Drawing.Point(3, 327)
        Me.butFichier.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butFichier.Name = "butFichier"
        Me.butFichier.Size = New System.Drawing.Size(128, 102)
        Me.butFichier.TabIndex = 13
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
        Me.butMiseEnSituation.Location = New System.Drawing.Point(3, 219)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(128, 102)
        Me.butMiseEnSituation.TabIndex = 12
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
        Me.butParametrage.Location = New System.Drawing.Point(3, 111)
        Me.butParametrage.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butParametrage.Name = "butParametrage"
        Me.butParametrage.Size = New System.Drawing.Size(128, 102)
        Me.butParametrage.TabIndex = 11
        Me.butParametrage.Text = "Paramétrage"
        Me.butParametrage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butParametrage.UseVisualStyleBackColor = True
        '
        'butSimulation
        '
        Me.butSimulation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butSimulation.AutoSize = True
        Me.butSimulation.Checked = True
        Me.butSimulation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butSimulation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSimulation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butSimulation.Location = New System.Drawing.Point(3, 3)
        Me.butSimulation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butSimulation.Name = "butSimulation"
        Me.butSimulation.Size = New System.Drawing.Size(128, 102)
        Me.butSimulation.TabIndex = 9
        Me.butSimulation.TabStop = True
        Me.butSimulation.Text = "Simulation"
        Me.butSimulation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butSimulation.UseVisualStyleBackColor = True
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Controls.Add(Me.TLPButPrincipaux)
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(134, 432)
        Me.PanelButPrincipaux.TabIndex = 8
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Controls.Add(Me.TLPButSecondaires)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(134, 0)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(109, 432)
        Me.PanelButSecondaires.TabIndex = 9
        '
        'TLPButSecondaires
        '
        Me.TLPButSecondaires.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPButSecondaires.BackgroundImage = CType(resources.GetObject("TLPButSecondaires.BackgroundImage"), System.Drawing.Image)
        Me.TLPButSecondaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButSecondaires.ColumnCount = 1
        Me.TLPButSecondaires.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButSecondaires.Controls.Add(Me.Capa, 0, 2)
        Me.TLPButSecondaires.Controls.Add(Me.Mesure, 0, 1)
        Me.TLPButSecondaires.Controls.Add(Me.butProduction, 0, 0)
        Me.TLPButSecondaires.Controls.Add(Me.CommandCmc, 0, 3)
        Me.TLPButSecondaires.Controls.Add(Me.aff_cartes, 0, 4)
        Me.TLPButSecondaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPButSecondaires.Location = New System.Drawing.Point(0, 0)
        Me.TLPButSecondaires.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPButSecondaires.Name = "TLPButSecondaires"
        Me.TLPButSecondaires.RowCount = 5
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPButSecondaires.Size = New System.Drawing.Size(109, 432)
        Me.TLPButSecondaires.TabIndex = 10
        '
        'Capa
        '
        Me.Capa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Capa.Appearance = System.Windows.Forms.Appearance.Button
        Me.Capa.BackgroundImage = CType(resources.GetObject("Capa.BackgroundImage"), System.Drawing.Image)
        Me.Capa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Capa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capa.Location = New System.Drawing.Point(9, 175)
        Me.Capa.Name = "Capa"
        Me.Capa.Size = New System.Drawing.Size(90, 80)
        Me.Capa.TabIndex = 11
        Me.Capa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Capa.UseVisualStyleBackColor = True
        '
        'Mesure
        '
        Me.Mesure.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Mesure.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mesure.BackgroundImage = CType(resources.GetObject("Mesure.BackgroundImage"), System.Drawing.Image)
        Me.Mesure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mesure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mesure.Location = New System.Drawing.Point(9, 89)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(90, 80)
        Me.Mesure.TabIndex = 10
        Me.Mesure.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Mesure.UseVisualStyleBackColor = True
        '
        'butProduction
        '
        Me.butProduction.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butProduction.Appearance = System.Windows.Forms.Appearance.Button
        Me.butProduction.BackgroundImage = CType(resources.GetObject("butProduction.BackgroundImage"), System.Drawing.Image)
        Me.butProduction.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butProduction.Checked = True
        Me.butProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butProduction.Location = New System.Drawing.Point(9, 3)
        Me.butProduction.Name = "butProduction"
        Me.butProduction.Size = New System.Drawing.Size(90, 80)
        Me.butProduction.TabIndex = 9
        Me.butProduction.TabStop = True
        Me.butProduction.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butProduction.UseVisualStyleBackColor = True
        '
        'CommandCmc
        '
        Me.CommandCmc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CommandCmc.Appearance = System.Windows.Forms.Appearance.Button
        Me.CommandCmc.BackgroundImage = CType(resources.GetObject("CommandCmc.BackgroundImage"), System.Drawing.Image)
        Me.CommandCmc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CommandCmc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandCmc.Location = New System.Drawing.Point(9, 261)
        Me.CommandCmc.Name = "CommandCmc"
        Me.CommandCmc.Size = New System.Drawing.Size(90, 80)
        Me.CommandCmc.TabIndex = 12
        Me.CommandCmc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CommandCmc.UseVisualStyleBackColor = True
        '
        'aff_cartes
        '
        Me.aff_cartes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.aff_cartes.BackgroundImage = CType(resources.GetObject("aff_cartes.BackgroundImage"), System.Drawing.Image)
        Me.aff_cartes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.aff_cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cartes.Location = New System.Drawing.Point(9, 348)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(90, 80)
        Me.aff_cartes.TabIndex = 13
        Me.aff_cartes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.aff_cartes.UseVisualStyleBackColor = True
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.Panel1)
        Me.PanelCentral.Controls.Add(Me.PanelTop)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(243, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 432)
        Me.PanelCentral.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Indiqu1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(571, 357)
        Me.Panel1.TabIndex = 14
        '
        'Indiqu1
        '
        Me.Indiqu1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Indiqu1.BackgroundImage = CType(resources.GetObject("Indiqu1.BackgroundImage"), System.Drawing.Image)
        Me.Indiqu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Indiqu1.Location = New System.Drawing.Point(403, 14)
        Me.Indiqu1.Name = "Indiqu1"
        Me.Indiqu1.Size = New System.Drawing.Size(147, 114)
        Me.Indiqu1.TabIndex = 2
        Me.Indiqu1.TabStop = False
        Me.Indiqu1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.Tour_Gif
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(571, 357)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PanelTop
        '
        Me.PanelTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTop.Controls.Add(Me.TLPTop)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(571, 75)
        Me.PanelTop.TabIndex = 13
        '
        'TLPTop
        '
        Me.TLPTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TLPTop.ColumnCount = 6
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.98774!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.46235!))
        Me.TLPTop.Controls.Add(Me.PictureBox_Clock, 0, 0)
        Me.TLPTop.Controls.Add(Me.Label_Production, 4, 0)
        Me.TLPTop.Controls.Add(Me.TextBox_Euro, 3, 0)
        Me.TLPTop.Controls.Add(Me.TextBox_Production, 5, 0)
        Me.TLPTop.Controls.Add(Me.TableLayoutPanel4, 1, 0)
        Me.TLPTop.Controls.Add(Me.PictureBox_Euro, 2, 0)
        Me.TLPTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.TLPTop.Location = New System.Drawing.Point(0, 0)
        Me.TLPTop.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPTop.Name = "TLPTop"
        Me.TLPTop.RowCount = 1
        Me.TLPTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPTop.Size = New System.Drawing.Size(569, 75)
        Me.TLPTop.TabIndex = 13
        '
        'PictureBox_Clock
        '
        Me.PictureBox_Clock.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox_Clock.BackgroundImage = CType(resources.GetObject("PictureBox_Clock.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Clock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Clock.Location = New System.Drawing.Point(15, 5)
        Me.PictureBox_Clock.Name = "PictureBox_Clock"
        Me.PictureBox_Clock.Size = New System.Drawing.Size(63, 65)
        Me.PictureBox_Clock.TabIndex = 0
        Me.PictureBox_Clock.TabStop = False
        '
        'Label_Production
        '
        Me.Label_Production.AutoSize = True
        Me.Label_Production.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Production.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Production.Location = New System.Drawing.Point(379, 0)
        Me.Label_Production.Name = "Label_Production"
        Me.Label_Production.Size = New System.Drawing.Size(90, 75)
        Me.Label_Production.TabIndex = 2
        Me.Label_Production.Text = "Production"
        Me.Label_Production.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Euro
        '
        Me.TextBox_Euro.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Euro.BackColor = System.Drawing.Color.White
        Me.TextBox_Euro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Euro.Location = New System.Drawing.Point(285, 26)
        Me.TextBox_Euro.Name = "TextBox_Euro"
        Me.TextBox_Euro.ReadOnly = True
        Me.TextBox_Euro.Size = New System.Drawing.Size(88, 22)
        Me.TextBox_Euro.TabIndex = 4
        Me.TextBox_Euro.Text = "0"
        Me.TextBox_Euro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Production
        '
        Me.TextBox_Production.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Production.BackColor = System.Drawing.Color.White
        Me.TextBox_Production.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Production.Location = New System.Drawing.Point(475, 26)
        Me.TextBox_Production.Name = "TextBox_Production"
        Me.TextBox_Production.ReadOnly = True
        Me.TextBox_Production.Size = New System.Drawing.Size(91, 22)
        Me.TextBox_Production.TabIndex = 5
        Me.TextBox_Production.Text = "0"
        Me.TextBox_Production.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TBHeure, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TBJour, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(94, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(94, 75)
        Me.TableLayoutPanel4.TabIndex = 6
        '
        'TBHeure
        '
        Me.TBHeure.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBHeure.BackColor = System.Drawing.Color.White
        Me.TBHeure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBHeure.Location = New System.Drawing.Point(3, 40)
        Me.TBHeure.Name = "TBHeure"
        Me.TBHeure.ReadOnly = True
        Me.TBHeure.Size = New System.Drawing.Size(88, 22)
        Me.TBHeure.TabIndex = 13
        Me.TBHeure.Text = "05:00"
        Me.TBHeure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBJour
        '
        Me.TBJour.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBJour.BackColor = System.Drawing.Color.White
        Me.TBJour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBJour.Location = New System.Drawing.Point(3, 12)
        Me.TBJour.Name = "TBJour"
        Me.TBJour.ReadOnly = True
        Me.TBJour.Size = New System.Drawing.Size(88, 22)
        Me.TBJour.TabIndex = 12
        Me.TBJour.Text = "Lundi"
        Me.TBJour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Euro
        '
        Me.PictureBox_Euro.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox_Euro.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Euro.BackgroundImage = CType(resources.GetObject("PictureBox_Euro.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Euro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Euro.Location = New System.Drawing.Point(234, 11)
        Me.PictureBox_Euro.Name = "PictureBox_Euro"
        Me.PictureBox_Euro.Size = New System.Drawing.Size(45, 52)
        Me.PictureBox_Euro.TabIndex = 1
        Me.PictureBox_Euro.TabStop = False
        '
        'NumericUpDownProdQte
        '
        Me.NumericUpDownProdQte.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDownProdQte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownProdQte.Location = New System.Drawing.Point(20, 3)
        Me.NumericUpDownProdQte.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownProdQte.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownProdQte.Name = "NumericUpDownProdQte"
        Me.NumericUpDownProdQte.Size = New System.Drawing.Size(76, 26)
        Me.NumericUpDownProdQte.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.NumericUpDownProdQte, "Quantité à produire")
        Me.NumericUpDownProdQte.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PanelLogo
        '
        Me.PanelLogo.BackgroundImage = CType(resources.GetObject("PanelLogo.BackgroundImage"), System.Drawing.Image)
        Me.PanelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLogo.Location = New System.Drawing.Point(0, 0)
        Me.PanelLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelLogo.Name = "PanelLogo"
        Me.PanelLogo.Size = New System.Drawing.Size(135, 130)
        Me.PanelLogo.TabIndex = 9
        '
        'PanelButTertiaires
        '
        Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
        Me.PanelButTertiaires.BackgroundImage = CType(resources.GetObject("PanelButTertiaires.BackgroundImage"), System.Drawing.Image)
        Me.PanelButTertiaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelButTertiaires.Controls.Add(Me.TLPBottomProd)
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(135, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(679, 130)
        Me.PanelButTertiaires.TabIndex = 11
        '
        'TLPBottomProd
        '
        Me.TLPBottomProd.BackColor = System.Drawing.Color.Transparent
        Me.TLPBottomProd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottomProd.ColumnCount = 3
        Me.TLPBottomProd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TLPBottomProd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 77.86259!))
        Me.TLPBottomProd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.13741!))
        Me.TLPBottomProd.Controls.Add(Me.TableLayoutPanel2, 2, 0)
        Me.TLPBottomProd.Controls.Add(Me.PanProdDesTech, 0, 0)
        Me.TLPBottomProd.Controls.Add(Me.TLPBottomProdOptions, 1, 0)
        Me.TLPBottomProd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPBottomProd.Location = New System.Drawing.Point(0, 0)
        Me.TLPBottomProd.Name = "TLPBottomProd"
        Me.TLPBottomProd.RowCount = 1
        Me.TLPBottomProd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottomProd.Size = New System.Drawing.Size(679, 130)
        Me.TLPBottomProd.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Production, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDownProdQte, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(562, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.61539!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.38461!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(117, 130)
        Me.TableLayoutPanel2.TabIndex = 14
        '
        'Production
        '
        Me.Production.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Production.BackgroundImage = CType(resources.GetObject("Production.BackgroundImage"), System.Drawing.Image)
        Me.Production.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Production.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Production.Location = New System.Drawing.Point(14, 45)
        Me.Production.Name = "Production"
        Me.Production.Size = New System.Drawing.Size(88, 72)
        Me.Production.TabIndex = 0
        Me.Production.Text = "Produire"
        Me.Production.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Production.UseVisualStyleBackColor = True
        '
        'PanProdDesTech
        '
        Me.PanProdDesTech.BackgroundImage = CType(resources.GetObject("PanProdDesTech.BackgroundImage"), System.Drawing.Image)
        Me.PanProdDesTech.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanProdDesTech.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanProdDesTech.Location = New System.Drawing.Point(0, 0)
        Me.PanProdDesTech.Margin = New System.Windows.Forms.Padding(0)
        Me.PanProdDesTech.Name = "PanProdDesTech"
        Me.PanProdDesTech.Size = New System.Drawing.Size(155, 130)
        Me.PanProdDesTech.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.PanProdDesTech, "Dessin technique de la pièce à produire")
        '
        'TLPBottomProdOptions
        '
        Me.TLPBottomProdOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPBottomProdOptions.ColumnCount = 5
        Me.TLPBottomProdOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.94535!))
        Me.TLPBottomProdOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.185792!))
        Me.TLPBottomProdOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.04372!))
        Me.TLPBottomProdOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.93443!))
        Me.TLPBottomProdOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.71038!))
        Me.TLPBottomProdOptions.Controls.Add(Me.PictureBoxProdLong, 0, 1)
        Me.TLPBottomProdOptions.Controls.Add(Me.HScrollBarProdLong, 2, 1)
        Me.TLPBottomProdOptions.Controls.Add(Me.TextBoxProdLong, 3, 1)
        Me.TLPBottomProdOptions.Controls.Add(Me.HScrollBarProdDiam, 2, 0)
        Me.TLPBottomProdOptions.Controls.Add(Me.TextBoxProdDiam, 3, 0)
        Me.TLPBottomProdOptions.Controls.Add(Me.PictureBoxProdDiam, 0, 0)
        Me.TLPBottomProdOptions.Controls.Add(Me.Panel2, 4, 0)
        Me.TLPBottomProdOptions.Location = New System.Drawing.Point(155, 1)
        Me.TLPBottomProdOptions.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPBottomProdOptions.Name = "TLPBottomProdOptions"
        Me.TLPBottomProdOptions.RowCount = 2
        Me.TLPBottomProdOptions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPBottomProdOptions.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPBottomProdOptions.Size = New System.Drawing.Size(407, 128)
        Me.TLPBottomProdOptions.TabIndex = 1
        '
        'PictureBoxProdLong
        '
        Me.PictureBoxProdLong.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxProdLong.BackgroundImage = CType(resources.GetObject("PictureBoxProdLong.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxProdLong.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxProdLong.Location = New System.Drawing.Point(5, 66)
        Me.PictureBoxProdLong.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxProdLong.Name = "PictureBoxProdLong"
        Me.PictureBoxProdLong.Size = New System.Drawing.Size(70, 59)
        Me.PictureBoxProdLong.TabIndex = 53
        Me.PictureBoxProdLong.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxProdLong, "Réglage sur longueur")
        '
        'HScrollBarProdLong
        '
        Me.HScrollBarProdLong.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HScrollBarProdLong.Location = New System.Drawing.Point(88, 83)
        Me.HScrollBarProdLong.Maximum = 409
        Me.HScrollBarProdLong.Name = "HScrollBarProdLong"
        Me.HScrollBarProdLong.Size = New System.Drawing.Size(97, 25)
        Me.HScrollBarProdLong.TabIndex = 51
        Me.HScrollBarProdLong.Value = 200
        '
        'TextBoxProdLong
        '
        Me.TextBoxProdLong.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBoxProdLong.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBoxProdLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProdLong.Location = New System.Drawing.Point(185, 83)
        Me.TextBoxProdLong.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBoxProdLong.MaxLength = 6
        Me.TextBoxProdLong.Name = "TextBoxProdLong"
        Me.TextBoxProdLong.Size = New System.Drawing.Size(56, 26)
        Me.TextBoxProdLong.TabIndex = 5
        Me.TextBoxProdLong.Text = "0,000"
        Me.TextBoxProdLong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxProdLong, "Min : -0,200 / Max : 0,200")
        '
        'HScrollBarProdDiam
        '
        Me.HScrollBarProdDiam.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HScrollBarProdDiam.Location = New System.Drawing.Point(88, 19)
        Me.HScrollBarProdDiam.Maximum = 409
        Me.HScrollBarProdDiam.Name = "HScrollBarProdDiam"
        Me.HScrollBarProdDiam.Size = New System.Drawing.Size(97, 25)
        Me.HScrollBarProdDiam.TabIndex = 50
        Me.HScrollBarProdDiam.Value = 200
        '
        'TextBoxProdDiam
        '
        Me.TextBoxProdDiam.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBoxProdDiam.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBoxProdDiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProdDiam.Location = New System.Drawing.Point(185, 19)
        Me.TextBoxProdDiam.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBoxProdDiam.MaxLength = 6
        Me.TextBoxProdDiam.Name = "TextBoxProdDiam"
        Me.TextBoxProdDiam.Size = New System.Drawing.Size(56, 26)
        Me.TextBoxProdDiam.TabIndex = 4
        Me.TextBoxProdDiam.Text = "0,000"
        Me.TextBoxProdDiam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxProdDiam, "Min : -0,200 / Max : 0,200")
        '
        'PictureBoxProdDiam
        '
        Me.PictureBoxProdDiam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxProdDiam.BackgroundImage = CType(resources.GetObject("PictureBoxProdDiam.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxProdDiam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxProdDiam.Location = New System.Drawing.Point(5, 4)
        Me.PictureBoxProdDiam.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxProdDiam.Name = "PictureBoxProdDiam"
        Me.PictureBoxProdDiam.Size = New System.Drawing.Size(70, 55)
        Me.PictureBoxProdDiam.TabIndex = 52
        Me.PictureBoxProdDiam.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxProdDiam, "Réglage sur diamètre")
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButValider)
        Me.Panel2.Controls.Add(Me.But_ChangerPlaquette)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(244, 3)
        Me.Panel2.Name = "Panel2"
        Me.TLPBottomProdOptions.SetRowSpan(Me.Panel2, 2)
        Me.Panel2.Size = New System.Drawing.Size(160, 122)
        Me.Panel2.TabIndex = 54
        '
        'ButValider
        '
        Me.ButValider.BackgroundImage = CType(resources.GetObject("ButValider.BackgroundImage"), System.Drawing.Image)
        Me.ButValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButValider.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButValider.Location = New System.Drawing.Point(6, 14)
        Me.ButValider.Name = "ButValider"
        Me.ButValider.Size = New System.Drawing.Size(74, 86)
        Me.ButValider.TabIndex = 8
        Me.ButValider.Text = "Valider"
        Me.ButValider.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.ButValider, "Cliquer pour valider les réglages effectués")
        Me.ButValider.UseVisualStyleBackColor = True
        '
        'But_ChangerPlaquette
        '
        Me.But_ChangerPlaquette.BackgroundImage = CType(resources.GetObject("But_ChangerPlaquette.BackgroundImage"), System.Drawing.Image)
        Me.But_ChangerPlaquette.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.But_ChangerPlaquette.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_ChangerPlaquette.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_ChangerPlaquette.Location = New System.Drawing.Point(82, 14)
        Me.But_ChangerPlaquette.Name = "But_ChangerPlaquette"
        Me.But_ChangerPlaquette.Size = New System.Drawing.Size(75, 86)
        Me.But_ChangerPlaquette.TabIndex = 7
        Me.But_ChangerPlaquette.Text = "Changer plaquette"
        Me.But_ChangerPlaquette.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.But_ChangerPlaquette, "Changer de plaquette")
        Me.But_ChangerPlaquette.UseVisualStyleBackColor = True
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 678.0!))
        Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 0, 0)
        Me.TLPBottom.Controls.Add(Me.PanelLogo, 0, 0)
        Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPBottom.Location = New System.Drawing.Point(0, 432)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(814, 130)
        Me.TLPBottom.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Interval = 80
        '
        'Horloge
        '
        Me.Horloge.Interval = 400
        '
        'Horloge2
        '
        Me.Horloge2.Interval = 800
        '
        'temps_total
        '
        Me.temps_total.Interval = 10000
        '
        'TimerSimu
        '
        Me.TimerSimu.Interval = 7000
        '
        'FenSimulationProd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.MinimumSize = New System.Drawing.Size(828, 594)
        Me.Name = "FenSimulationProd"
        Me.Text = "BRIRENEX - TOUR"
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelCentral.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Indiqu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.TLPTop.ResumeLayout(False)
        Me.TLPTop.PerformLayout()
        CType(Me.PictureBox_Clock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBox_Euro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownProdQte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButTertiaires.ResumeLayout(False)
        Me.TLPBottomProd.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TLPBottomProdOptions.ResumeLayout(False)
        Me.TLPBottomProdOptions.PerformLayout()
        CType(Me.PictureBoxProdLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxProdDiam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TLPBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TLPButPrincipaux As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelButPrincipaux As System.Windows.Forms.Panel
    Friend WithEvents PanelButSecondaires As System.Windows.Forms.Panel
    Friend WithEvents PanelCentral As System.Windows.Forms.Panel
    Friend WithEvents butFichier As System.Windows.Forms.RadioButton
    Friend WithEvents butMiseEnSituation As System.Windows.Forms.RadioButton
    Friend WithEvents butParametrage As System.Windows.Forms.RadioButton
    Friend WithEvents butSimulation As System.Windows.Forms.RadioButton
    Friend WithEvents TLPButSecondaires As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Capa As System.Windows.Forms.RadioButton
    Friend WithEvents Mesure As System.Windows.Forms.RadioButton
    Friend WithEvents butProduction As System.Windows.Forms.RadioButton
    Friend WithEvents CommandCmc As System.Windows.Forms.RadioButton
    Friend WithEvents aff_cartes As System.Windows.Forms.Button
    Friend WithEvents PanelLogo As System.Windows.Forms.Panel
    Friend WithEvents PanelButTertiaires As System.Windows.Forms.Panel
    Friend WithEvents TLPBottom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents TLPTop As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox_Clock As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Production As System.Windows.Forms.Label
    Friend WithEvents TextBox_Euro As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Production As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TBHeure As System.Windows.Forms.TextBox
    Friend WithEvents TBJour As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_Euro As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Horloge As System.Windows.Forms.Timer
    Friend WithEvents Horloge2 As System.Windows.Forms.Timer
    Friend WithEvents temps_total As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDownProdQte As System.Windows.Forms.NumericUpDown
    Friend WithEvents TLPBottomProd As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanProdDesTech As System.Windows.Forms.Panel
    Friend WithEvents TLPBottomProdOptions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBoxProdLong As System.Windows.Forms.PictureBox
    Friend WithEvents Production As System.Windows.Forms.Button
    Friend WithEvents HScrollBarProdLong As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBarProdDiam As System.Windows.Forms.HScrollBar
    Friend WithEvents PictureBoxProdDiam As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Indiqu1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButValider As System.Windows.Forms.Button
    Friend WithEvents But_ChangerPlaquette As System.Windows.Forms.Button
    Friend WithEvents TextBoxProdLong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxProdDiam As System.Windows.Forms.TextBox

    Friend WithEvents TimerSimu As System.Windows.Forms.Timer
End Class
