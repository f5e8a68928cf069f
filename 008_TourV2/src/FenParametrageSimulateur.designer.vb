<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenParametrageSimulateur
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenParametrageSimulateur))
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
Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
Me.Frame2 = New System.Windows.Forms.GroupBox()
Me.Prod3 = New System.Windows.Forms.RadioButton()
Me.Prod2 = New System.Windows.Forms.RadioButton()
Me.Prod1 = New System.Windows.Forms.RadioButton()
Me.Frame1 = New System.Windows.Forms.GroupBox()
Me.TypeCR = New System.Windows.Forms.RadioButton()
Me.TypeSPC = New System.Windows.Forms.RadioButton()
Me.capa_choix = New System.Windows.Forms.GroupBox()
Me.Cmd_capa = New System.Windows.Forms.HScrollBar()
Me.ICm = New System.Windows.Forms.Label()
Me.capa_mach = New System.Windows.Forms.Label()
Me.Panel1 = New System.Windows.Forms.Panel()
Me.GroupBox1 = New System.Windows.Forms.GroupBox()
Me.Label1 = New System.Windows.Forms.Label()
Me.FancyStyleToggleSwitch = New JCS.ToggleSwitch()
Me.Capa = New System.Windows.Forms.GroupBox()
Me.Option2 = New System.Windows.Forms.RadioButton()
Me.Option1 = New System.Windows.Forms.RadioButton()
Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
Me.PanelButTertiaires = New System.Windows.Forms.Panel()
Me.TLPParamSimulBottom = New System.Windows.Forms.TableLayoutPanel()
Me.PanelLogo = New System.Windows.Forms.Panel()
Me.PanelButPrincipaux.SuspendLayout()
Me.TLPButPrincipaux.SuspendLayout()
Me.PanelButSecondaires.SuspendLayout()
Me.TLPButSecondaires.SuspendLayout()
Me.PanelCentral.SuspendLayout()
Me.TableLayoutPanel1.SuspendLayout()
Me.Frame2.SuspendLayout()
Me.Frame1.SuspendLayout()
Me.capa_choix.SuspendLayout()
Me.Panel1.SuspendLayout()
Me.GroupBox1.SuspendLayout()
Me.Capa.SuspendLayout()
Me.TLPBottom.SuspendLayout()
Me.PanelButTertiaires.SuspendLayout()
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
Me.TLPButPrincipaux.BackgroundImage = CType(resources.GetObject("TLPButPrincipaux.BackgroundImage"),System.Drawing.Image)
Me.TLPButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.TLPButPrincipaux.ColumnCount = 1
Me.TLPButPrincipaux.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
Me.TLPButPrincipaux.Controls.Add(Me.butFichier, 0, 3)
Me.TLPButPrincipaux.Controls.Add(Me.butMiseEnSituation, 0, 2)
Me.TLPButPrincipaux.Controls.Add(Me.butParametrage, 0, 1)
Me.TLPButPrincipaux.Controls.Add(Me.butSimulation, 0, 0)
Me.TLPButPrincipaux.Dock = System.Windows.Forms.DockStyle.Fill
Me.TLPButPrincipaux.Location = New System.Drawing.Point(0, 0)
Me.TLPButPrincipaux.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.TLPButPrincipaux.Name = "TLPButPrincipaux"
Me.TLPButPrincipaux.RowCount = 4
Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25!))
Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25!))
Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25!))
Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25!))
Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31!))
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
Me.TLPButSecondaires.BackgroundImage = CType(resources.GetObject("TLPButSecondaires.BackgroundImage"),System.Drawing.Image)
Me.TLPButSecondaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.TLPButSecondaires.ColumnCount = 1
Me.TLPButSecondaires.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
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
Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31!))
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
Me.PanelCentral.Controls.Add(Me.TableLayoutPanel1)
Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
Me.PanelCentral.Location = New System.Drawing.Point(365, 0)
Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
Me.PanelCentral.Name = "PanelCentral"
Me.PanelCentral.Size = New System.Drawing.Size(856, 665)
Me.PanelCentral.TabIndex = 10
'
'TableLayoutPanel1
'
Me.TableLayoutPanel1.ColumnCount = 3
Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
Me.TableLayoutPanel1.Controls.Add(Me.Frame2, 1, 0)
Me.TableLayoutPanel1.Controls.Add(Me.Frame1, 2, 0)
Me.TableLayoutPanel1.Controls.Add(Me.capa_choix, 0, 0)
Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
Me.TableLayoutPanel1.RowCount = 2
Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40!))
Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60!))
Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31!))
Me.TableLayoutPanel1.Size = New System.Drawing.Size(856, 665)
Me.TableLayoutPanel1.TabIndex = 28
'
'Frame2
'
Me.Frame2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
Me.Frame2.BackColor = System.Drawing.SystemColors.Control
Me.Frame2.Controls.Add(Me.Prod3)
Me.Frame2.Controls.Add(Me.Prod2)
Me.Frame2.Controls.Add(Me.Prod1)
Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Frame2.ForeColor = System.Drawing.Color.Blue
Me.Frame2.Location = New System.Drawing.Point(293, 98)
Me.Frame2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Frame2.Name = "Frame2"
Me.Frame2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame2.Size = New System.Drawing.Size(268, 163)
Me.Frame2.TabIndex = 25
Me.Frame2.TabStop = False
Me.Frame2.Text = "Evolution des caratéristiques"
'
'Prod3
'
Me.Prod3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
Me.Prod3.BackColor = System.Drawing.SystemColors.Control
Me.Prod3.Cursor = System.Windows.Forms.Cursors.Default
Me.Prod3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Prod3.Location = New System.Drawing.Point(12, 112)
Me.Prod3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Prod3.Name = "Prod3"
Me.Prod3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Prod3.Size = New System.Drawing.Size(225, 42)
Me.Prod3.TabIndex = 17
Me.Prod3.Text = "Usure rapide"
Me.Prod3.UseVisualStyleBackColor = False
'
'Prod2
'
Me.Prod2.Anchor = System.Windows.Forms.AnchorStyles.Left
Me.Prod2.BackColor = System.Drawing.SystemColors.Control
Me.Prod2.Checked = True
Me.Prod2.Cursor = System.Windows.Forms.Cursors.Default
Me.Prod2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Prod2.Location = New System.Drawing.Point(12, 75)
Me.Prod2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Prod2.Name = "Prod2"
Me.Prod2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Prod2.Size = New System.Drawing.Size(225, 42)
Me.Prod2.TabIndex = 16
Me.Prod2.TabStop = True
Me.Prod2.Text = "Usure des outils standard"
Me.Prod2.UseVisualStyleBackColor = False
'
'Prod1
'
Me.Prod1.BackColor = System.Drawing.SystemColors.Control
Me.Prod1.Cursor = System.Windows.Forms.Cursors.Default
Me.Prod1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Prod1.Location = New System.Drawing.Point(12, 37)
Me.Prod1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Prod1.Name = "Prod1"
Me.Prod1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Prod1.Size = New System.Drawing.Size(225, 42)
Me.Prod1.TabIndex = 15
Me.Prod1.TabStop = True
Me.Prod1.Text = "D standard, L rapide "
Me.Prod1.UseVisualStyleBackColor = False
'
'Frame1
'
Me.Frame1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
Me.Frame1.BackColor = System.Drawing.SystemColors.Control
Me.Frame1.Controls.Add(Me.TypeCR)
Me.Frame1.Controls.Add(Me.TypeSPC)
Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Frame1.ForeColor = System.Drawing.Color.Blue
Me.Frame1.Location = New System.Drawing.Point(600, 98)
Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Frame1.Name = "Frame1"
Me.Frame1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame1.Size = New System.Drawing.Size(226, 163)
Me.Frame1.TabIndex = 26
Me.Frame1.TabStop = False
Me.Frame1.Text = "Simulation"
'
'TypeCR
'
Me.TypeCR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
Me.TypeCR.BackColor = System.Drawing.SystemColors.Control
Me.TypeCR.Cursor = System.Windows.Forms.Cursors.Default
Me.TypeCR.ForeColor = System.Drawing.SystemColors.ControlText
Me.TypeCR.Location = New System.Drawing.Point(12, 98)
Me.TypeCR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.TypeCR.Name = "TypeCR"
Me.TypeCR.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TypeCR.Size = New System.Drawing.Size(214, 55)
Me.TypeCR.TabIndex = 14
Me.TypeCR.Text = "Préréglage des outils assez fin"
Me.TypeCR.UseVisualStyleBackColor = False
'
'TypeSPC
'
Me.TypeSPC.Anchor = System.Windows.Forms.AnchorStyles.Left
Me.TypeSPC.BackColor = System.Drawing.SystemColors.Control
Me.TypeSPC.Checked = True
Me.TypeSPC.Cursor = System.Windows.Forms.Cursors.Arrow
Me.TypeSPC.ForeColor = System.Drawing.SystemColors.ControlText
Me.TypeSPC.Location = New System.Drawing.Point(12, 37)
Me.TypeSPC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.TypeSPC.Name = "TypeSPC"
Me.TypeSPC.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TypeSPC.Size = New System.Drawing.Size(214, 55)
Me.TypeSPC.TabIndex = 13
Me.TypeSPC.TabStop = True
Me.TypeSPC.Text = "Préréglage des outils aléatoire"
Me.TypeSPC.UseVisualStyleBackColor = False
'
'capa_choix
'
Me.capa_choix.Anchor = System.Windows.Forms.AnchorStyles.Bottom
Me.capa_choix.BackColor = System.Drawing.SystemColors.Control
Me.capa_choix.Controls.Add(Me.Cmd_capa)
Me.capa_choix.Controls.Add(Me.ICm)
Me.capa_choix.Controls.Add(Me.capa_mach)
Me.capa_choix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.capa_choix.ForeColor = System.Drawing.Color.Blue
Me.capa_choix.Location = New System.Drawing.Point(32, 99)
Me.capa_choix.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.capa_choix.Name = "capa_choix"
Me.capa_choix.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.capa_choix.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.capa_choix.Size = New System.Drawing.Size(220, 162)
Me.capa_choix.TabIndex = 24
Me.capa_choix.TabStop = False
Me.capa_choix.Text = "Capabilité court terme"
'
'Cmd_capa
'
Me.Cmd_capa.Anchor = System.Windows.Forms.AnchorStyles.Bottom
Me.Cmd_capa.Cursor = System.Windows.Forms.Cursors.Default
Me.Cmd_capa.LargeChange = 1
Me.Cmd_capa.Location = New System.Drawing.Point(40, 98)
Me.Cmd_capa.Maximum = 50
Me.Cmd_capa.Minimum = 5
Me.Cmd_capa.Name = "Cmd_capa"
Me.Cmd_capa.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Cmd_capa.Size = New System.Drawing.Size(98, 25)
Me.Cmd_capa.TabIndex = 19
Me.Cmd_capa.TabStop = True
Me.Cmd_capa.Value = 20
'
'ICm
'
Me.ICm.Anchor = System.Windows.Forms.AnchorStyles.None
Me.ICm.BackColor = System.Drawing.SystemColors.Control
Me.ICm.Cursor = System.Windows.Forms.Cursors.Default
Me.ICm.ForeColor = System.Drawing.SystemColors.WindowText
Me.ICm.Location = New System.Drawing.Point(136, 49)
Me.ICm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.ICm.Name = "ICm"
Me.ICm.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ICm.Size = New System.Drawing.Size(62, 32)
Me.ICm.TabIndex = 9
Me.ICm.Text = "Cp"
Me.ICm.TextAlign = System.Drawing.ContentAlignment.TopCenter
'
'capa_mach
'
Me.capa_mach.Anchor = System.Windows.Forms.AnchorStyles.Left
Me.capa_mach.BackColor = System.Drawing.SystemColors.ScrollBar
Me.capa_mach.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.capa_mach.Cursor = System.Windows.Forms.Cursors.Default
Me.capa_mach.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.capa_mach.ForeColor = System.Drawing.SystemColors.ControlText
Me.capa_mach.Location = New System.Drawing.Point(50, 46)
Me.capa_mach.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.capa_mach.Name = "capa_mach"
Me.capa_mach.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.capa_mach.Size = New System.Drawing.Size(74, 34)
Me.capa_mach.TabIndex = 2
Me.capa_mach.Text = "2.00"
Me.capa_mach.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Panel1
'
Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
Me.Panel1.Controls.Add(Me.GroupBox1)
Me.Panel1.Controls.Add(Me.Capa)
Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
Me.Panel1.Location = New System.Drawing.Point(4, 271)
Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(848, 389)
Me.Panel1.TabIndex = 27
'
'GroupBox1
'
Me.GroupBox1.Controls.Add(Me.Label1)
Me.GroupBox1.Controls.Add(Me.FancyStyleToggleSwitch)
Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
Me.GroupBox1.Location = New System.Drawing.Point(27, 168)
Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.GroupBox1.Name = "GroupBox1"
Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.GroupBox1.Size = New System.Drawing.Size(738, 117)
Me.GroupBox1.TabIndex = 28
Me.GroupBox1.TabStop = False
Me.GroupBox1.Text = "Gestion de l'horloge"
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
Me.Label1.Location = New System.Drawing.Point(70, 66)
Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(407, 20)
Me.Label1.TabIndex = 2
Me.Label1.Text = "Laisser le temps tourner lorsque la simulation est arrêtée"
'
'FancyStyleToggleSwitch
'
Me.FancyStyleToggleSwitch.ButtonImage = My.Resources.Resources.handle
Me.FancyStyleToggleSwitch.Location = New System.Drawing.Point(540, 45)
Me.FancyStyleToggleSwitch.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.FancyStyleToggleSwitch.Name = "FancyStyleToggleSwitch"
Me.FancyStyleToggleSwitch.OffFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FancyStyleToggleSwitch.OffText = "OFF"
Me.FancyStyleToggleSwitch.OnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FancyStyleToggleSwitch.OnText = "ON"
Me.FancyStyleToggleSwitch.Size = New System.Drawing.Size(150, 46)
Me.FancyStyleToggleSwitch.Style = JCS.ToggleSwitch.ToggleSwitchStyle.Fancy
Me.FancyStyleToggleSwitch.TabIndex = 1
'
'Capa
'
Me.Capa.Anchor = System.Windows.Forms.AnchorStyles.Top
Me.Capa.BackColor = System.Drawing.SystemColors.Control
Me.Capa.Controls.Add(Me.Option2)
Me.Capa.Controls.Add(Me.Option1)
Me.Capa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Capa.ForeColor = System.Drawing.Color.Blue
Me.Capa.Location = New System.Drawing.Point(27, 5)
Me.Capa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Capa.Name = "Capa"
Me.Capa.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Capa.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Capa.Size = New System.Drawing.Size(776, 118)
Me.Capa.TabIndex = 27
Me.Capa.TabStop = False
Me.Capa.Text = "Norme capabilité (Aptitude)"
'
'Option2
'
Me.Option2.Anchor = System.Windows.Forms.AnchorStyles.Top
Me.Option2.BackColor = System.Drawing.SystemColors.Control
Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
Me.Option2.ForeColor = System.Drawing.SystemColors.WindowText
Me.Option2.Location = New System.Drawing.Point(441, 43)
Me.Option2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Option2.Name = "Option2"
Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Option2.Size = New System.Drawing.Size(242, 57)
Me.Option2.TabIndex = 12
Me.Option2.TabStop = True
Me.Option2.Text = "Ancienne (Cm, Cp, Cpk)"
Me.Option2.UseVisualStyleBackColor = False
'
'Option1
'
Me.Option1.BackColor = System.Drawing.SystemColors.Control
Me.Option1.Checked = True
Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
Me.Option1.ForeColor = System.Drawing.SystemColors.WindowText
Me.Option1.Location = New System.Drawing.Point(34, 48)
Me.Option1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.Option1.Name = "Option1"
Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Option1.Size = New System.Drawing.Size(308, 51)
Me.Option1.TabIndex = 11
Me.Option1.TabStop = True
Me.Option1.Text = "STANDARD (Cp, Pp, Ppk)"
Me.Option1.UseVisualStyleBackColor = False
'
'TLPBottom
'
Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"),System.Drawing.Image)
Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.TLPBottom.ColumnCount = 2
Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202!))
Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1019!))
Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 0, 0)
Me.TLPBottom.Controls.Add(Me.PanelLogo, 0, 0)
Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
Me.TLPBottom.Location = New System.Drawing.Point(0, 665)
Me.TLPBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.TLPBottom.Name = "TLPBottom"
Me.TLPBottom.RowCount = 1
Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
Me.TLPBottom.Size = New System.Drawing.Size(1221, 200)
Me.TLPBottom.TabIndex = 3
'
'PanelButTertiaires
'
Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
Me.PanelButTertiaires.BackgroundImage = CType(resources.GetObject("PanelButTertiaires.BackgroundImage"),System.Drawing.Image)
Me.PanelButTertiaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.PanelButTertiaires.Controls.Add(Me.TLPParamSimulBottom)
Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
Me.PanelButTertiaires.Location = New System.Drawing.Point(202, 0)
Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
Me.PanelButTertiaires.Name = "PanelButTertiaires"
Me.PanelButTertiaires.Size = New System.Drawing.Size(1019, 200)
Me.PanelButTertiaires.TabIndex = 11
'
'TLPParamSimulBottom
'
Me.TLPParamSimulBottom.ColumnCount = 2
Me.TLPParamSimulBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
Me.TLPParamSimulBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
Me.TLPParamSimulBottom.Dock = System.Windows.Forms.DockStyle.Fill
Me.TLPParamSimulBottom.Location = New System.Drawing.Point(0, 0)
Me.TLPParamSimulBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
Me.TLPParamSimulBottom.Name = "TLPParamSimulBottom"
Me.TLPParamSimulBottom.RowCount = 1
Me.TLPParamSimulBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
Me.TLPParamSimulBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200!))
Me.TLPParamSimulBottom.Size = New System.Drawing.Size(1019, 200)
Me.TLPParamSimulBottom.TabIndex = 0
'
'PanelLogo
'
Me.PanelLogo.BackgroundImage = CType(resources.GetObject("PanelLogo.BackgroundImage"),System.Drawing.Image)
Me.PanelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.PanelLogo.Dock = System.Windows.Forms.DockStyle.Fill
Me.PanelLogo.Location = New System.Drawing.Point(0, 0)
Me.PanelLogo.Margin = New System.Windows.Forms.Padding(0)
Me.PanelLogo.Name = "PanelLogo"
Me.PanelLogo.Size = New System.Drawing.Size(202, 200)
Me.PanelLogo.TabIndex = 9
'
'FenParametrageSimulateur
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
Me.Name = "FenParametrageSimulateur"
Me.Text = "BRIRENEX - TOUR"
Me.PanelButPrincipaux.ResumeLayout(false)
Me.TLPButPrincipaux.ResumeLayout(false)
Me.TLPButPrincipaux.PerformLayout
Me.PanelButSecondaires.ResumeLayout(false)
Me.TLPButSecondaires.ResumeLayout(false)
Me.PanelCentral.ResumeLayout(false)
Me.TableLayoutPanel1.ResumeLayout(false)
Me.Frame2.ResumeLayout(false)
Me.Frame1.ResumeLayout(false)
Me.capa_choix.ResumeLayout(false)
Me.Panel1.ResumeLayout(false)
Me.GroupBox1.ResumeLayout(false)
Me.GroupBox1.PerformLayout
Me.Capa.ResumeLayout(false)
Me.TLPBottom.ResumeLayout(false)
Me.PanelButTertiaires.ResumeLayout(false)
Me.ResumeLayout(false)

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
    Friend WithEvents TLPParamSimulBottom As TableLayoutPanel
    Public WithEvents Frame1 As GroupBox
    Public WithEvents TypeCR As RadioButton
    Public WithEvents TypeSPC As RadioButton
    Public WithEvents Capa As GroupBox
    Public WithEvents Option2 As RadioButton
    Public WithEvents Option1 As RadioButton
    Public WithEvents Frame2 As GroupBox
    Public WithEvents Prod3 As RadioButton
    Public WithEvents Prod2 As RadioButton
    Public WithEvents Prod1 As RadioButton
    Public WithEvents capa_choix As GroupBox
    Public WithEvents Cmd_capa As HScrollBar
    Public WithEvents ICm As Label
    Public WithEvents capa_mach As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FancyStyleToggleSwitch As JCS.ToggleSwitch
    Friend WithEvents Label1 As Label
End Class
