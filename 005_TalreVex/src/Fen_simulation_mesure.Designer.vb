<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fen_simulation_mesure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_simulation_mesure))
        Me.test = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Nouv_ech = New System.Windows.Forms.Button()
        Me.Poubelle = New System.Windows.Forms.Button()
        Me.Mesures = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.B1 = New System.Windows.Forms.PictureBox()
        Me.B2 = New System.Windows.Forms.PictureBox()
        Me.B3 = New System.Windows.Forms.PictureBox()
        Me.B4 = New System.Windows.Forms.PictureBox()
        Me.B5 = New System.Windows.Forms.PictureBox()
        Me.B6 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumMesure = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPButSecondaires = New System.Windows.Forms.TableLayoutPanel()
        Me.aff_cartes = New System.Windows.Forms.Button()
        Me.Mesure = New System.Windows.Forms.RadioButton()
        Me.butProduction = New System.Windows.Forms.RadioButton()
        Me.CommandCmc = New System.Windows.Forms.RadioButton()
        Me.Capa = New System.Windows.Forms.RadioButton()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.Num_pièce_mesurée = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Prof_text = New System.Windows.Forms.TextBox()
        Me.ecart_text = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.test.SuspendLayout()
        Me.PanelButTertiaires.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.NumMesure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPBottom.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelButSecondaires.SuspendLayout()
        Me.PanelCentral.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'test
        '
        Me.test.Controls.Add(Me.PanelLogo)
        Me.test.Dock = System.Windows.Forms.DockStyle.Fill
        Me.test.Location = New System.Drawing.Point(3, 3)
        Me.test.Name = "test"
        Me.test.Size = New System.Drawing.Size(129, 95)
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
        Me.PanelLogo.Size = New System.Drawing.Size(129, 95)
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
        Me.PanelButTertiaires.Size = New System.Drawing.Size(679, 101)
        Me.PanelButTertiaires.TabIndex = 16
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.61119!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.90574!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.43299!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.90574!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.20766!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Nouv_ech, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Poubelle, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Mesures, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2, 4, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.53846!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.46154!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(679, 101)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label3, 2)
        Me.Label3.Size = New System.Drawing.Size(107, 101)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Cliquez sur le bouton " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Mesure"" pour mesurer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la profondeur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "des dernière" & _
    "s pièces " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fabriquées"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nouv_ech
        '
        Me.Nouv_ech.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Nouv_ech.BackgroundImage = CType(resources.GetObject("Nouv_ech.BackgroundImage"), System.Drawing.Image)
        Me.Nouv_ech.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Nouv_ech.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nouv_ech.Location = New System.Drawing.Point(331, 13)
        Me.Nouv_ech.Name = "Nouv_ech"
        Me.TableLayoutPanel1.SetRowSpan(Me.Nouv_ech, 2)
        Me.Nouv_ech.Size = New System.Drawing.Size(89, 74)
        Me.Nouv_ech.TabIndex = 17
        Me.Nouv_ech.Text = "Nouvel échantillon"
        Me.Nouv_ech.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Nouv_ech.UseVisualStyleBackColor = True
        '
        'Poubelle
        '
        Me.Poubelle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Poubelle.BackgroundImage = CType(resources.GetObject("Poubelle.BackgroundImage"), System.Drawing.Image)
        Me.Poubelle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Poubelle.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poubelle.Location = New System.Drawing.Point(229, 11)
        Me.Poubelle.Name = "Poubelle"
        Me.TableLayoutPanel1.SetRowSpan(Me.Poubelle, 2)
        Me.Poubelle.Size = New System.Drawing.Size(87, 78)
        Me.Poubelle.TabIndex = 2
        Me.Poubelle.Text = "Poubelle"
        Me.Poubelle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Poubelle.UseVisualStyleBackColor = True
        '
        'Mesures
        '
        Me.Mesures.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Mesures.BackgroundImage = CType(resources.GetObject("Mesures.BackgroundImage"), System.Drawing.Image)
        Me.Mesures.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Mesures.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mesures.Location = New System.Drawing.Point(125, 11)
        Me.Mesures.Name = "Mesures"
        Me.TableLayoutPanel1.SetRowSpan(Me.Mesures, 2)
        Me.Mesures.Size = New System.Drawing.Size(81, 78)
        Me.Mesures.TabIndex = 1
        Me.Mesures.Text = "Mesure"
        Me.Mesures.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Mesures.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.B1)
        Me.Panel1.Controls.Add(Me.B2)
        Me.Panel1.Controls.Add(Me.B3)
        Me.Panel1.Controls.Add(Me.B4)
        Me.Panel1.Controls.Add(Me.B5)
        Me.Panel1.Controls.Add(Me.B6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(536, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 43)
        Me.Panel1.TabIndex = 4
        '
        'B1
        '
        Me.B1.Image = CType(resources.GetObject("B1.Image"), System.Drawing.Image)
        Me.B1.Location = New System.Drawing.Point(5, 24)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(13, 12)
        Me.B1.TabIndex = 16
        Me.B1.TabStop = False
        Me.B1.Visible = False
        '
        'B2
        '
        Me.B2.Image = CType(resources.GetObject("B2.Image"), System.Drawing.Image)
        Me.B2.Location = New System.Drawing.Point(28, 24)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(13, 12)
        Me.B2.TabIndex = 17
        Me.B2.TabStop = False
        Me.B2.Visible = False
        '
        'B3
        '
        Me.B3.Image = CType(resources.GetObject("B3.Image"), System.Drawing.Image)
        Me.B3.Location = New System.Drawing.Point(51, 24)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(13, 12)
        Me.B3.TabIndex = 18
        Me.B3.TabStop = False
        Me.B3.Visible = False
        '
        'B4
        '
        Me.B4.Image = CType(resources.GetObject("B4.Image"), System.Drawing.Image)
        Me.B4.Location = New System.Drawing.Point(74, 24)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(13, 12)
        Me.B4.TabIndex = 19
        Me.B4.TabStop = False
        Me.B4.Visible = False
        '
        'B5
        '
        Me.B5.Image = CType(resources.GetObject("B5.Image"), System.Drawing.Image)
        Me.B5.Location = New System.Drawing.Point(97, 24)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(13, 12)
        Me.B5.TabIndex = 20
        Me.B5.TabStop = False
        Me.B5.Visible = False
        '
        'B6
        '
        Me.B6.Image = CType(resources.GetObject("B6.Image"), System.Drawing.Image)
        Me.B6.Location = New System.Drawing.Point(120, 24)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(13, 12)
        Me.B6.TabIndex = 21
        Me.B6.TabStop = False
        Me.B6.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.NumMesure)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(428, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(102, 46)
        Me.Panel2.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Pièce à mesurer"
        '
        'NumMesure
        '
        Me.NumMesure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumMesure.Location = New System.Drawing.Point(11, 25)
        Me.NumMesure.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumMesure.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumMesure.Name = "NumMesure"
        Me.NumMesure.Size = New System.Drawing.Size(77, 22)
        Me.NumMesure.TabIndex = 0
        Me.NumMesure.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(552, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 30)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Nombre de pièces mesurées"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 679.0!))
        Me.TLPBottom.Controls.Add(Me.test, 0, 0)
        Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 1, 0)
        Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPBottom.Location = New System.Drawing.Point(0, 461)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(814, 101)
        Me.TLPBottom.TabIndex = 23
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
        Me.TLPButPrincipaux.Name = "TLPButPrincipaux"
        Me.TLPButPrincipaux.RowCount = 4
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButPrincipaux.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPButPrincipaux.Size = New System.Drawing.Size(134, 461)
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
        Me.butSimulation.Location = New System.Drawing.Point(3, 3)
        Me.butSimulation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butSimulation.Name = "butSimulation"
        Me.butSimulation.Size = New System.Drawing.Size(128, 109)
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
        Me.butFichier.Location = New System.Drawing.Point(3, 348)
        Me.butFichier.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butFichier.Name = "butFichier"
        Me.butFichier.Size = New System.Drawing.Size(128, 110)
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
        Me.butMiseEnSituation.Location = New System.Drawing.Point(3, 233)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(128, 109)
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
        Me.butParametrage.Location = New System.Drawing.Point(3, 118)
        Me.butParametrage.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butParametrage.Name = "butParametrage"
        Me.butParametrage.Size = New System.Drawing.Size(128, 109)
        Me.butParametrage.TabIndex = 11
        Me.butParametrage.TabStop = True
        Me.butParametrage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butParametrage.UseVisualStyleBackColor = True
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Controls.Add(Me.TLPButPrincipaux)
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(134, 461)
        Me.PanelButPrincipaux.TabIndex = 24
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
        Me.TLPButSecondaires.Controls.Add(Me.Capa, 0, 3)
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
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPButSecondaires.Size = New System.Drawing.Size(109, 461)
        Me.TLPButSecondaires.TabIndex = 11
        '
        'aff_cartes
        '
        Me.aff_cartes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.aff_cartes.BackgroundImage = CType(resources.GetObject("aff_cartes.BackgroundImage"), System.Drawing.Image)
        Me.aff_cartes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.aff_cartes.Enabled = False
        Me.aff_cartes.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cartes.Location = New System.Drawing.Point(4, 182)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(100, 76)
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
        Me.Mesure.Location = New System.Drawing.Point(4, 94)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(100, 76)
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
        Me.butProduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butProduction.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butProduction.Location = New System.Drawing.Point(4, 6)
        Me.butProduction.Name = "butProduction"
        Me.butProduction.Size = New System.Drawing.Size(100, 76)
        Me.butProduction.TabIndex = 9
        Me.butProduction.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butProduction.UseVisualStyleBackColor = True
        '
        'CommandCmc
        '
        Me.CommandCmc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CommandCmc.Appearance = System.Windows.Forms.Appearance.Button
        Me.CommandCmc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CommandCmc.Enabled = False
        Me.CommandCmc.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandCmc.Location = New System.Drawing.Point(4, 358)
        Me.CommandCmc.Name = "CommandCmc"
        Me.CommandCmc.Size = New System.Drawing.Size(100, 76)
        Me.CommandCmc.TabIndex = 12
        Me.CommandCmc.Text = "film production"
        Me.CommandCmc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CommandCmc.UseVisualStyleBackColor = True
        '
        'Capa
        '
        Me.Capa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Capa.Appearance = System.Windows.Forms.Appearance.Button
        Me.Capa.BackgroundImage = CType(resources.GetObject("Capa.BackgroundImage"), System.Drawing.Image)
        Me.Capa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Capa.Enabled = False
        Me.Capa.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capa.Location = New System.Drawing.Point(4, 270)
        Me.Capa.Name = "Capa"
        Me.Capa.Size = New System.Drawing.Size(100, 76)
        Me.Capa.TabIndex = 11
        Me.Capa.Text = "Capabilité"
        Me.Capa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Capa.UseVisualStyleBackColor = True
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Controls.Add(Me.TLPButSecondaires)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(134, 0)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(109, 461)
        Me.PanelButSecondaires.TabIndex = 25
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.Num_pièce_mesurée)
        Me.PanelCentral.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(243, 0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 461)
        Me.PanelCentral.TabIndex = 26
        '
        'Num_pièce_mesurée
        '
        Me.Num_pièce_mesurée.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Num_pièce_mesurée.AutoSize = True
        Me.Num_pièce_mesurée.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_pièce_mesurée.Location = New System.Drawing.Point(242, 80)
        Me.Num_pièce_mesurée.Name = "Num_pièce_mesurée"
        Me.Num_pièce_mesurée.Size = New System.Drawing.Size(0, 20)
        Me.Num_pièce_mesurée.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Prof_text, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ecart_text, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 125)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(565, 158)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 57)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Profondeur de traitement"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Ecart à la cible"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(203, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.TableLayoutPanel2.SetRowSpan(Me.PictureBox1, 2)
        Me.PictureBox1.Size = New System.Drawing.Size(359, 90)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Prof_text
        '
        Me.Prof_text.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Prof_text.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prof_text.Location = New System.Drawing.Point(121, 25)
        Me.Prof_text.Name = "Prof_text"
        Me.Prof_text.Size = New System.Drawing.Size(57, 29)
        Me.Prof_text.TabIndex = 3
        Me.Prof_text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ecart_text
        '
        Me.ecart_text.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ecart_text.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ecart_text.Location = New System.Drawing.Point(119, 104)
        Me.ecart_text.Name = "ecart_text"
        Me.ecart_text.Size = New System.Drawing.Size(61, 29)
        Me.ecart_text.TabIndex = 4
        Me.ecart_text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(428, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 43)
        Me.PictureBox2.TabIndex = 68
        Me.PictureBox2.TabStop = False
        '
        'Fen_simulation_mesure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Name = "Fen_simulation_mesure"
        Me.Text = "Fen_simulation_mesure"
        Me.test.ResumeLayout(False)
        Me.PanelButTertiaires.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumMesure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPBottom.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.PanelCentral.ResumeLayout(False)
        Me.PanelCentral.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents test As Panel
    Friend WithEvents PanelLogo As Panel
    Friend WithEvents PanelButTertiaires As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Mesures As Button
    Friend WithEvents Poubelle As Button
    Friend WithEvents TLPBottom As TableLayoutPanel
    Friend WithEvents TLPButPrincipaux As TableLayoutPanel
    Friend WithEvents butSimulation As RadioButton
    Friend WithEvents butFichier As RadioButton
    Friend WithEvents butMiseEnSituation As RadioButton
    Friend WithEvents butParametrage As RadioButton
    Friend WithEvents PanelButPrincipaux As Panel
    Friend WithEvents TLPButSecondaires As TableLayoutPanel
    Friend WithEvents aff_cartes As Button
    Friend WithEvents Mesure As RadioButton
    Friend WithEvents butProduction As RadioButton
    Friend WithEvents CommandCmc As RadioButton
    Friend WithEvents Capa As RadioButton
    Friend WithEvents PanelButSecondaires As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents B1 As PictureBox
    Friend WithEvents B2 As PictureBox
    Friend WithEvents B3 As PictureBox
    Friend WithEvents B4 As PictureBox
    Friend WithEvents B5 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents NumMesure As NumericUpDown
    Friend WithEvents Nouv_ech As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents PanelCentral As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Prof_text As TextBox
    Friend WithEvents ecart_text As TextBox
    Friend WithEvents Num_pièce_mesurée As Label
    Public WithEvents B6 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
