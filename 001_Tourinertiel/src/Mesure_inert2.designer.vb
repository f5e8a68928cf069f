<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mesure_inert2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mesure_inert2))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GridView1 = New System.Windows.Forms.DataGridView()
        Me.tolérance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ecart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E_filtré = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.carte = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel_Correcteurs = New System.Windows.Forms.TableLayoutPanel()
        Me.et_T02XaV = New System.Windows.Forms.PictureBox()
        Me.et_T02XbV = New System.Windows.Forms.PictureBox()
        Me.et_T03XV = New System.Windows.Forms.PictureBox()
        Me.et_T04XV = New System.Windows.Forms.PictureBox()
        Me.et_T01ZV = New System.Windows.Forms.PictureBox()
        Me.et_T02ZV = New System.Windows.Forms.PictureBox()
        Me.et_T03ZaV = New System.Windows.Forms.PictureBox()
        Me.et_T03ZbV = New System.Windows.Forms.PictureBox()
        Me.et_T04ZV = New System.Windows.Forms.PictureBox()
        Me.et_T02XaR = New System.Windows.Forms.PictureBox()
        Me.et_T02XbR = New System.Windows.Forms.PictureBox()
        Me.et_T03XR = New System.Windows.Forms.PictureBox()
        Me.et_T04XR = New System.Windows.Forms.PictureBox()
        Me.et_T01ZR = New System.Windows.Forms.PictureBox()
        Me.et_T02ZR = New System.Windows.Forms.PictureBox()
        Me.et_T03ZaR = New System.Windows.Forms.PictureBox()
        Me.et_T03ZbR = New System.Windows.Forms.PictureBox()
        Me.et_T04ZR = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.et_T01XR = New System.Windows.Forms.PictureBox()
        Me.et_T01XV = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Dér_le_plus_prob = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.cor_complete = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.modif_beta = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Check_filtre_beta = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Newec = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.aff_cartes = New System.Windows.Forms.Button()
        Me.capa = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Mesure = New System.Windows.Forms.Button()
        Me.cmd_Num = New System.Windows.Forms.HScrollBar()
        Me.Poubelle = New System.Windows.Forms.Button()
        Me.Num_mesu = New System.Windows.Forms.TextBox()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_Correcteurs.SuspendLayout()
        CType(Me.et_T02XaV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T02XbV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T03XV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T04XV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T01ZV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T02ZV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T03ZaV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T03ZbV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T04ZV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T02XaR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T02XbR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T03XR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T04XR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T01ZR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T02ZR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T03ZaR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T03ZbR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T04ZR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T01XR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.et_T01XV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.modif_beta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel_Correcteurs, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1320, 874)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(4, 105)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1312, 582)
        Me.SplitContainer1.SplitterDistance = 1110
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 0
        '
        'GridView1
        '
        Me.GridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tolérance, Me.IMax, Me.Cible, Me.Nom, Me.X1, Me.X2, Me.X3, Me.X4, Me.X5, Me.Moy, Me.s, Me.Ecart, Me.E_filtré, Me.carte})
        Me.GridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridView1.Location = New System.Drawing.Point(0, 0)
        Me.GridView1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GridView1.Name = "GridView1"
        Me.GridView1.Size = New System.Drawing.Size(1110, 582)
        Me.GridView1.TabIndex = 0
        '
        'tolérance
        '
        Me.tolérance.HeaderText = "tol"
        Me.tolérance.Name = "tolérance"
        Me.tolérance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IMax
        '
        Me.IMax.HeaderText = "IMax"
        Me.IMax.Name = "IMax"
        '
        'Cible
        '
        Me.Cible.HeaderText = "Cible"
        Me.Cible.Name = "Cible"
        '
        'Nom
        '
        Me.Nom.HeaderText = "Nom"
        Me.Nom.Name = "Nom"
        '
        'X1
        '
        Me.X1.HeaderText = "X1"
        Me.X1.Name = "X1"
        '
        'X2
        '
        Me.X2.HeaderText = "X2"
        Me.X2.Name = "X2"
        '
        'X3
        '
        Me.X3.HeaderText = "X3"
        Me.X3.Name = "X3"
        '
        'X4
        '
        Me.X4.HeaderText = "X4"
        Me.X4.Name = "X4"
        '
        'X5
        '
        Me.X5.HeaderText = "X5"
        Me.X5.Name = "X5"
        '
        'Moy
        '
        Me.Moy.HeaderText = "Moy"
        Me.Moy.Name = "Moy"
        '
        's
        '
        Me.s.HeaderText = "s"
        Me.s.Name = "s"
        '
        'Ecart
        '
        Me.Ecart.HeaderText = "Ecart"
        Me.Ecart.Name = "Ecart"
        '
        'E_filtré
        '
        Me.E_filtré.HeaderText = "E Filtré"
        Me.E_filtré.Name = "E_filtré"
        '
        'carte
        '
        Me.carte.HeaderText = "carte"
        Me.carte.Image = CType(resources.GetObject("carte.Image"), System.Drawing.Image)
        Me.carte.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.carte.Name = "carte"
        Me.carte.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(196, 582)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel_Correcteurs
        '
        Me.TableLayoutPanel_Correcteurs.ColumnCount = 21
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T02XaV, 3, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T02XbV, 5, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T03XV, 7, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T04XV, 9, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T01ZV, 11, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T02ZV, 13, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T03ZaV, 15, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T03ZbV, 17, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T04ZV, 19, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T02XaR, 4, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T02XbR, 6, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T03XR, 8, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T04XR, 10, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T01ZR, 12, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T02ZR, 14, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T03ZaR, 16, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T03ZbR, 18, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T04ZR, 20, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label5, 1, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label6, 3, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label7, 5, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label8, 7, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label9, 9, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label10, 11, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label11, 13, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label12, 15, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label13, 17, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label14, 19, 1)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T01XR, 2, 0)
        Me.TableLayoutPanel_Correcteurs.Controls.Add(Me.et_T01XV, 1, 0)
        Me.TableLayoutPanel_Correcteurs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_Correcteurs.Location = New System.Drawing.Point(4, 697)
        Me.TableLayoutPanel_Correcteurs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel_Correcteurs.Name = "TableLayoutPanel_Correcteurs"
        Me.TableLayoutPanel_Correcteurs.RowCount = 2
        Me.TableLayoutPanel_Correcteurs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Correcteurs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_Correcteurs.Size = New System.Drawing.Size(1312, 72)
        Me.TableLayoutPanel_Correcteurs.TabIndex = 4
        Me.TableLayoutPanel_Correcteurs.Visible = False
        '
        'et_T02XaV
        '
        Me.et_T02XaV.Image = CType(resources.GetObject("et_T02XaV.Image"), System.Drawing.Image)
        Me.et_T02XaV.Location = New System.Drawing.Point(270, 5)
        Me.et_T02XaV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T02XaV.Name = "et_T02XaV"
        Me.et_T02XaV.Size = New System.Drawing.Size(39, 38)
        Me.et_T02XaV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T02XaV.TabIndex = 27
        Me.et_T02XaV.TabStop = False
        '
        'et_T02XbV
        '
        Me.et_T02XbV.Image = CType(resources.GetObject("et_T02XbV.Image"), System.Drawing.Image)
        Me.et_T02XbV.Location = New System.Drawing.Point(386, 5)
        Me.et_T02XbV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T02XbV.Name = "et_T02XbV"
        Me.et_T02XbV.Size = New System.Drawing.Size(39, 38)
        Me.et_T02XbV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T02XbV.TabIndex = 27
        Me.et_T02XbV.TabStop = False
        '
        'et_T03XV
        '
        Me.et_T03XV.Image = CType(resources.GetObject("et_T03XV.Image"), System.Drawing.Image)
        Me.et_T03XV.Location = New System.Drawing.Point(502, 5)
        Me.et_T03XV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T03XV.Name = "et_T03XV"
        Me.et_T03XV.Size = New System.Drawing.Size(39, 38)
        Me.et_T03XV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T03XV.TabIndex = 27
        Me.et_T03XV.TabStop = False
        '
        'et_T04XV
        '
        Me.et_T04XV.Image = CType(resources.GetObject("et_T04XV.Image"), System.Drawing.Image)
        Me.et_T04XV.Location = New System.Drawing.Point(618, 5)
        Me.et_T04XV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T04XV.Name = "et_T04XV"
        Me.et_T04XV.Size = New System.Drawing.Size(39, 38)
        Me.et_T04XV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T04XV.TabIndex = 27
        Me.et_T04XV.TabStop = False
        '
        'et_T01ZV
        '
        Me.et_T01ZV.Image = CType(resources.GetObject("et_T01ZV.Image"), System.Drawing.Image)
        Me.et_T01ZV.Location = New System.Drawing.Point(734, 5)
        Me.et_T01ZV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T01ZV.Name = "et_T01ZV"
        Me.et_T01ZV.Size = New System.Drawing.Size(39, 38)
        Me.et_T01ZV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T01ZV.TabIndex = 27
        Me.et_T01ZV.TabStop = False
        '
        'et_T02ZV
        '
        Me.et_T02ZV.Image = CType(resources.GetObject("et_T02ZV.Image"), System.Drawing.Image)
        Me.et_T02ZV.Location = New System.Drawing.Point(850, 5)
        Me.et_T02ZV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T02ZV.Name = "et_T02ZV"
        Me.et_T02ZV.Size = New System.Drawing.Size(39, 38)
        Me.et_T02ZV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T02ZV.TabIndex = 27
        Me.et_T02ZV.TabStop = False
        '
        'et_T03ZaV
        '
        Me.et_T03ZaV.Image = CType(resources.GetObject("et_T03ZaV.Image"), System.Drawing.Image)
        Me.et_T03ZaV.Location = New System.Drawing.Point(966, 5)
        Me.et_T03ZaV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T03ZaV.Name = "et_T03ZaV"
        Me.et_T03ZaV.Size = New System.Drawing.Size(39, 38)
        Me.et_T03ZaV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T03ZaV.TabIndex = 27
        Me.et_T03ZaV.TabStop = False
        '
        'et_T03ZbV
        '
        Me.et_T03ZbV.Image = CType(resources.GetObject("et_T03ZbV.Image"), System.Drawing.Image)
        Me.et_T03ZbV.Location = New System.Drawing.Point(1082, 5)
        Me.et_T03ZbV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T03ZbV.Name = "et_T03ZbV"
        Me.et_T03ZbV.Size = New System.Drawing.Size(39, 38)
        Me.et_T03ZbV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T03ZbV.TabIndex = 27
        Me.et_T03ZbV.TabStop = False
        '
        'et_T04ZV
        '
        Me.et_T04ZV.Image = CType(resources.GetObject("et_T04ZV.Image"), System.Drawing.Image)
        Me.et_T04ZV.Location = New System.Drawing.Point(1198, 5)
        Me.et_T04ZV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T04ZV.Name = "et_T04ZV"
        Me.et_T04ZV.Size = New System.Drawing.Size(39, 38)
        Me.et_T04ZV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T04ZV.TabIndex = 27
        Me.et_T04ZV.TabStop = False
        '
        'et_T02XaR
        '
        Me.et_T02XaR.Image = CType(resources.GetObject("et_T02XaR.Image"), System.Drawing.Image)
        Me.et_T02XaR.Location = New System.Drawing.Point(328, 5)
        Me.et_T02XaR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T02XaR.Name = "et_T02XaR"
        Me.et_T02XaR.Size = New System.Drawing.Size(39, 38)
        Me.et_T02XaR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T02XaR.TabIndex = 28
        Me.et_T02XaR.TabStop = False
        '
        'et_T02XbR
        '
        Me.et_T02XbR.Image = CType(resources.GetObject("et_T02XbR.Image"), System.Drawing.Image)
        Me.et_T02XbR.Location = New System.Drawing.Point(444, 5)
        Me.et_T02XbR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T02XbR.Name = "et_T02XbR"
        Me.et_T02XbR.Size = New System.Drawing.Size(39, 38)
        Me.et_T02XbR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T02XbR.TabIndex = 28
        Me.et_T02XbR.TabStop = False
        '
        'et_T03XR
        '
        Me.et_T03XR.Image = CType(resources.GetObject("et_T03XR.Image"), System.Drawing.Image)
        Me.et_T03XR.Location = New System.Drawing.Point(560, 5)
        Me.et_T03XR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T03XR.Name = "et_T03XR"
        Me.et_T03XR.Size = New System.Drawing.Size(39, 38)
        Me.et_T03XR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T03XR.TabIndex = 28
        Me.et_T03XR.TabStop = False
        '
        'et_T04XR
        '
        Me.et_T04XR.Image = CType(resources.GetObject("et_T04XR.Image"), System.Drawing.Image)
        Me.et_T04XR.Location = New System.Drawing.Point(676, 5)
        Me.et_T04XR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T04XR.Name = "et_T04XR"
        Me.et_T04XR.Size = New System.Drawing.Size(39, 38)
        Me.et_T04XR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T04XR.TabIndex = 28
        Me.et_T04XR.TabStop = False
        '
        'et_T01ZR
        '
        Me.et_T01ZR.Image = CType(resources.GetObject("et_T01ZR.Image"), System.Drawing.Image)
        Me.et_T01ZR.Location = New System.Drawing.Point(792, 5)
        Me.et_T01ZR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T01ZR.Name = "et_T01ZR"
        Me.et_T01ZR.Size = New System.Drawing.Size(39, 38)
        Me.et_T01ZR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T01ZR.TabIndex = 28
        Me.et_T01ZR.TabStop = False
        '
        'et_T02ZR
        '
        Me.et_T02ZR.Image = CType(resources.GetObject("et_T02ZR.Image"), System.Drawing.Image)
        Me.et_T02ZR.Location = New System.Drawing.Point(908, 5)
        Me.et_T02ZR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T02ZR.Name = "et_T02ZR"
        Me.et_T02ZR.Size = New System.Drawing.Size(39, 38)
        Me.et_T02ZR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T02ZR.TabIndex = 28
        Me.et_T02ZR.TabStop = False
        '
        'et_T03ZaR
        '
        Me.et_T03ZaR.Image = CType(resources.GetObject("et_T03ZaR.Image"), System.Drawing.Image)
        Me.et_T03ZaR.Location = New System.Drawing.Point(1024, 5)
        Me.et_T03ZaR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T03ZaR.Name = "et_T03ZaR"
        Me.et_T03ZaR.Size = New System.Drawing.Size(39, 38)
        Me.et_T03ZaR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T03ZaR.TabIndex = 28
        Me.et_T03ZaR.TabStop = False
        '
        'et_T03ZbR
        '
        Me.et_T03ZbR.Image = CType(resources.GetObject("et_T03ZbR.Image"), System.Drawing.Image)
        Me.et_T03ZbR.Location = New System.Drawing.Point(1140, 5)
        Me.et_T03ZbR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T03ZbR.Name = "et_T03ZbR"
        Me.et_T03ZbR.Size = New System.Drawing.Size(39, 38)
        Me.et_T03ZbR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T03ZbR.TabIndex = 28
        Me.et_T03ZbR.TabStop = False
        '
        'et_T04ZR
        '
        Me.et_T04ZR.Image = CType(resources.GetObject("et_T04ZR.Image"), System.Drawing.Image)
        Me.et_T04ZR.Location = New System.Drawing.Point(1256, 5)
        Me.et_T04ZR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T04ZR.Name = "et_T04ZR"
        Me.et_T04ZR.Size = New System.Drawing.Size(39, 38)
        Me.et_T04ZR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T04ZR.TabIndex = 28
        Me.et_T04ZR.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label5, 2)
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(154, 49)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 20)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "T01X"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label6, 2)
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(270, 49)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 20)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "T02Xa"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label7, 2)
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(386, 49)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 20)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "T02Xb"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label8, 2)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(502, 49)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 20)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "T03X"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label9, 2)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(618, 49)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 20)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "T04X"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label10, 2)
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(734, 49)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 20)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "T01Z"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label11, 2)
        Me.Label11.ForeColor = System.Drawing.Color.Teal
        Me.Label11.Location = New System.Drawing.Point(850, 49)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 20)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "T02Z"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label12, 2)
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(966, 49)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 20)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "T03Za"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label13, 2)
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(1082, 49)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 20)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "T03Zb"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.TableLayoutPanel_Correcteurs.SetColumnSpan(Me.Label14, 2)
        Me.Label14.ForeColor = System.Drawing.Color.Purple
        Me.Label14.Location = New System.Drawing.Point(1198, 49)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 20)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "T04Z"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.TableLayoutPanel_Correcteurs.SetRowSpan(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(142, 72)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Correcteurs"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'et_T01XR
        '
        Me.et_T01XR.Image = CType(resources.GetObject("et_T01XR.Image"), System.Drawing.Image)
        Me.et_T01XR.Location = New System.Drawing.Point(212, 5)
        Me.et_T01XR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T01XR.Name = "et_T01XR"
        Me.et_T01XR.Size = New System.Drawing.Size(39, 39)
        Me.et_T01XR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T01XR.TabIndex = 28
        Me.et_T01XR.TabStop = False
        '
        'et_T01XV
        '
        Me.et_T01XV.Image = CType(resources.GetObject("et_T01XV.Image"), System.Drawing.Image)
        Me.et_T01XV.Location = New System.Drawing.Point(154, 5)
        Me.et_T01XV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.et_T01XV.Name = "et_T01XV"
        Me.et_T01XV.Size = New System.Drawing.Size(39, 39)
        Me.et_T01XV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.et_T01XV.TabIndex = 27
        Me.et_T01XV.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.T2)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.Dér_le_plus_prob)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.cor_complete)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.modif_beta)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Check_filtre_beta)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1314, 94)
        Me.Panel1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 33)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        '
        'T2
        '
        Me.T2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T2.Image = My.Resources.Resources.T2
        Me.T2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T2.Location = New System.Drawing.Point(466, 5)
        Me.T2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(209, 37)
        Me.T2.TabIndex = 21
        Me.T2.Text = "correctionT²"
        Me.T2.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(688, 44)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 24)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Pondération de réglage"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Dér_le_plus_prob
        '
        Me.Dér_le_plus_prob.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dér_le_plus_prob.Image = My.Resources.Resources.réglagelpp
        Me.Dér_le_plus_prob.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dér_le_plus_prob.Location = New System.Drawing.Point(465, 43)
        Me.Dér_le_plus_prob.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Dér_le_plus_prob.Name = "Dér_le_plus_prob"
        Me.Dér_le_plus_prob.Size = New System.Drawing.Size(210, 45)
        Me.Dér_le_plus_prob.TabIndex = 20
        Me.Dér_le_plus_prob.Text = "Réglage le plus probable"
        Me.Dér_le_plus_prob.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Dér_le_plus_prob.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(688, 9)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(205, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Pilotage inertiel pondéré"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'cor_complete
        '
        Me.cor_complete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cor_complete.AutoSize = True
        Me.cor_complete.Location = New System.Drawing.Point(901, 44)
        Me.cor_complete.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cor_complete.Name = "cor_complete"
        Me.cor_complete.Size = New System.Drawing.Size(177, 24)
        Me.cor_complete.TabIndex = 19
        Me.cor_complete.Text = "Correction complète"
        Me.cor_complete.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(901, 9)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(166, 24)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Filtrage des écarts"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'modif_beta
        '
        Me.modif_beta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.modif_beta.DecimalPlaces = 1
        Me.modif_beta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modif_beta.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.modif_beta.Location = New System.Drawing.Point(1110, 6)
        Me.modif_beta.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.modif_beta.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.modif_beta.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.modif_beta.Name = "modif_beta"
        Me.modif_beta.Size = New System.Drawing.Size(81, 35)
        Me.modif_beta.TabIndex = 17
        Me.modif_beta.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(1172, 16)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(129, 37)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Risque beta"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Check_filtre_beta
        '
        Me.Check_filtre_beta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_filtre_beta.AutoSize = True
        Me.Check_filtre_beta.Location = New System.Drawing.Point(1110, 55)
        Me.Check_filtre_beta.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Check_filtre_beta.Name = "Check_filtre_beta"
        Me.Check_filtre_beta.Size = New System.Drawing.Size(101, 24)
        Me.Check_filtre_beta.TabIndex = 16
        Me.Check_filtre_beta.Text = "filtre beta"
        Me.Check_filtre_beta.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Newec)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.aff_cartes)
        Me.Panel2.Controls.Add(Me.capa)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.ProgressBar1)
        Me.Panel2.Controls.Add(Me.Mesure)
        Me.Panel2.Controls.Add(Me.cmd_Num)
        Me.Panel2.Controls.Add(Me.Poubelle)
        Me.Panel2.Controls.Add(Me.Num_mesu)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 777)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1314, 94)
        Me.Panel2.TabIndex = 6
        '
        'Newec
        '
        Me.Newec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Newec.BackColor = System.Drawing.SystemColors.Control
        Me.Newec.Cursor = System.Windows.Forms.Cursors.Default
        Me.Newec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Newec.Image = CType(resources.GetObject("Newec.Image"), System.Drawing.Image)
        Me.Newec.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Newec.Location = New System.Drawing.Point(650, 4)
        Me.Newec.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Newec.Name = "Newec"
        Me.Newec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Newec.Size = New System.Drawing.Size(163, 90)
        Me.Newec.TabIndex = 15
        Me.Newec.Text = "Nouvel Echantillon"
        Me.Newec.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Newec.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(821, 4)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 90)
        Me.Button2.TabIndex = 36
        Me.Button2.Text = "Correction"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'aff_cartes
        '
        Me.aff_cartes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_cartes.BackColor = System.Drawing.SystemColors.ControlLight
        Me.aff_cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cartes.ForeColor = System.Drawing.Color.Black
        Me.aff_cartes.Image = CType(resources.GetObject("aff_cartes.Image"), System.Drawing.Image)
        Me.aff_cartes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.aff_cartes.Location = New System.Drawing.Point(936, 4)
        Me.aff_cartes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(100, 90)
        Me.aff_cartes.TabIndex = 72
        Me.aff_cartes.Text = "Cartes"
        Me.aff_cartes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.aff_cartes.UseVisualStyleBackColor = False
        '
        'capa
        '
        Me.capa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.capa.Image = CType(resources.GetObject("capa.Image"), System.Drawing.Image)
        Me.capa.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.capa.Location = New System.Drawing.Point(1060, 4)
        Me.capa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.capa.Name = "capa"
        Me.capa.Size = New System.Drawing.Size(114, 90)
        Me.capa.TabIndex = 0
        Me.capa.Text = "Capabilités"
        Me.capa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.capa.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(1209, 4)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 90)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "OK"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar1.Location = New System.Drawing.Point(344, 24)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(301, 59)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 36
        '
        'Mesure
        '
        Me.Mesure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Mesure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mesure.Image = CType(resources.GetObject("Mesure.Image"), System.Drawing.Image)
        Me.Mesure.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Mesure.Location = New System.Drawing.Point(236, 4)
        Me.Mesure.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(100, 90)
        Me.Mesure.TabIndex = 33
        Me.Mesure.Text = "Mesure"
        Me.Mesure.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmd_Num
        '
        Me.cmd_Num.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmd_Num.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Num.LargeChange = 1
        Me.cmd_Num.Location = New System.Drawing.Point(129, 35)
        Me.cmd_Num.Maximum = 32767
        Me.cmd_Num.Name = "cmd_Num"
        Me.cmd_Num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Num.Size = New System.Drawing.Size(81, 37)
        Me.cmd_Num.TabIndex = 16
        Me.cmd_Num.TabStop = True
        '
        'Poubelle
        '
        Me.Poubelle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Poubelle.Enabled = False
        Me.Poubelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poubelle.Image = CType(resources.GetObject("Poubelle.Image"), System.Drawing.Image)
        Me.Poubelle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Poubelle.Location = New System.Drawing.Point(1, 4)
        Me.Poubelle.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Poubelle.Name = "Poubelle"
        Me.Poubelle.Size = New System.Drawing.Size(100, 90)
        Me.Poubelle.TabIndex = 34
        Me.Poubelle.Text = "Poubelle"
        Me.Poubelle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Num_mesu
        '
        Me.Num_mesu.AcceptsReturn = True
        Me.Num_mesu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Num_mesu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Num_mesu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Num_mesu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Num_mesu.Location = New System.Drawing.Point(131, 4)
        Me.Num_mesu.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Num_mesu.MaxLength = 0
        Me.Num_mesu.Name = "Num_mesu"
        Me.Num_mesu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Num_mesu.Size = New System.Drawing.Size(79, 26)
        Me.Num_mesu.TabIndex = 8
        Me.Num_mesu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "carte"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Mesure_inert2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1320, 874)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Mesure_inert2"
        Me.Text = "Mesure_inert2"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_Correcteurs.ResumeLayout(False)
        Me.TableLayoutPanel_Correcteurs.PerformLayout()
        CType(Me.et_T02XaV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T02XbV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T03XV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T04XV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T01ZV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T02ZV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T03ZaV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T03ZbV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T04ZV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T02XaR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T02XbR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T03XR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T04XR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T01ZR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T02ZR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T03ZaR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T03ZbR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T04ZR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T01XR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.et_T01XV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.modif_beta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tolérance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cible As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents X1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents X2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents X3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents X4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents X5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Moy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ecart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E_filtré As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents carte As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents modif_beta As System.Windows.Forms.NumericUpDown
    Friend WithEvents Check_filtre_beta As System.Windows.Forms.CheckBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents cor_complete As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents Newec As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents aff_cartes As System.Windows.Forms.Button
    Friend WithEvents capa As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel_Correcteurs As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents et_T01XV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T02XaV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T02XbV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T03XV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T04XV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T01ZV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T02ZV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T03ZaV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T03ZbV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T04ZV As System.Windows.Forms.PictureBox
    Friend WithEvents et_T01XR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T02XaR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T02XbR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T03XR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T04XR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T01ZR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T02ZR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T03ZaR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T03ZbR As System.Windows.Forms.PictureBox
    Friend WithEvents et_T04ZR As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Dér_le_plus_prob As System.Windows.Forms.Button
    Friend WithEvents T2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Mesure As System.Windows.Forms.Button
    Public WithEvents cmd_Num As System.Windows.Forms.HScrollBar
    Friend WithEvents Poubelle As System.Windows.Forms.Button
    Public WithEvents Num_mesu As System.Windows.Forms.TextBox
End Class
