<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_principale
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_principale))
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lot_cmd = New System.Windows.Forms.HScrollBar()
        Me.Aff_lot = New System.Windows.Forms.TextBox()
        Me.aff_cout = New System.Windows.Forms.Label()
        Me.Heure = New System.Windows.Forms.Label()
        Me.Jour = New System.Windows.Forms.Label()
        Me.Compteur_prod = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Aff_Tot1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InitialisationGénéraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InitgénéraleMêmesParamètresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InitialisationStatistiquesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirUnFichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParamètrageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConditionsDeCoupeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimulateurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiseEnSituationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MissionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GammeDeFabricationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Horloge = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.TimerSimu = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.clock = New System.Windows.Forms.PictureBox()
        Me.aff_cartes = New System.Windows.Forms.Button()
        Me.Capa = New System.Windows.Forms.Button()
        Me.Mesure = New System.Windows.Forms.Button()
        Me.Production = New System.Windows.Forms.Button()
        Me.Ok_regl = New System.Windows.Forms.Button()
        Me.Image3 = New System.Windows.Forms.PictureBox()
        Me.CarteDeContrôleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeDeCorrectionDoutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox_anim = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.clock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_anim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 24)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 432)
        Me.Splitter1.TabIndex = 64
        Me.Splitter1.TabStop = False
        '
        'lot_cmd
        '
        Me.lot_cmd.ForeColor = System.Drawing.Color.White
        Me.lot_cmd.Location = New System.Drawing.Point(404, 349)
        Me.lot_cmd.Maximum = 309
        Me.lot_cmd.Minimum = 1
        Me.lot_cmd.Name = "lot_cmd"
        Me.lot_cmd.Size = New System.Drawing.Size(144, 24)
        Me.lot_cmd.TabIndex = 63
        Me.lot_cmd.Value = 1
        '
        'Aff_lot
        '
        Me.Aff_lot.AcceptsReturn = True
        Me.Aff_lot.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Aff_lot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Aff_lot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aff_lot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Aff_lot.Location = New System.Drawing.Point(455, 320)
        Me.Aff_lot.MaxLength = 3
        Me.Aff_lot.Name = "Aff_lot"
        Me.Aff_lot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_lot.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Aff_lot.Size = New System.Drawing.Size(57, 26)
        Me.Aff_lot.TabIndex = 47
        Me.Aff_lot.Text = "1"
        Me.Aff_lot.WordWrap = False
        '
        'aff_cout
        '
        Me.aff_cout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aff_cout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aff_cout.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_cout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aff_cout.Location = New System.Drawing.Point(350, 58)
        Me.aff_cout.Name = "aff_cout"
        Me.aff_cout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cout.Size = New System.Drawing.Size(80, 18)
        Me.aff_cout.TabIndex = 58
        Me.aff_cout.Text = "0 €"
        Me.aff_cout.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Heure
        '
        Me.Heure.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Heure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Heure.Cursor = System.Windows.Forms.Cursors.Default
        Me.Heure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Heure.Location = New System.Drawing.Point(277, 58)
        Me.Heure.Name = "Heure"
        Me.Heure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Heure.Size = New System.Drawing.Size(65, 17)
        Me.Heure.TabIndex = 57
        Me.Heure.Text = "05:00"
        Me.Heure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Jour
        '
        Me.Jour.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Jour.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Jour.Cursor = System.Windows.Forms.Cursors.Default
        Me.Jour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Jour.Location = New System.Drawing.Point(211, 58)
        Me.Jour.Name = "Jour"
        Me.Jour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Jour.Size = New System.Drawing.Size(67, 17)
        Me.Jour.TabIndex = 56
        Me.Jour.Text = "Lundi"
        Me.Jour.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Compteur_prod
        '
        Me.Compteur_prod.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Compteur_prod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compteur_prod.Cursor = System.Windows.Forms.Cursors.Default
        Me.Compteur_prod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Compteur_prod.Location = New System.Drawing.Point(470, 58)
        Me.Compteur_prod.Name = "Compteur_prod"
        Me.Compteur_prod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Compteur_prod.Size = New System.Drawing.Size(79, 18)
        Me.Compteur_prod.TabIndex = 55
        Me.Compteur_prod.Text = "0"
        Me.Compteur_prod.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(210, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(131, 20)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Calendrier"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(341, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(99, 20)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Coût direct"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Aff_Tot1
        '
        Me.Aff_Tot1.BackColor = System.Drawing.Color.Transparent
        Me.Aff_Tot1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Aff_Tot1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Aff_Tot1.Location = New System.Drawing.Point(434, 39)
        Me.Aff_Tot1.Name = "Aff_Tot1"
        Me.Aff_Tot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_Tot1.Size = New System.Drawing.Size(150, 21)
        Me.Aff_Tot1.TabIndex = 48
        Me.Aff_Tot1.Text = "  Production réalisée"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ParamètrageToolStripMenuItem, Me.MiseEnSituationToolStripMenuItem, Me.AProposToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(595, 24)
        Me.MenuStrip1.TabIndex = 77
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitterToolStripMenuItem, Me.InitialisationGénéraleToolStripMenuItem, Me.InitgénéraleMêmesParamètresToolStripMenuItem, Me.InitialisationStatistiquesToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.OuvrirUnFichierToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'InitialisationGénéraleToolStripMenuItem
        '
        Me.InitialisationGénéraleToolStripMenuItem.Name = "InitialisationGénéraleToolStripMenuItem"
        Me.InitialisationGénéraleToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.InitialisationGénéraleToolStripMenuItem.Text = "Initialisation générale"
        Me.InitialisationGénéraleToolStripMenuItem.Visible = False
        '
        'InitgénéraleMêmesParamètresToolStripMenuItem
        '
        Me.InitgénéraleMêmesParamètresToolStripMenuItem.Name = "InitgénéraleMêmesParamètresToolStripMenuItem"
        Me.InitgénéraleMêmesParamètresToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.InitgénéraleMêmesParamètresToolStripMenuItem.Text = "Init_générale, mêmes paramètres"
        Me.InitgénéraleMêmesParamètresToolStripMenuItem.Visible = False
        '
        'InitialisationStatistiquesToolStripMenuItem
        '
        Me.InitialisationStatistiquesToolStripMenuItem.Name = "InitialisationStatistiquesToolStripMenuItem"
        Me.InitialisationStatistiquesToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.InitialisationStatistiquesToolStripMenuItem.Text = "Initialisation Statistiques"
        Me.InitialisationStatistiquesToolStripMenuItem.Visible = False
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.EnregistrerToolStripMenuItem.Text = "Enregistrer"
        Me.EnregistrerToolStripMenuItem.Visible = False
        '
        'OuvrirUnFichierToolStripMenuItem
        '
        Me.OuvrirUnFichierToolStripMenuItem.Name = "OuvrirUnFichierToolStripMenuItem"
        Me.OuvrirUnFichierToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.OuvrirUnFichierToolStripMenuItem.Text = "Ouvrir un fichier"
        Me.OuvrirUnFichierToolStripMenuItem.Visible = False
        '
        'ParamètrageToolStripMenuItem
        '
        Me.ParamètrageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CarteDeContrôleToolStripMenuItem, Me.TypeDeCorrectionDoutilsToolStripMenuItem, Me.ConditionsDeCoupeToolStripMenuItem, Me.SimulateurToolStripMenuItem})
        Me.ParamètrageToolStripMenuItem.Name = "ParamètrageToolStripMenuItem"
        Me.ParamètrageToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.ParamètrageToolStripMenuItem.Text = "Paramétrage"
        '
        'ConditionsDeCoupeToolStripMenuItem
        '
        Me.ConditionsDeCoupeToolStripMenuItem.Name = "ConditionsDeCoupeToolStripMenuItem"
        Me.ConditionsDeCoupeToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ConditionsDeCoupeToolStripMenuItem.Text = "Conditions de coupe"
        Me.ConditionsDeCoupeToolStripMenuItem.Visible = False
        '
        'SimulateurToolStripMenuItem
        '
        Me.SimulateurToolStripMenuItem.Name = "SimulateurToolStripMenuItem"
        Me.SimulateurToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.SimulateurToolStripMenuItem.Text = "Simulateur"
        Me.SimulateurToolStripMenuItem.Visible = False
        '
        'MiseEnSituationToolStripMenuItem
        '
        Me.MiseEnSituationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MissionToolStripMenuItem, Me.GammeDeFabricationToolStripMenuItem})
        Me.MiseEnSituationToolStripMenuItem.Name = "MiseEnSituationToolStripMenuItem"
        Me.MiseEnSituationToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.MiseEnSituationToolStripMenuItem.Text = "Mise en situation"
        Me.MiseEnSituationToolStripMenuItem.Visible = False
        '
        'MissionToolStripMenuItem
        '
        Me.MissionToolStripMenuItem.Name = "MissionToolStripMenuItem"
        Me.MissionToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.MissionToolStripMenuItem.Text = "Mission"
        '
        'GammeDeFabricationToolStripMenuItem
        '
        Me.GammeDeFabricationToolStripMenuItem.Name = "GammeDeFabricationToolStripMenuItem"
        Me.GammeDeFabricationToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GammeDeFabricationToolStripMenuItem.Text = "Gamme de fabrication"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.AProposToolStripMenuItem.Text = "A propos"
        '
        'Timer1
        '
        Me.Timer1.Interval = 80
        '
        'Horloge
        '
        Me.Horloge.Interval = 400
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'TimerSimu
        '
        Me.TimerSimu.Interval = 7000
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(28, 381)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 61)
        Me.Button1.TabIndex = 78
        Me.Button1.Text = "matrice"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'clock
        '
        Me.clock.Image = CType(resources.GetObject("clock.Image"), System.Drawing.Image)
        Me.clock.InitialImage = Nothing
        Me.clock.Location = New System.Drawing.Point(432, 86)
        Me.clock.Name = "clock"
        Me.clock.Size = New System.Drawing.Size(80, 80)
        Me.clock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clock.TabIndex = 76
        Me.clock.TabStop = False
        '
        'aff_cartes
        '
        Me.aff_cartes.BackColor = System.Drawing.SystemColors.ControlLight
        Me.aff_cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cartes.ForeColor = System.Drawing.Color.Black
        Me.aff_cartes.Image = CType(resources.GetObject("aff_cartes.Image"), System.Drawing.Image)
        Me.aff_cartes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.aff_cartes.Location = New System.Drawing.Point(264, 383)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(87, 61)
        Me.aff_cartes.TabIndex = 71
        Me.aff_cartes.Text = "Cartes"
        Me.aff_cartes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.aff_cartes.UseVisualStyleBackColor = False
        '
        'Capa
        '
        Me.Capa.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Capa.Enabled = False
        Me.Capa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capa.ForeColor = System.Drawing.Color.Black
        Me.Capa.Image = CType(resources.GetObject("Capa.Image"), System.Drawing.Image)
        Me.Capa.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Capa.Location = New System.Drawing.Point(146, 381)
        Me.Capa.Name = "Capa"
        Me.Capa.Size = New System.Drawing.Size(87, 61)
        Me.Capa.TabIndex = 67
        Me.Capa.Text = "Capabilités"
        Me.Capa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Capa.UseVisualStyleBackColor = False
        '
        'Mesure
        '
        Me.Mesure.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Mesure.Enabled = False
        Me.Mesure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mesure.ForeColor = System.Drawing.Color.Black
        Me.Mesure.Image = CType(resources.GetObject("Mesure.Image"), System.Drawing.Image)
        Me.Mesure.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Mesure.Location = New System.Drawing.Point(366, 381)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(87, 61)
        Me.Mesure.TabIndex = 66
        Me.Mesure.Text = "Mesure"
        Me.Mesure.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Mesure.UseVisualStyleBackColor = False
        '
        'Production
        '
        Me.Production.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Production.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Production.ForeColor = System.Drawing.Color.Black
        Me.Production.Image = CType(resources.GetObject("Production.Image"), System.Drawing.Image)
        Me.Production.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Production.Location = New System.Drawing.Point(476, 381)
        Me.Production.Name = "Production"
        Me.Production.Size = New System.Drawing.Size(87, 61)
        Me.Production.TabIndex = 65
        Me.Production.Text = "Production"
        Me.Production.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Production.UseVisualStyleBackColor = False
        '
        'Ok_regl
        '
        Me.Ok_regl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Ok_regl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok_regl.ForeColor = System.Drawing.Color.Black
        Me.Ok_regl.Image = CType(resources.GetObject("Ok_regl.Image"), System.Drawing.Image)
        Me.Ok_regl.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Ok_regl.Location = New System.Drawing.Point(404, 207)
        Me.Ok_regl.Name = "Ok_regl"
        Me.Ok_regl.Size = New System.Drawing.Size(159, 90)
        Me.Ok_regl.TabIndex = 69
        Me.Ok_regl.Text = "Modification des correcteurs"
        Me.Ok_regl.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Ok_regl.UseVisualStyleBackColor = False
        '
        'Image3
        '
        Me.Image3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(9, 29)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(173, 137)
        Me.Image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.TabIndex = 62
        Me.Image3.TabStop = False
        '
        'CarteDeContrôleToolStripMenuItem
        '
        Me.CarteDeContrôleToolStripMenuItem.Image = CType(resources.GetObject("CarteDeContrôleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CarteDeContrôleToolStripMenuItem.Name = "CarteDeContrôleToolStripMenuItem"
        Me.CarteDeContrôleToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CarteDeContrôleToolStripMenuItem.Text = "Carte de contrôle"
        '
        'TypeDeCorrectionDoutilsToolStripMenuItem
        '
        Me.TypeDeCorrectionDoutilsToolStripMenuItem.Image = CType(resources.GetObject("TypeDeCorrectionDoutilsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TypeDeCorrectionDoutilsToolStripMenuItem.Name = "TypeDeCorrectionDoutilsToolStripMenuItem"
        Me.TypeDeCorrectionDoutilsToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.TypeDeCorrectionDoutilsToolStripMenuItem.Text = "Type de correction d'outils"
        '
        'PictureBox_anim
        '
        Me.PictureBox_anim.Enabled = False
        Me.PictureBox_anim.Image = My.Resources.Resources.Tour_GIF
        Me.PictureBox_anim.Location = New System.Drawing.Point(12, 128)
        Me.PictureBox_anim.Name = "PictureBox_anim"
        Me.PictureBox_anim.Size = New System.Drawing.Size(389, 271)
        Me.PictureBox_anim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_anim.TabIndex = 79
        Me.PictureBox_anim.TabStop = False
        '
        'Form_principale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 456)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.aff_cartes)
        Me.Controls.Add(Me.Capa)
        Me.Controls.Add(Me.Mesure)
        Me.Controls.Add(Me.Production)
        Me.Controls.Add(Me.PictureBox_anim)
        Me.Controls.Add(Me.clock)
        Me.Controls.Add(Me.Ok_regl)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lot_cmd)
        Me.Controls.Add(Me.Aff_lot)
        Me.Controls.Add(Me.aff_cout)
        Me.Controls.Add(Me.Heure)
        Me.Controls.Add(Me.Jour)
        Me.Controls.Add(Me.Compteur_prod)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Aff_Tot1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form_principale"
        Me.Text = "Simulateur pilotage inertiel"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.clock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_anim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents clock As PictureBox
    Friend WithEvents aff_cartes As Button
    Friend WithEvents Capa As Button
    Friend WithEvents Mesure As Button
    Friend WithEvents Production As Button
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents lot_cmd As HScrollBar
    Public WithEvents Aff_lot As TextBox
    Public WithEvents aff_cout As Label
    Public WithEvents Heure As Label
    Public WithEvents Jour As Label
    Public WithEvents Compteur_prod As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Aff_Tot1 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Horloge As Timer
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents SaveFileDialog As SaveFileDialog
    Friend WithEvents FichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InitialisationGénéraleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InitgénéraleMêmesParamètresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InitialisationStatistiquesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OuvrirUnFichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ParamètrageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CarteDeContrôleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConditionsDeCoupeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SimulateurToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MiseEnSituationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Ok_regl As Button
    Public WithEvents Image3 As PictureBox
    Friend WithEvents MissionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GammeDeFabricationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents TypeDeCorrectionDoutilsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimerSimu As Timer
    Friend WithEvents PictureBox_anim As PictureBox
End Class
