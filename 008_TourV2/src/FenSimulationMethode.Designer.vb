<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenSimulationMethode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenSimulationMethode))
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
        Me.tableau = New SourceGrid.Grid()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.LabelTop = New System.Windows.Forms.Label()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanProdDesTech = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Homme2 = New System.Windows.Forms.PictureBox()
        Me.Label_Operateur2 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Label_Operateur1 = New System.Windows.Forms.Label()
        Me.Button_Calculs = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBoxProdLong = New System.Windows.Forms.PictureBox()
        Me.co = New System.Windows.Forms.RadioButton()
        Me.lo = New System.Windows.Forms.RadioButton()
        Me.di = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox_Operateur1 = New System.Windows.Forms.PictureBox()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelCentral.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PanelButTertiaires.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.Homme2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBoxProdLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPBottom.SuspendLayout()
        CType(Me.PictureBox_Operateur1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.butFichier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butFichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFichier.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butFichier.Location = New System.Drawing.Point(3, 327)
        Me.butFichier.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butFichier.Name = "butFichier"
        Me.butFichier.Size = New System.Drawing.Size(128, 102)
        Me.butFichier.TabIndex = 13
        Me.butFichier.Text = "Fichier"
        Me.butFichier.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butFichier.UseVisualStyleBackColor = True
        '
        'butMiseEnSituation
        '
        Me.butMiseEnSituation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butMiseEnSituation.AutoSize = True
        Me.butMiseEnSituation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butMiseEnSituation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butMiseEnSituation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butMiseEnSituation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butMiseEnSituation.Location = New System.Drawing.Point(3, 219)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(128, 102)
        Me.butMiseEnSituation.TabIndex = 12
        Me.butMiseEnSituation.Text = "Mise En Situation"
        Me.butMiseEnSituation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butMiseEnSituation.UseVisualStyleBackColor = True
        '
        'butParametrage
        '
        Me.butParametrage.Appearance = System.Windows.Forms.Appearance.Button
        Me.butParametrage.AutoSize = True
        Me.butParametrage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butParametrage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butParametrage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butParametrage.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butParametrage.Location = New System.Drawing.Point(3, 111)
        Me.butParametrage.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butParametrage.Name = "butParametrage"
        Me.butParametrage.Size = New System.Drawing.Size(128, 102)
        Me.butParametrage.TabIndex = 11
        Me.butParametrage.Text = "Paramétrage"
        Me.butParametrage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butParametrage.UseVisualStyleBackColor = True
        '
        'butSimulation
        '
        Me.butSimulation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butSimulation.AutoSize = True
        Me.butSimulation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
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
        Me.butSimulation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        Me.Capa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Capa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capa.Location = New System.Drawing.Point(9, 175)
        Me.Capa.Name = "Capa"
        Me.Capa.Size = New System.Drawing.Size(90, 80)
        Me.Capa.TabIndex = 11
        Me.Capa.Text = "Capabilité"
        Me.Capa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Capa.UseVisualStyleBackColor = True
        '
        'Mesure
        '
        Me.Mesure.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Mesure.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mesure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mesure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mesure.Location = New System.Drawing.Point(9, 89)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(90, 80)
        Me.Mesure.TabIndex = 10
        Me.Mesure.Text = "Mesures"
        Me.Mesure.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Mesure.UseVisualStyleBackColor = True
        '
        'butProduction
        '
        Me.butProduction.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butProduction.Appearance = System.Windows.Forms.Appearance.Button
        Me.butProduction.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butProduction.Location = New System.Drawing.Point(9, 3)
        Me.butProduction.Name = "butProduction"
        Me.butProduction.Size = New System.Drawing.Size(90, 80)
        Me.butProduction.TabIndex = 9
        Me.butProduction.Text = "Production"
        Me.butProduction.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butProduction.UseVisualStyleBackColor = True
        '
        'CommandCmc
        '
        Me.CommandCmc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CommandCmc.Appearance = System.Windows.Forms.Appearance.Button
        Me.CommandCmc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CommandCmc.Checked = True
        Me.CommandCmc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandCmc.Location = New System.Drawing.Point(9, 261)
        Me.CommandCmc.Name = "CommandCmc"
        Me.CommandCmc.Size = New System.Drawing.Size(90, 80)
        Me.CommandCmc.TabIndex = 12
        Me.CommandCmc.TabStop = True
        Me.CommandCmc.Text = "Méthode R-R"
        Me.CommandCmc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CommandCmc.UseVisualStyleBackColor = True
        '
        'aff_cartes
        '
        Me.aff_cartes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.aff_cartes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.aff_cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cartes.Location = New System.Drawing.Point(9, 347)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(90, 82)
        Me.aff_cartes.TabIndex = 13
        Me.aff_cartes.Text = "Cartes"
        Me.aff_cartes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.aff_cartes.UseVisualStyleBackColor = True
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.tableau)
        Me.PanelCentral.Controls.Add(Me.PanelTop)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(243, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 432)
        Me.PanelCentral.TabIndex = 10
        '
        'tableau
        '
        Me.tableau.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableau.EnableSort = True
        Me.tableau.Location = New System.Drawing.Point(0, 75)
        Me.tableau.Name = "tableau"
        Me.tableau.OptimizeMode = SourceGrid.CellOptimizeMode.ForRows
        Me.tableau.SelectionMode = SourceGrid.GridSelectionMode.Row
        Me.tableau.Size = New System.Drawing.Size(571, 357)
        Me.tableau.TabIndex = 70
        Me.tableau.TabStop = True
        Me.tableau.ToolTipText = ""
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PanelTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTop.Controls.Add(Me.LabelTop)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(571, 75)
        Me.PanelTop.TabIndex = 0
        '
        'LabelTop
        '
        Me.LabelTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.LabelTop.AutoSize = True
        Me.LabelTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTop.Location = New System.Drawing.Point(50, 25)
        Me.LabelTop.Name = "LabelTop"
        Me.LabelTop.Size = New System.Drawing.Size(471, 25)
        Me.LabelTop.TabIndex = 0
        Me.LabelTop.Text = "Méthode R et R (Méthode de Charbonneau)"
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
        Me.PanelButTertiaires.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(135, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(679, 130)
        Me.PanelButTertiaires.TabIndex = 11
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.75815!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.83876!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.0789!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.32418!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanProdDesTech, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Calculs, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(679, 130)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PanProdDesTech
        '
        Me.PanProdDesTech.BackgroundImage = CType(resources.GetObject("PanProdDesTech.BackgroundImage"), System.Drawing.Image)
        Me.PanProdDesTech.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanProdDesTech.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanProdDesTech.Location = New System.Drawing.Point(0, 0)
        Me.PanProdDesTech.Margin = New System.Windows.Forms.Padding(0)
        Me.PanProdDesTech.Name = "PanProdDesTech"
        Me.PanProdDesTech.Size = New System.Drawing.Size(154, 130)
        Me.PanProdDesTech.TabIndex = 15
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Homme2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_Operateur2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Image1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label_Operateur1, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(257, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 26.15385!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 73.84615!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(220, 130)
        Me.TableLayoutPanel3.TabIndex = 13
        '
        'Homme2
        '
        Me.Homme2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Homme2.BackgroundImage = CType(resources.GetObject("Homme2.BackgroundImage"), System.Drawing.Image)
        Me.Homme2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Homme2.Location = New System.Drawing.Point(9, 34)
        Me.Homme2.Margin = New System.Windows.Forms.Padding(0)
        Me.Homme2.Name = "Homme2"
        Me.Homme2.Size = New System.Drawing.Size(91, 96)
        Me.Homme2.TabIndex = 13
        Me.Homme2.TabStop = False
        '
        'Label_Operateur2
        '
        Me.Label_Operateur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Operateur2.Location = New System.Drawing.Point(113, 0)
        Me.Label_Operateur2.Name = "Label_Operateur2"
        Me.Label_Operateur2.Size = New System.Drawing.Size(104, 34)
        Me.Label_Operateur2.TabIndex = 7
        Me.Label_Operateur2.Text = "Opérateur 2"
        Me.Label_Operateur2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Image1
        '
        Me.Image1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Image1.BackgroundImage = CType(resources.GetObject("Image1.BackgroundImage"), System.Drawing.Image)
        Me.Image1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Image1.Location = New System.Drawing.Point(119, 34)
        Me.Image1.Margin = New System.Windows.Forms.Padding(0)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(91, 96)
        Me.Image1.TabIndex = 14
        Me.Image1.TabStop = False
        '
        'Label_Operateur1
        '
        Me.Label_Operateur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Operateur1.Location = New System.Drawing.Point(3, 0)
        Me.Label_Operateur1.Name = "Label_Operateur1"
        Me.Label_Operateur1.Size = New System.Drawing.Size(104, 34)
        Me.Label_Operateur1.TabIndex = 5
        Me.Label_Operateur1.Text = "Opérateur 1"
        Me.Label_Operateur1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Calculs
        '
        Me.Button_Calculs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_Calculs.BackgroundImage = CType(resources.GetObject("Button_Calculs.BackgroundImage"), System.Drawing.Image)
        Me.Button_Calculs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Calculs.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Calculs.Location = New System.Drawing.Point(586, 16)
        Me.Button_Calculs.Name = "Button_Calculs"
        Me.Button_Calculs.Size = New System.Drawing.Size(84, 98)
        Me.Button_Calculs.TabIndex = 14
        Me.Button_Calculs.Text = "Calcul"
        Me.Button_Calculs.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Calculs.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBoxProdLong, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.co, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lo, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.di, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox4, 0, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(154, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(100, 130)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'PictureBoxProdLong
        '
        Me.PictureBoxProdLong.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxProdLong.BackgroundImage = CType(resources.GetObject("PictureBoxProdLong.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxProdLong.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxProdLong.Location = New System.Drawing.Point(2, 44)
        Me.PictureBoxProdLong.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxProdLong.Name = "PictureBoxProdLong"
        Me.PictureBoxProdLong.Size = New System.Drawing.Size(76, 40)
        Me.PictureBoxProdLong.TabIndex = 54
        Me.PictureBoxProdLong.TabStop = False
        '
        'co
        '
        Me.co.AutoSize = True
        Me.co.Dock = System.Windows.Forms.DockStyle.Left
        Me.co.Location = New System.Drawing.Point(83, 89)
        Me.co.Name = "co"
        Me.co.Size = New System.Drawing.Size(14, 38)
        Me.co.TabIndex = 2
        Me.co.UseVisualStyleBackColor = True
        '
        'lo
        '
        Me.lo.AutoSize = True
        Me.lo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lo.Location = New System.Drawing.Point(83, 46)
        Me.lo.Name = "lo"
        Me.lo.Size = New System.Drawing.Size(14, 37)
        Me.lo.TabIndex = 1
        Me.lo.UseVisualStyleBackColor = True
        '
        'di
        '
        Me.di.AutoSize = True
        Me.di.Checked = True
        Me.di.Dock = System.Windows.Forms.DockStyle.Left
        Me.di.Location = New System.Drawing.Point(83, 3)
        Me.di.Name = "di"
        Me.di.Size = New System.Drawing.Size(14, 37)
        Me.di.TabIndex = 0
        Me.di.TabStop = True
        Me.di.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(6, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(67, 37)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(6, 89)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(67, 38)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(480, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 112)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Cliquez sur un opérateur pour déclencher les mesures d'une série de 10 pièces."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 679.0!))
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
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioButton1.Location = New System.Drawing.Point(83, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 37)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'PictureBox_Operateur1
        '
        Me.PictureBox_Operateur1.BackgroundImage = CType(resources.GetObject("PictureBox_Operateur1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Operateur1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Operateur1.Location = New System.Drawing.Point(0, 34)
        Me.PictureBox_Operateur1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox_Operateur1.Name = "PictureBox_Operateur1"
        Me.PictureBox_Operateur1.Size = New System.Drawing.Size(91, 96)
        Me.PictureBox_Operateur1.TabIndex = 13
        Me.PictureBox_Operateur1.TabStop = False
        '
        'FenSimulationMethode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.MinimumSize = New System.Drawing.Size(830, 600)
        Me.Name = "FenSimulationMethode"
        Me.Text = "BRIRENEX - TOUR"
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelCentral.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelButTertiaires.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.Homme2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBoxProdLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPBottom.ResumeLayout(False)
        CType(Me.PictureBox_Operateur1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents PanelLogo As System.Windows.Forms.Panel
    Friend WithEvents PanelButTertiaires As System.Windows.Forms.Panel
    Friend WithEvents TLPBottom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents aff_cartes As Button
    Friend WithEvents PanelTop As Panel
    Friend WithEvents LabelTop As Label
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents PictureBox_Operateur1 As PictureBox
    Friend WithEvents tableau As SourceGrid.Grid
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PanProdDesTech As Panel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Homme2 As PictureBox
    Friend WithEvents Label_Operateur2 As Label
    Friend WithEvents Image1 As PictureBox
    Friend WithEvents Button_Calculs As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents co As RadioButton
    Friend WithEvents lo As RadioButton
    Friend WithEvents di As RadioButton
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBoxProdLong As PictureBox
    Friend WithEvents Label_Operateur1 As Label
End Class
