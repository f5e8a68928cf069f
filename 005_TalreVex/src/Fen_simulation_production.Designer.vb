<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fen_simulation_production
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_simulation_production))
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.Cmd_bain2 = New System.Windows.Forms.NumericUpDown()
        Me.Cmd_bain1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Aff_pt = New System.Windows.Forms.Label()
        Me.Aff_pj = New System.Windows.Forms.Label()
        Me.Affdate = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.aff_cout = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Aff_Tot = New System.Windows.Forms.Label()
        Me.OK_regl = New System.Windows.Forms.Button()
        Me.Homme2 = New System.Windows.Forms.PictureBox()
        Me.Homme1 = New System.Windows.Forms.PictureBox()
        Me.Homme3 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Aff_ph1 = New System.Windows.Forms.Label()
        Me.Pos11 = New System.Windows.Forms.PictureBox()
        Me.pos12 = New System.Windows.Forms.PictureBox()
        Me.pos13 = New System.Windows.Forms.PictureBox()
        Me.pos4 = New System.Windows.Forms.PictureBox()
        Me.pos10 = New System.Windows.Forms.PictureBox()
        Me.pos2 = New System.Windows.Forms.PictureBox()
        Me.pos3 = New System.Windows.Forms.PictureBox()
        Me.pos7 = New System.Windows.Forms.PictureBox()
        Me.pos8 = New System.Windows.Forms.PictureBox()
        Me.pos9 = New System.Windows.Forms.PictureBox()
        Me.pos1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Pos6 = New System.Windows.Forms.PictureBox()
        Me.Pos5 = New System.Windows.Forms.PictureBox()
        Me.Aff_ph2 = New System.Windows.Forms.Label()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.TLPButSecondaires = New System.Windows.Forms.TableLayoutPanel()
        Me.aff_cartes = New System.Windows.Forms.Button()
        Me.Mesure = New System.Windows.Forms.RadioButton()
        Me.butProduction = New System.Windows.Forms.RadioButton()
        Me.CommandCmc = New System.Windows.Forms.RadioButton()
        Me.Capabilité = New System.Windows.Forms.RadioButton()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Production = New System.Windows.Forms.Button()
        Me.Controle = New System.Windows.Forms.Button()
        Me.test = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.Horloge = New System.Windows.Forms.Timer(Me.components)
        Me.Horloge2 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelCentral.SuspendLayout()
        CType(Me.Cmd_bain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cmd_bain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homme2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homme1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Homme3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pos11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pos6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pos5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.TLPBottom.SuspendLayout()
        Me.PanelButTertiaires.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.test.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCentral
        '
        Me.PanelCentral.BackgroundImage = CType(resources.GetObject("PanelCentral.BackgroundImage"), System.Drawing.Image)
        Me.PanelCentral.Controls.Add(Me.Cmd_bain2)
        Me.PanelCentral.Controls.Add(Me.Cmd_bain1)
        Me.PanelCentral.Controls.Add(Me.Label5)
        Me.PanelCentral.Controls.Add(Me.Aff_pt)
        Me.PanelCentral.Controls.Add(Me.Aff_pj)
        Me.PanelCentral.Controls.Add(Me.Affdate)
        Me.PanelCentral.Controls.Add(Me.Label4)
        Me.PanelCentral.Controls.Add(Me.aff_cout)
        Me.PanelCentral.Controls.Add(Me.Label2)
        Me.PanelCentral.Controls.Add(Me.Aff_Tot)
        Me.PanelCentral.Controls.Add(Me.OK_regl)
        Me.PanelCentral.Controls.Add(Me.Homme2)
        Me.PanelCentral.Controls.Add(Me.Homme1)
        Me.PanelCentral.Controls.Add(Me.Homme3)
        Me.PanelCentral.Controls.Add(Me.Label12)
        Me.PanelCentral.Controls.Add(Me.Label11)
        Me.PanelCentral.Controls.Add(Me.Aff_ph1)
        Me.PanelCentral.Controls.Add(Me.Pos11)
        Me.PanelCentral.Controls.Add(Me.pos12)
        Me.PanelCentral.Controls.Add(Me.pos13)
        Me.PanelCentral.Controls.Add(Me.pos4)
        Me.PanelCentral.Controls.Add(Me.pos10)
        Me.PanelCentral.Controls.Add(Me.pos2)
        Me.PanelCentral.Controls.Add(Me.pos3)
        Me.PanelCentral.Controls.Add(Me.pos7)
        Me.PanelCentral.Controls.Add(Me.pos8)
        Me.PanelCentral.Controls.Add(Me.pos9)
        Me.PanelCentral.Controls.Add(Me.pos1)
        Me.PanelCentral.Controls.Add(Me.Label6)
        Me.PanelCentral.Controls.Add(Me.Label3)
        Me.PanelCentral.Controls.Add(Me.Pos6)
        Me.PanelCentral.Controls.Add(Me.Pos5)
        Me.PanelCentral.Controls.Add(Me.Aff_ph2)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(365, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(856, 665)
        Me.PanelCentral.TabIndex = 22
        '
        'Cmd_bain2
        '
        Me.Cmd_bain2.DecimalPlaces = 2
        Me.Cmd_bain2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_bain2.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Cmd_bain2.Location = New System.Drawing.Point(753, 155)
        Me.Cmd_bain2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmd_bain2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cmd_bain2.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.Cmd_bain2.Name = "Cmd_bain2"
        Me.Cmd_bain2.Size = New System.Drawing.Size(99, 35)
        Me.Cmd_bain2.TabIndex = 82
        Me.Cmd_bain2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cmd_bain1
        '
        Me.Cmd_bain1.DecimalPlaces = 2
        Me.Cmd_bain1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd_bain1.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Cmd_bain1.Location = New System.Drawing.Point(627, 155)
        Me.Cmd_bain1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cmd_bain1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cmd_bain1.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.Cmd_bain1.Name = "Cmd_bain1"
        Me.Cmd_bain1.Size = New System.Drawing.Size(98, 35)
        Me.Cmd_bain1.TabIndex = 81
        Me.Cmd_bain1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(216, 15)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(225, 32)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "  Production réalisée"
        '
        'Aff_pt
        '
        Me.Aff_pt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Aff_pt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Aff_pt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Aff_pt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aff_pt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Aff_pt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Aff_pt.Location = New System.Drawing.Point(231, 45)
        Me.Aff_pt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Aff_pt.Name = "Aff_pt"
        Me.Aff_pt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_pt.Size = New System.Drawing.Size(147, 31)
        Me.Aff_pt.TabIndex = 79
        Me.Aff_pt.Text = "0"
        Me.Aff_pt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_pj
        '
        Me.Aff_pj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Aff_pj.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Aff_pj.Cursor = System.Windows.Forms.Cursors.Default
        Me.Aff_pj.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aff_pj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Aff_pj.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Aff_pj.Location = New System.Drawing.Point(456, 45)
        Me.Aff_pj.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Aff_pj.Name = "Aff_pj"
        Me.Aff_pj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_pj.Size = New System.Drawing.Size(147, 31)
        Me.Aff_pj.TabIndex = 78
        Me.Aff_pj.Text = "0"
        Me.Aff_pj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Affdate
        '
        Me.Affdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Affdate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Affdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.Affdate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Affdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Affdate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Affdate.Location = New System.Drawing.Point(660, 45)
        Me.Affdate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Affdate.Name = "Affdate"
        Me.Affdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Affdate.Size = New System.Drawing.Size(186, 31)
        Me.Affdate.TabIndex = 77
        Me.Affdate.Text = "Lundi 01 (01)"
        Me.Affdate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(650, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(196, 31)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Calendrier"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_cout
        '
        Me.aff_cout.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aff_cout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aff_cout.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_cout.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aff_cout.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.aff_cout.Location = New System.Drawing.Point(6, 45)
        Me.aff_cout.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.aff_cout.Name = "aff_cout"
        Me.aff_cout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cout.Size = New System.Drawing.Size(147, 31)
        Me.aff_cout.TabIndex = 75
        Me.aff_cout.Text = "0 €"
        Me.aff_cout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(6, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(147, 31)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Coût"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Aff_Tot
        '
        Me.Aff_Tot.BackColor = System.Drawing.Color.Transparent
        Me.Aff_Tot.Cursor = System.Windows.Forms.Cursors.Default
        Me.Aff_Tot.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aff_Tot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Aff_Tot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Aff_Tot.Location = New System.Drawing.Point(438, 15)
        Me.Aff_Tot.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Aff_Tot.Name = "Aff_Tot"
        Me.Aff_Tot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_Tot.Size = New System.Drawing.Size(238, 32)
        Me.Aff_Tot.TabIndex = 73
        Me.Aff_Tot.Text = "  Production à réaliser"
        '
        'OK_regl
        '
        Me.OK_regl.BackColor = System.Drawing.SystemColors.Control
        Me.OK_regl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK_regl.Enabled = False
        Me.OK_regl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OK_regl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK_regl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OK_regl.Location = New System.Drawing.Point(639, 98)
        Me.OK_regl.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OK_regl.Name = "OK_regl"
        Me.OK_regl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK_regl.Size = New System.Drawing.Size(206, 48)
        Me.OK_regl.TabIndex = 49
        Me.OK_regl.Text = "Validation du réglage"
        Me.OK_regl.UseVisualStyleBackColor = False
        '
        'Homme2
        '
        Me.Homme2.BackColor = System.Drawing.Color.Transparent
        Me.Homme2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Homme2.Image = CType(resources.GetObject("Homme2.Image"), System.Drawing.Image)
        Me.Homme2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Homme2.Location = New System.Drawing.Point(454, 251)
        Me.Homme2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Homme2.Name = "Homme2"
        Me.Homme2.Size = New System.Drawing.Size(213, 312)
        Me.Homme2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Homme2.TabIndex = 57
        Me.Homme2.TabStop = False
        Me.Homme2.Visible = False
        '
        'Homme1
        '
        Me.Homme1.BackColor = System.Drawing.Color.Transparent
        Me.Homme1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Homme1.Image = CType(resources.GetObject("Homme1.Image"), System.Drawing.Image)
        Me.Homme1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Homme1.Location = New System.Drawing.Point(603, 254)
        Me.Homme1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Homme1.Name = "Homme1"
        Me.Homme1.Size = New System.Drawing.Size(216, 312)
        Me.Homme1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Homme1.TabIndex = 58
        Me.Homme1.TabStop = False
        Me.Homme1.Visible = False
        '
        'Homme3
        '
        Me.Homme3.BackColor = System.Drawing.Color.Transparent
        Me.Homme3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Homme3.Image = CType(resources.GetObject("Homme3.Image"), System.Drawing.Image)
        Me.Homme3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Homme3.Location = New System.Drawing.Point(148, 254)
        Me.Homme3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Homme3.Name = "Homme3"
        Me.Homme3.Size = New System.Drawing.Size(216, 312)
        Me.Homme3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Homme3.TabIndex = 59
        Me.Homme3.TabStop = False
        Me.Homme3.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(510, 523)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(56, 28)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "PH2"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(201, 523)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(56, 28)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "PH1"
        '
        'Aff_ph1
        '
        Me.Aff_ph1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Aff_ph1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Aff_ph1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Aff_ph1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Aff_ph1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Aff_ph1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Aff_ph1.Location = New System.Drawing.Point(174, 488)
        Me.Aff_ph1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Aff_ph1.Name = "Aff_ph1"
        Me.Aff_ph1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_ph1.Size = New System.Drawing.Size(104, 29)
        Me.Aff_ph1.TabIndex = 53
        Me.Aff_ph1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Pos11
        '
        Me.Pos11.BackColor = System.Drawing.Color.Transparent
        Me.Pos11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pos11.Image = CType(resources.GetObject("Pos11.Image"), System.Drawing.Image)
        Me.Pos11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pos11.Location = New System.Drawing.Point(388, 169)
        Me.Pos11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Pos11.Name = "Pos11"
        Me.Pos11.Size = New System.Drawing.Size(116, 97)
        Me.Pos11.TabIndex = 60
        Me.Pos11.TabStop = False
        Me.Pos11.Visible = False
        '
        'pos12
        '
        Me.pos12.BackColor = System.Drawing.Color.Transparent
        Me.pos12.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos12.Image = CType(resources.GetObject("pos12.Image"), System.Drawing.Image)
        Me.pos12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos12.Location = New System.Drawing.Point(388, 169)
        Me.pos12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos12.Name = "pos12"
        Me.pos12.Size = New System.Drawing.Size(116, 197)
        Me.pos12.TabIndex = 61
        Me.pos12.TabStop = False
        Me.pos12.Visible = False
        '
        'pos13
        '
        Me.pos13.BackColor = System.Drawing.Color.Transparent
        Me.pos13.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos13.Image = CType(resources.GetObject("pos13.Image"), System.Drawing.Image)
        Me.pos13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos13.Location = New System.Drawing.Point(388, 169)
        Me.pos13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos13.Name = "pos13"
        Me.pos13.Size = New System.Drawing.Size(116, 262)
        Me.pos13.TabIndex = 62
        Me.pos13.TabStop = False
        Me.pos13.Visible = False
        '
        'pos4
        '
        Me.pos4.BackColor = System.Drawing.Color.Transparent
        Me.pos4.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos4.Image = CType(resources.GetObject("pos4.Image"), System.Drawing.Image)
        Me.pos4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos4.Location = New System.Drawing.Point(104, 171)
        Me.pos4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos4.Name = "pos4"
        Me.pos4.Size = New System.Drawing.Size(116, 97)
        Me.pos4.TabIndex = 63
        Me.pos4.TabStop = False
        Me.pos4.Visible = False
        '
        'pos10
        '
        Me.pos10.BackColor = System.Drawing.Color.Transparent
        Me.pos10.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos10.Image = CType(resources.GetObject("pos10.Image"), System.Drawing.Image)
        Me.pos10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos10.Location = New System.Drawing.Point(388, 169)
        Me.pos10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos10.Name = "pos10"
        Me.pos10.Size = New System.Drawing.Size(116, 97)
        Me.pos10.TabIndex = 64
        Me.pos10.TabStop = False
        Me.pos10.Visible = False
        '
        'pos2
        '
        Me.pos2.BackColor = System.Drawing.Color.Transparent
        Me.pos2.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos2.Image = CType(resources.GetObject("pos2.Image"), System.Drawing.Image)
        Me.pos2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos2.Location = New System.Drawing.Point(52, 169)
        Me.pos2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos2.Name = "pos2"
        Me.pos2.Size = New System.Drawing.Size(116, 97)
        Me.pos2.TabIndex = 65
        Me.pos2.TabStop = False
        Me.pos2.Visible = False
        '
        'pos3
        '
        Me.pos3.BackColor = System.Drawing.Color.Transparent
        Me.pos3.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos3.Image = CType(resources.GetObject("pos3.Image"), System.Drawing.Image)
        Me.pos3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos3.Location = New System.Drawing.Point(104, 171)
        Me.pos3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos3.Name = "pos3"
        Me.pos3.Size = New System.Drawing.Size(116, 97)
        Me.pos3.TabIndex = 66
        Me.pos3.TabStop = False
        Me.pos3.Visible = False
        '
        'pos7
        '
        Me.pos7.BackColor = System.Drawing.Color.Transparent
        Me.pos7.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos7.Image = CType(resources.GetObject("pos7.Image"), System.Drawing.Image)
        Me.pos7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos7.Location = New System.Drawing.Point(180, 169)
        Me.pos7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos7.Name = "pos7"
        Me.pos7.Size = New System.Drawing.Size(116, 97)
        Me.pos7.TabIndex = 67
        Me.pos7.TabStop = False
        Me.pos7.Visible = False
        '
        'pos8
        '
        Me.pos8.BackColor = System.Drawing.Color.Transparent
        Me.pos8.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos8.Image = CType(resources.GetObject("pos8.Image"), System.Drawing.Image)
        Me.pos8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos8.Location = New System.Drawing.Point(244, 169)
        Me.pos8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos8.Name = "pos8"
        Me.pos8.Size = New System.Drawing.Size(116, 97)
        Me.pos8.TabIndex = 68
        Me.pos8.TabStop = False
        Me.pos8.Visible = False
        '
        'pos9
        '
        Me.pos9.BackColor = System.Drawing.Color.Transparent
        Me.pos9.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos9.Image = CType(resources.GetObject("pos9.Image"), System.Drawing.Image)
        Me.pos9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos9.Location = New System.Drawing.Point(310, 169)
        Me.pos9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos9.Name = "pos9"
        Me.pos9.Size = New System.Drawing.Size(116, 97)
        Me.pos9.TabIndex = 69
        Me.pos9.TabStop = False
        Me.pos9.Visible = False
        '
        'pos1
        '
        Me.pos1.BackColor = System.Drawing.Color.Transparent
        Me.pos1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pos1.Image = CType(resources.GetObject("pos1.Image"), System.Drawing.Image)
        Me.pos1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pos1.Location = New System.Drawing.Point(-2, 169)
        Me.pos1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pos1.Name = "pos1"
        Me.pos1.Size = New System.Drawing.Size(116, 97)
        Me.pos1.TabIndex = 70
        Me.pos1.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(615, 200)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(110, 66)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Correction bain 1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(748, 200)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(110, 63)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Correction bain 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Pos6
        '
        Me.Pos6.BackColor = System.Drawing.Color.Transparent
        Me.Pos6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pos6.Image = CType(resources.GetObject("Pos6.Image"), System.Drawing.Image)
        Me.Pos6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pos6.Location = New System.Drawing.Point(104, 171)
        Me.Pos6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Pos6.Name = "Pos6"
        Me.Pos6.Size = New System.Drawing.Size(116, 262)
        Me.Pos6.TabIndex = 71
        Me.Pos6.TabStop = False
        Me.Pos6.Visible = False
        '
        'Pos5
        '
        Me.Pos5.BackColor = System.Drawing.Color.Transparent
        Me.Pos5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pos5.Image = CType(resources.GetObject("Pos5.Image"), System.Drawing.Image)
        Me.Pos5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pos5.Location = New System.Drawing.Point(104, 171)
        Me.Pos5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Pos5.Name = "Pos5"
        Me.Pos5.Size = New System.Drawing.Size(116, 197)
        Me.Pos5.TabIndex = 72
        Me.Pos5.TabStop = False
        Me.Pos5.Visible = False
        '
        'Aff_ph2
        '
        Me.Aff_ph2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Aff_ph2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Aff_ph2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Aff_ph2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Aff_ph2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Aff_ph2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Aff_ph2.Location = New System.Drawing.Point(478, 488)
        Me.Aff_ph2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Aff_ph2.Name = "Aff_ph2"
        Me.Aff_ph2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Aff_ph2.Size = New System.Drawing.Size(104, 29)
        Me.Aff_ph2.TabIndex = 54
        Me.Aff_ph2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Controls.Add(Me.TLPButSecondaires)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(201, 0)
        Me.PanelButSecondaires.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(164, 665)
        Me.PanelButSecondaires.TabIndex = 21
        '
        'TLPButSecondaires
        '
        Me.TLPButSecondaires.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPButSecondaires.BackgroundImage = CType(resources.GetObject("TLPButSecondaires.BackgroundImage"), System.Drawing.Image)
        Me.TLPButSecondaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButSecondaires.ColumnCount = 1
        Me.TLPButSecondaires.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButSecondaires.Controls.Add(Me.aff_cartes, 0, 2)
        Me.TLPButSecondaires.Controls.Add(Me.Mesure, 0, 1)
        Me.TLPButSecondaires.Controls.Add(Me.butProduction, 0, 0)
        Me.TLPButSecondaires.Controls.Add(Me.CommandCmc, 0, 4)
        Me.TLPButSecondaires.Controls.Add(Me.Capabilité, 0, 3)
        Me.TLPButSecondaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPButSecondaires.Location = New System.Drawing.Point(0, 0)
        Me.TLPButSecondaires.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPButSecondaires.Name = "TLPButSecondaires"
        Me.TLPButSecondaires.RowCount = 6
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TLPButSecondaires.Size = New System.Drawing.Size(164, 665)
        Me.TLPButSecondaires.TabIndex = 11
        '
        'aff_cartes
        '
        Me.aff_cartes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.aff_cartes.BackgroundImage = CType(resources.GetObject("aff_cartes.BackgroundImage"), System.Drawing.Image)
        Me.aff_cartes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.aff_cartes.Enabled = False
        Me.aff_cartes.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cartes.Location = New System.Drawing.Point(7, 257)
        Me.aff_cartes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(150, 116)
        Me.aff_cartes.TabIndex = 13
        Me.aff_cartes.Text = "Cartes de contrôle"
        Me.aff_cartes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.aff_cartes.UseVisualStyleBackColor = True
        '
        'Mesure
        '
        Me.Mesure.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Mesure.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mesure.BackgroundImage = CType(resources.GetObject("Mesure.BackgroundImage"), System.Drawing.Image)
        Me.Mesure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mesure.Enabled = False
        Me.Mesure.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mesure.Location = New System.Drawing.Point(7, 131)
        Me.Mesure.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(150, 116)
        Me.Mesure.TabIndex = 10
        Me.Mesure.Text = "Mesures pièces"
        Me.Mesure.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Mesure.UseVisualStyleBackColor = True
        '
        'butProduction
        '
        Me.butProduction.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butProduction.Appearance = System.Windows.Forms.Appearance.Button
        Me.butProduction.BackgroundImage = CType(resources.GetObject("butProduction.BackgroundImage"), System.Drawing.Image)
        Me.butProduction.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butProduction.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butProduction.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butProduction.Location = New System.Drawing.Point(7, 5)
        Me.butProduction.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butProduction.Name = "butProduction"
        Me.butProduction.Size = New System.Drawing.Size(150, 116)
        Me.butProduction.TabIndex = 9
        Me.butProduction.Text = "Production"
        Me.butProduction.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butProduction.UseVisualStyleBackColor = True
        '
        'CommandCmc
        '
        Me.CommandCmc.Appearance = System.Windows.Forms.Appearance.Button
        Me.CommandCmc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CommandCmc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommandCmc.Enabled = False
        Me.CommandCmc.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandCmc.Location = New System.Drawing.Point(4, 509)
        Me.CommandCmc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CommandCmc.Name = "CommandCmc"
        Me.CommandCmc.Size = New System.Drawing.Size(156, 116)
        Me.CommandCmc.TabIndex = 12
        Me.CommandCmc.Text = "film production"
        Me.CommandCmc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CommandCmc.UseVisualStyleBackColor = True
        '
        'Capabilité
        '
        Me.Capabilité.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Capabilité.Appearance = System.Windows.Forms.Appearance.Button
        Me.Capabilité.BackgroundImage = CType(resources.GetObject("Capabilité.BackgroundImage"), System.Drawing.Image)
        Me.Capabilité.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Capabilité.Enabled = False
        Me.Capabilité.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capabilité.Location = New System.Drawing.Point(7, 383)
        Me.Capabilité.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Capabilité.Name = "Capabilité"
        Me.Capabilité.Size = New System.Drawing.Size(150, 116)
        Me.Capabilité.TabIndex = 11
        Me.Capabilité.Text = "Capabilité"
        Me.Capabilité.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Capabilité.UseVisualStyleBackColor = True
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
        Me.PanelButPrincipaux.TabIndex = 20
        '
        'TLPButPrincipaux
        '
        Me.TLPButPrincipaux.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPButPrincipaux.BackgroundImage = CType(resources.GetObject("TLPButPrincipaux.BackgroundImage"), System.Drawing.Image)
        Me.TLPButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButPrincipaux.ColumnCount = 1
        Me.TLPButPrincipaux.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButPrincipaux.Controls.Add(Me.butSimulation, 0, 0)
        Me.TLPButPrincipaux.Controls.Add(Me.butFichier, 0, 3)
        Me.TLPButPrincipaux.Controls.Add(Me.butMiseEnSituation, 0, 2)
        Me.TLPButPrincipaux.Controls.Add(Me.butParametrage, 0, 1)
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
        'butSimulation
        '
        Me.butSimulation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butSimulation.AutoSize = True
        Me.butSimulation.BackgroundImage = CType(resources.GetObject("butSimulation.BackgroundImage"), System.Drawing.Image)
        Me.butSimulation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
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
        Me.butSimulation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butSimulation.UseVisualStyleBackColor = True
        '
        'butFichier
        '
        Me.butFichier.Appearance = System.Windows.Forms.Appearance.Button
        Me.butFichier.AutoSize = True
        Me.butFichier.BackgroundImage = CType(resources.GetObject("butFichier.BackgroundImage"), System.Drawing.Image)
        Me.butFichier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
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
        Me.butFichier.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butFichier.UseVisualStyleBackColor = True
        '
        'butMiseEnSituation
        '
        Me.butMiseEnSituation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butMiseEnSituation.AutoSize = True
        Me.butMiseEnSituation.BackgroundImage = CType(resources.GetObject("butMiseEnSituation.BackgroundImage"), System.Drawing.Image)
        Me.butMiseEnSituation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butMiseEnSituation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butMiseEnSituation.Font = New System.Drawing.Font("Gill Sans MT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butMiseEnSituation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butMiseEnSituation.Location = New System.Drawing.Point(4, 337)
        Me.butMiseEnSituation.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(192, 169)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(192, 156)
        Me.butMiseEnSituation.TabIndex = 12
        Me.butMiseEnSituation.TabStop = True
        Me.butMiseEnSituation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butMiseEnSituation.UseVisualStyleBackColor = True
        '
        'butParametrage
        '
        Me.butParametrage.Appearance = System.Windows.Forms.Appearance.Button
        Me.butParametrage.AutoSize = True
        Me.butParametrage.BackgroundImage = CType(resources.GetObject("butParametrage.BackgroundImage"), System.Drawing.Image)
        Me.butParametrage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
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
        Me.butParametrage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butParametrage.UseVisualStyleBackColor = True
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1018.0!))
        Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 1, 0)
        Me.TLPBottom.Controls.Add(Me.test, 0, 0)
        Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPBottom.Location = New System.Drawing.Point(0, 665)
        Me.TLPBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(1221, 200)
        Me.TLPBottom.TabIndex = 19
        '
        'PanelButTertiaires
        '
        Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
        Me.PanelButTertiaires.BackgroundImage = CType(resources.GetObject("PanelButTertiaires.BackgroundImage"), System.Drawing.Image)
        Me.PanelButTertiaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelButTertiaires.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(202, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(1019, 200)
        Me.PanelButTertiaires.TabIndex = 16
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 74.4403!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.5597!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Production, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Controle, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1019, 200)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Production
        '
        Me.Production.BackgroundImage = CType(resources.GetObject("Production.BackgroundImage"), System.Drawing.Image)
        Me.Production.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Production.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Production.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Production.Location = New System.Drawing.Point(804, 5)
        Me.Production.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Production.Name = "Production"
        Me.Production.Size = New System.Drawing.Size(211, 190)
        Me.Production.TabIndex = 0
        Me.Production.Text = "Production"
        Me.Production.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Production.UseVisualStyleBackColor = True
        '
        'Controle
        '
        Me.Controle.BackgroundImage = CType(resources.GetObject("Controle.BackgroundImage"), System.Drawing.Image)
        Me.Controle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controle.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controle.Location = New System.Drawing.Point(600, 5)
        Me.Controle.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Controle.Name = "Controle"
        Me.Controle.Size = New System.Drawing.Size(196, 190)
        Me.Controle.TabIndex = 1
        Me.Controle.Text = "Contrôle PH"
        Me.Controle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Controle.UseVisualStyleBackColor = True
        '
        'test
        '
        Me.test.Controls.Add(Me.PanelLogo)
        Me.test.Dock = System.Windows.Forms.DockStyle.Fill
        Me.test.Location = New System.Drawing.Point(4, 5)
        Me.test.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.test.Name = "test"
        Me.test.Size = New System.Drawing.Size(194, 190)
        Me.test.TabIndex = 16
        '
        'PanelLogo
        '
        Me.PanelLogo.BackgroundImage = CType(resources.GetObject("PanelLogo.BackgroundImage"), System.Drawing.Image)
        Me.PanelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLogo.Location = New System.Drawing.Point(0, 0)
        Me.PanelLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelLogo.Name = "PanelLogo"
        Me.PanelLogo.Size = New System.Drawing.Size(194, 190)
        Me.PanelLogo.TabIndex = 9
        '
        'Horloge
        '
        '
        'Horloge2
        '
        '
        'Fen_simulation_production
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1221, 865)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Fen_simulation_production"
        Me.Text = "Fen_simulation_production"
        Me.PanelCentral.ResumeLayout(False)
        CType(Me.Cmd_bain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cmd_bain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homme2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homme1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Homme3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pos11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pos6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pos5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.TLPBottom.ResumeLayout(False)
        Me.PanelButTertiaires.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.test.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCentral As Panel
    Friend WithEvents PanelButSecondaires As Panel
    Friend WithEvents TLPButSecondaires As TableLayoutPanel
    Friend WithEvents aff_cartes As Button
    Friend WithEvents Mesure As RadioButton
    Friend WithEvents butProduction As RadioButton
    Friend WithEvents CommandCmc As RadioButton
    Friend WithEvents Capabilité As RadioButton
    Friend WithEvents PanelButPrincipaux As Panel
    Friend WithEvents TLPButPrincipaux As TableLayoutPanel
    Friend WithEvents butSimulation As RadioButton
    Friend WithEvents butFichier As RadioButton
    Friend WithEvents butMiseEnSituation As RadioButton
    Friend WithEvents butParametrage As RadioButton
    Friend WithEvents TLPBottom As TableLayoutPanel
    Friend WithEvents PanelButTertiaires As Panel
    Friend WithEvents test As Panel
    Friend WithEvents PanelLogo As Panel
    Public WithEvents OK_regl As Button
    Public WithEvents Homme2 As PictureBox
    Public WithEvents Homme1 As PictureBox
    Public WithEvents Homme3 As PictureBox
    Public WithEvents Label12 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Aff_ph1 As Label
    Public WithEvents Pos11 As PictureBox
    Public WithEvents pos12 As PictureBox
    Public WithEvents pos13 As PictureBox
    Public WithEvents pos4 As PictureBox
    Public WithEvents pos10 As PictureBox
    Public WithEvents pos2 As PictureBox
    Public WithEvents pos3 As PictureBox
    Public WithEvents pos7 As PictureBox
    Public WithEvents pos8 As PictureBox
    Public WithEvents pos9 As PictureBox
    Public WithEvents pos1 As PictureBox
    Public WithEvents Label6 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Pos6 As PictureBox
    Public WithEvents Pos5 As PictureBox
    Public WithEvents Aff_ph2 As Label
    Friend WithEvents Production As Button
    Friend WithEvents Horloge As Timer
    Friend WithEvents Horloge2 As Timer
    Friend WithEvents Controle As Button
    Public WithEvents Label5 As Label
    Public WithEvents Aff_pt As Label
    Public WithEvents Aff_pj As Label
    Public WithEvents Affdate As Label
    Public WithEvents Label4 As Label
    Public WithEvents aff_cout As Label
    Public WithEvents Label2 As Label
    Public WithEvents Aff_Tot As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Cmd_bain2 As NumericUpDown
    Friend WithEvents Cmd_bain1 As NumericUpDown
End Class
