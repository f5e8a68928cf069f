Imports System.Drawing.Imaging      'Permet l'utilisation d'image
Imports System.IO                   'met à disposition toutes les fonctions sur les fichiers (lecture, écriture, ...)
Imports System.Threading            'Permet la creation de thread (evenement asynchrone)

Partial Public Class plancheGalton
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plancheGalton))
        Me.clous13 = New System.Windows.Forms.PictureBox()
        Me.clous14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.clous12 = New System.Windows.Forms.PictureBox()
        Me.clous11 = New System.Windows.Forms.PictureBox()
        Me.clous10 = New System.Windows.Forms.PictureBox()
        Me.clous9 = New System.Windows.Forms.PictureBox()
        Me.clous8 = New System.Windows.Forms.PictureBox()
        Me.clous7 = New System.Windows.Forms.PictureBox()
        Me.clous6 = New System.Windows.Forms.PictureBox()
        Me.clous5 = New System.Windows.Forms.PictureBox()
        Me.clous4 = New System.Windows.Forms.PictureBox()
        Me.clous3 = New System.Windows.Forms.PictureBox()
        Me.clous2 = New System.Windows.Forms.PictureBox()
        Me.clous1 = New System.Windows.Forms.PictureBox()
        Me.Entonnoir = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NbBalls = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtLancer = New System.Windows.Forms.Button()
        Me.Barre1 = New System.Windows.Forms.PictureBox()
        Me.Barre2 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtCacheOff3 = New System.Windows.Forms.Button()
        Me.BtCacheOn3 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtCacheOff2 = New System.Windows.Forms.Button()
        Me.BtCacheOn2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtCacheOff1 = New System.Windows.Forms.Button()
        Me.BtCacheOn1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtOffL2 = New System.Windows.Forms.Button()
        Me.BtOnL2 = New System.Windows.Forms.Button()
        Me.BtOffL1 = New System.Windows.Forms.Button()
        Me.BtOnL1 = New System.Windows.Forms.Button()
        Me.Cache1 = New System.Windows.Forms.PictureBox()
        Me.Cache3 = New System.Windows.Forms.PictureBox()
        Me.Cache2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pb1tab1 = New System.Windows.Forms.PictureBox()
        Me.pb2tab1 = New System.Windows.Forms.PictureBox()
        Me.pb3tab1 = New System.Windows.Forms.PictureBox()
        Me.pb4tab1 = New System.Windows.Forms.PictureBox()
        Me.pb5tab1 = New System.Windows.Forms.PictureBox()
        Me.pb6tab1 = New System.Windows.Forms.PictureBox()
        Me.pb7tab1 = New System.Windows.Forms.PictureBox()
        Me.pb8tab1 = New System.Windows.Forms.PictureBox()
        Me.pb9tab1 = New System.Windows.Forms.PictureBox()
        Me.pb10tab1 = New System.Windows.Forms.PictureBox()
        Me.pb11tab1 = New System.Windows.Forms.PictureBox()
        Me.pb12tab1 = New System.Windows.Forms.PictureBox()
        Me.pb13tab1 = New System.Windows.Forms.PictureBox()
        Me.pb14tab1 = New System.Windows.Forms.PictureBox()
        Me.pb15tab1 = New System.Windows.Forms.PictureBox()
        Me.pb16tab1 = New System.Windows.Forms.PictureBox()
        Me.pb17tab1 = New System.Windows.Forms.PictureBox()
        Me.pb18tab1 = New System.Windows.Forms.PictureBox()
        Me.pb19tab1 = New System.Windows.Forms.PictureBox()
        Me.pb20tab1 = New System.Windows.Forms.PictureBox()
        Me.pb21tab1 = New System.Windows.Forms.PictureBox()
        Me.pb22tab1 = New System.Windows.Forms.PictureBox()
        Me.pb23tab1 = New System.Windows.Forms.PictureBox()
        Me.pb24tab1 = New System.Windows.Forms.PictureBox()
        Me.pb25tab1 = New System.Windows.Forms.PictureBox()
        Me.pb1tab2 = New System.Windows.Forms.PictureBox()
        Me.pb2tab2 = New System.Windows.Forms.PictureBox()
        Me.pb3tab2 = New System.Windows.Forms.PictureBox()
        Me.pb4tab2 = New System.Windows.Forms.PictureBox()
        Me.pb5tab2 = New System.Windows.Forms.PictureBox()
        Me.pb6tab2 = New System.Windows.Forms.PictureBox()
        Me.pb7tab2 = New System.Windows.Forms.PictureBox()
        Me.pb8tab2 = New System.Windows.Forms.PictureBox()
        Me.pb9tab2 = New System.Windows.Forms.PictureBox()
        Me.pb10tab2 = New System.Windows.Forms.PictureBox()
        Me.pb11tab2 = New System.Windows.Forms.PictureBox()
        Me.pb12tab2 = New System.Windows.Forms.PictureBox()
        Me.pb13tab2 = New System.Windows.Forms.PictureBox()
        Me.pb14tab2 = New System.Windows.Forms.PictureBox()
        Me.pb15tab2 = New System.Windows.Forms.PictureBox()
        Me.pb16tab2 = New System.Windows.Forms.PictureBox()
        Me.pb17tab2 = New System.Windows.Forms.PictureBox()
        Me.pb18tab2 = New System.Windows.Forms.PictureBox()
        Me.pb19tab2 = New System.Windows.Forms.PictureBox()
        Me.pb20tab2 = New System.Windows.Forms.PictureBox()
        Me.pb21tab2 = New System.Windows.Forms.PictureBox()
        Me.pb22tab2 = New System.Windows.Forms.PictureBox()
        Me.pb23tab2 = New System.Windows.Forms.PictureBox()
        Me.pb24tab2 = New System.Windows.Forms.PictureBox()
        Me.pb25tab2 = New System.Windows.Forms.PictureBox()
        Me.pb1tab3 = New System.Windows.Forms.PictureBox()
        Me.pb2tab3 = New System.Windows.Forms.PictureBox()
        Me.pb3tab3 = New System.Windows.Forms.PictureBox()
        Me.pb4tab3 = New System.Windows.Forms.PictureBox()
        Me.pb5tab3 = New System.Windows.Forms.PictureBox()
        Me.pb6tab3 = New System.Windows.Forms.PictureBox()
        Me.pb7tab3 = New System.Windows.Forms.PictureBox()
        Me.pb8tab3 = New System.Windows.Forms.PictureBox()
        Me.pb9tab3 = New System.Windows.Forms.PictureBox()
        Me.pb10tab3 = New System.Windows.Forms.PictureBox()
        Me.pb11tab3 = New System.Windows.Forms.PictureBox()
        Me.pb12tab3 = New System.Windows.Forms.PictureBox()
        Me.pb13tab3 = New System.Windows.Forms.PictureBox()
        Me.pb14tab3 = New System.Windows.Forms.PictureBox()
        Me.pb15tab3 = New System.Windows.Forms.PictureBox()
        Me.pb16tab3 = New System.Windows.Forms.PictureBox()
        Me.pb17tab3 = New System.Windows.Forms.PictureBox()
        Me.pb18tab3 = New System.Windows.Forms.PictureBox()
        Me.pb19tab3 = New System.Windows.Forms.PictureBox()
        Me.pb20tab3 = New System.Windows.Forms.PictureBox()
        Me.pb21tab3 = New System.Windows.Forms.PictureBox()
        Me.pb22tab3 = New System.Windows.Forms.PictureBox()
        Me.pb23tab3 = New System.Windows.Forms.PictureBox()
        Me.pb24tab3 = New System.Windows.Forms.PictureBox()
        Me.pb25tab3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NbClous = New System.Windows.Forms.ComboBox()
        Me.flushButton = New System.Windows.Forms.Button()
        Me.stopButton = New System.Windows.Forms.Button()
        Me.ImageGyro = New System.Windows.Forms.PictureBox()
        Me.Sablier = New System.Windows.Forms.PictureBox()
        Me.SablierFixe = New System.Windows.Forms.PictureBox()
        Me.Stat3 = New System.Windows.Forms.Button()
        Me.Stat2 = New System.Windows.Forms.Button()
        Me.Stat1 = New System.Windows.Forms.Button()
        Me.Aff_stat1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.nb3 = New System.Windows.Forms.Label()
        Me.colonne = New System.Windows.Forms.Label()
        Me.colonne2 = New System.Windows.Forms.Label()
        Me.nb2 = New System.Windows.Forms.Label()
        Me.colonne1 = New System.Windows.Forms.Label()
        Me.nb1 = New System.Windows.Forms.Label()
        Me.RG = New System.Windows.Forms.TextBox()
        Me.RD = New System.Windows.Forms.TextBox()
        Me.BtGauche = New System.Windows.Forms.Button()
        Me.BtDroite = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ATotal = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.demons = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sigma = New System.Windows.Forms.Label()
        CType(Me.clous13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clous1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Entonnoir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Barre1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Barre2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cache1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cache3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cache2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb7tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb8tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb9tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb10tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb11tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb12tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb13tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb14tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb15tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb16tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb17tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb18tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb19tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb20tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb21tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb22tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb23tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb24tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb25tab1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb7tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb8tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb9tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb10tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb11tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb12tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb13tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb14tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb15tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb16tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb17tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb18tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb19tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb20tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb21tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb22tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb23tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb24tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb25tab2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb7tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb8tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb9tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb10tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb11tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb12tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb13tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb14tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb15tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb16tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb17tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb18tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb19tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb20tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb21tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb22tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb23tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb24tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb25tab3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageGyro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sablier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SablierFixe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'clous13
        '
        Me.clous13.BackColor = System.Drawing.Color.Transparent
        Me.clous13.BackgroundImage = CType(resources.GetObject("clous13.BackgroundImage"), System.Drawing.Image)
        Me.clous13.Location = New System.Drawing.Point(131, 254)
        Me.clous13.Name = "clous13"
        Me.clous13.Size = New System.Drawing.Size(402, 6)
        Me.clous13.TabIndex = 3
        Me.clous13.TabStop = False
        '
        'clous14
        '
        Me.clous14.BackColor = System.Drawing.Color.Transparent
        Me.clous14.BackgroundImage = CType(resources.GetObject("clous14.BackgroundImage"), System.Drawing.Image)
        Me.clous14.Location = New System.Drawing.Point(122, 272)
        Me.clous14.Name = "clous14"
        Me.clous14.Size = New System.Drawing.Size(420, 6)
        Me.clous14.TabIndex = 4
        Me.clous14.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(110, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(444, 10)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(100, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 720)
        Me.PictureBox4.TabIndex = 7
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(554, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 720)
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(110, 710)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(444, 10)
        Me.PictureBox6.TabIndex = 9
        Me.PictureBox6.TabStop = False
        '
        'clous12
        '
        Me.clous12.BackColor = System.Drawing.Color.Transparent
        Me.clous12.BackgroundImage = CType(resources.GetObject("clous12.BackgroundImage"), System.Drawing.Image)
        Me.clous12.Location = New System.Drawing.Point(122, 236)
        Me.clous12.Name = "clous12"
        Me.clous12.Size = New System.Drawing.Size(420, 6)
        Me.clous12.TabIndex = 12
        Me.clous12.TabStop = False
        '
        'clous11
        '
        Me.clous11.BackColor = System.Drawing.Color.Transparent
        Me.clous11.BackgroundImage = CType(resources.GetObject("clous11.BackgroundImage"), System.Drawing.Image)
        Me.clous11.Location = New System.Drawing.Point(131, 218)
        Me.clous11.Name = "clous11"
        Me.clous11.Size = New System.Drawing.Size(402, 6)
        Me.clous11.TabIndex = 13
        Me.clous11.TabStop = False
        '
        'clous10
        '
        Me.clous10.BackColor = System.Drawing.Color.Transparent
        Me.clous10.BackgroundImage = CType(resources.GetObject("clous10.BackgroundImage"), System.Drawing.Image)
        Me.clous10.Location = New System.Drawing.Point(122, 200)
        Me.clous10.Name = "clous10"
        Me.clous10.Size = New System.Drawing.Size(420, 6)
        Me.clous10.TabIndex = 14
        Me.clous10.TabStop = False
        '
        'clous9
        '
        Me.clous9.BackColor = System.Drawing.Color.Transparent
        Me.clous9.BackgroundImage = CType(resources.GetObject("clous9.BackgroundImage"), System.Drawing.Image)
        Me.clous9.Location = New System.Drawing.Point(131, 182)
        Me.clous9.Name = "clous9"
        Me.clous9.Size = New System.Drawing.Size(402, 6)
        Me.clous9.TabIndex = 15
        Me.clous9.TabStop = False
        '
        'clous8
        '
        Me.clous8.BackColor = System.Drawing.Color.Transparent
        Me.clous8.BackgroundImage = CType(resources.GetObject("clous8.BackgroundImage"), System.Drawing.Image)
        Me.clous8.Location = New System.Drawing.Point(122, 164)
        Me.clous8.Name = "clous8"
        Me.clous8.Size = New System.Drawing.Size(420, 6)
        Me.clous8.TabIndex = 16
        Me.clous8.TabStop = False
        '
        'clous7
        '
        Me.clous7.BackColor = System.Drawing.Color.Transparent
        Me.clous7.BackgroundImage = CType(resources.GetObject("clous7.BackgroundImage"), System.Drawing.Image)
        Me.clous7.Location = New System.Drawing.Point(131, 146)
        Me.clous7.Name = "clous7"
        Me.clous7.Size = New System.Drawing.Size(402, 6)
        Me.clous7.TabIndex = 17
        Me.clous7.TabStop = False
        '
        'clous6
        '
        Me.clous6.BackColor = System.Drawing.Color.Transparent
        Me.clous6.BackgroundImage = CType(resources.GetObject("clous6.BackgroundImage"), System.Drawing.Image)
        Me.clous6.Location = New System.Drawing.Point(122, 128)
        Me.clous6.Name = "clous6"
        Me.clous6.Size = New System.Drawing.Size(420, 6)
        Me.clous6.TabIndex = 18
        Me.clous6.TabStop = False
        '
        'clous5
        '
        Me.clous5.BackColor = System.Drawing.Color.Transparent
        Me.clous5.BackgroundImage = CType(resources.GetObject("clous5.BackgroundImage"), System.Drawing.Image)
        Me.clous5.Location = New System.Drawing.Point(131, 110)
        Me.clous5.Name = "clous5"
        Me.clous5.Size = New System.Drawing.Size(402, 6)
        Me.clous5.TabIndex = 19
        Me.clous5.TabStop = False
        '
        'clous4
        '
        Me.clous4.BackColor = System.Drawing.Color.Transparent
        Me.clous4.BackgroundImage = CType(resources.GetObject("clous4.BackgroundImage"), System.Drawing.Image)
        Me.clous4.Location = New System.Drawing.Point(122, 92)
        Me.clous4.Name = "clous4"
        Me.clous4.Size = New System.Drawing.Size(420, 6)
        Me.clous4.TabIndex = 20
        Me.clous4.TabStop = False
        '
        'clous3
        '
        Me.clous3.BackColor = System.Drawing.Color.Transparent
        Me.clous3.BackgroundImage = CType(resources.GetObject("clous3.BackgroundImage"), System.Drawing.Image)
        Me.clous3.Location = New System.Drawing.Point(131, 74)
        Me.clous3.Name = "clous3"
        Me.clous3.Size = New System.Drawing.Size(402, 6)
        Me.clous3.TabIndex = 21
        Me.clous3.TabStop = False
        '
        'clous2
        '
        Me.clous2.BackColor = System.Drawing.Color.Transparent
        Me.clous2.BackgroundImage = CType(resources.GetObject("clous2.BackgroundImage"), System.Drawing.Image)
        Me.clous2.Location = New System.Drawing.Point(122, 56)
        Me.clous2.Name = "clous2"
        Me.clous2.Size = New System.Drawing.Size(420, 6)
        Me.clous2.TabIndex = 22
        Me.clous2.TabStop = False
        '
        'clous1
        '
        Me.clous1.BackColor = System.Drawing.Color.Transparent
        Me.clous1.BackgroundImage = CType(resources.GetObject("clous1.BackgroundImage"), System.Drawing.Image)
        Me.clous1.Location = New System.Drawing.Point(131, 38)
        Me.clous1.Name = "clous1"
        Me.clous1.Size = New System.Drawing.Size(402, 6)
        Me.clous1.TabIndex = 23
        Me.clous1.TabStop = False
        '
        'Entonnoir
        '
        Me.Entonnoir.BackColor = System.Drawing.Color.Transparent
        Me.Entonnoir.BackgroundImage = CType(resources.GetObject("Entonnoir.BackgroundImage"), System.Drawing.Image)
        Me.Entonnoir.Location = New System.Drawing.Point(176, 6)
        Me.Entonnoir.Name = "Entonnoir"
        Me.Entonnoir.Size = New System.Drawing.Size(24, 13)
        Me.Entonnoir.TabIndex = 10
        Me.Entonnoir.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(624, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 16)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Nombre de lignes de clous (max. 14) :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NbBalls
        '
        Me.NbBalls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NbBalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbBalls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NbBalls.Location = New System.Drawing.Point(944, 87)
        Me.NbBalls.Name = "NbBalls"
        Me.NbBalls.Size = New System.Drawing.Size(40, 22)
        Me.NbBalls.TabIndex = 77
        Me.NbBalls.Text = "5"
        Me.NbBalls.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NbBalls, "Défini le nombre de billes à produire")
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(680, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(248, 16)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Nombre de billes :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtLancer
        '
        Me.BtLancer.BackColor = System.Drawing.Color.Transparent
        Me.BtLancer.BackgroundImage = CType(resources.GetObject("BtLancer.BackgroundImage"), System.Drawing.Image)
        Me.BtLancer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtLancer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtLancer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtLancer.Location = New System.Drawing.Point(779, 110)
        Me.BtLancer.Name = "BtLancer"
        Me.BtLancer.Size = New System.Drawing.Size(109, 82)
        Me.BtLancer.TabIndex = 80
        Me.BtLancer.Text = "LANCER LES BILLES"
        Me.BtLancer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtLancer, "Lance une production de billes")
        Me.BtLancer.UseVisualStyleBackColor = False
        '
        'Barre1
        '
        Me.Barre1.AccessibleName = ""
        Me.Barre1.BackgroundImage = CType(resources.GetObject("Barre1.BackgroundImage"), System.Drawing.Image)
        Me.Barre1.Location = New System.Drawing.Point(110, 350)
        Me.Barre1.Name = "Barre1"
        Me.Barre1.Size = New System.Drawing.Size(444, 12)
        Me.Barre1.TabIndex = 88
        Me.Barre1.TabStop = False
        Me.Barre1.Visible = False
        '
        'Barre2
        '
        Me.Barre2.BackgroundImage = CType(resources.GetObject("Barre2.BackgroundImage"), System.Drawing.Image)
        Me.Barre2.Location = New System.Drawing.Point(110, 530)
        Me.Barre2.Name = "Barre2"
        Me.Barre2.Size = New System.Drawing.Size(444, 12)
        Me.Barre2.TabIndex = 89
        Me.Barre2.TabStop = False
        Me.Barre2.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 552)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "Cache 3 :"
        '
        'BtCacheOff3
        '
        Me.BtCacheOff3.BackColor = System.Drawing.Color.Transparent
        Me.BtCacheOff3.BackgroundImage = CType(resources.GetObject("BtCacheOff3.BackgroundImage"), System.Drawing.Image)
        Me.BtCacheOff3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtCacheOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCacheOff3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtCacheOff3.Location = New System.Drawing.Point(56, 576)
        Me.BtCacheOff3.Name = "BtCacheOff3"
        Me.BtCacheOff3.Size = New System.Drawing.Size(40, 56)
        Me.BtCacheOff3.TabIndex = 103
        Me.BtCacheOff3.Text = "OFF"
        Me.BtCacheOff3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtCacheOff3, "enlève le cache")
        Me.BtCacheOff3.UseVisualStyleBackColor = False
        '
        'BtCacheOn3
        '
        Me.BtCacheOn3.BackColor = System.Drawing.Color.Transparent
        Me.BtCacheOn3.BackgroundImage = CType(resources.GetObject("BtCacheOn3.BackgroundImage"), System.Drawing.Image)
        Me.BtCacheOn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtCacheOn3.Enabled = False
        Me.BtCacheOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCacheOn3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtCacheOn3.Location = New System.Drawing.Point(8, 576)
        Me.BtCacheOn3.Name = "BtCacheOn3"
        Me.BtCacheOn3.Size = New System.Drawing.Size(40, 56)
        Me.BtCacheOn3.TabIndex = 102
        Me.BtCacheOn3.Text = "ON"
        Me.BtCacheOn3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtCacheOn3, "permet de travailler en mode ""Masqué""")
        Me.BtCacheOn3.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = "Cache 2 :"
        '
        'BtCacheOff2
        '
        Me.BtCacheOff2.BackColor = System.Drawing.Color.Transparent
        Me.BtCacheOff2.BackgroundImage = CType(resources.GetObject("BtCacheOff2.BackgroundImage"), System.Drawing.Image)
        Me.BtCacheOff2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtCacheOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCacheOff2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtCacheOff2.Location = New System.Drawing.Point(56, 288)
        Me.BtCacheOff2.Name = "BtCacheOff2"
        Me.BtCacheOff2.Size = New System.Drawing.Size(40, 56)
        Me.BtCacheOff2.TabIndex = 100
        Me.BtCacheOff2.Text = "OFF"
        Me.BtCacheOff2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtCacheOff2, "enlève le cache")
        Me.BtCacheOff2.UseVisualStyleBackColor = False
        '
        'BtCacheOn2
        '
        Me.BtCacheOn2.BackColor = System.Drawing.Color.Transparent
        Me.BtCacheOn2.BackgroundImage = CType(resources.GetObject("BtCacheOn2.BackgroundImage"), System.Drawing.Image)
        Me.BtCacheOn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtCacheOn2.Enabled = False
        Me.BtCacheOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCacheOn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtCacheOn2.Location = New System.Drawing.Point(8, 288)
        Me.BtCacheOn2.Name = "BtCacheOn2"
        Me.BtCacheOn2.Size = New System.Drawing.Size(40, 56)
        Me.BtCacheOn2.TabIndex = 99
        Me.BtCacheOn2.Text = "ON"
        Me.BtCacheOn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtCacheOn2, "permet de travailler en mode ""Masqué""")
        Me.BtCacheOn2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Cache 1 :"
        '
        'BtCacheOff1
        '
        Me.BtCacheOff1.BackColor = System.Drawing.Color.Transparent
        Me.BtCacheOff1.BackgroundImage = CType(resources.GetObject("BtCacheOff1.BackgroundImage"), System.Drawing.Image)
        Me.BtCacheOff1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtCacheOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCacheOff1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtCacheOff1.Location = New System.Drawing.Point(56, 136)
        Me.BtCacheOff1.Name = "BtCacheOff1"
        Me.BtCacheOff1.Size = New System.Drawing.Size(40, 56)
        Me.BtCacheOff1.TabIndex = 97
        Me.BtCacheOff1.Text = "OFF"
        Me.BtCacheOff1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtCacheOff1, "enlève le cache")
        Me.BtCacheOff1.UseVisualStyleBackColor = False
        '
        'BtCacheOn1
        '
        Me.BtCacheOn1.BackColor = System.Drawing.Color.Transparent
        Me.BtCacheOn1.BackgroundImage = CType(resources.GetObject("BtCacheOn1.BackgroundImage"), System.Drawing.Image)
        Me.BtCacheOn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtCacheOn1.Enabled = False
        Me.BtCacheOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCacheOn1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtCacheOn1.Location = New System.Drawing.Point(8, 136)
        Me.BtCacheOn1.Name = "BtCacheOn1"
        Me.BtCacheOn1.Size = New System.Drawing.Size(40, 56)
        Me.BtCacheOn1.TabIndex = 96
        Me.BtCacheOn1.Text = "ON"
        Me.BtCacheOn1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtCacheOn1, "permet de travailler en mode ""Masqué""")
        Me.BtCacheOn1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(576, 497)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Fermeture 2 :"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(576, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "Fermeture 1 :"
        '
        'BtOffL2
        '
        Me.BtOffL2.BackColor = System.Drawing.Color.Transparent
        Me.BtOffL2.BackgroundImage = CType(resources.GetObject("BtOffL2.BackgroundImage"), System.Drawing.Image)
        Me.BtOffL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtOffL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtOffL2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtOffL2.Location = New System.Drawing.Point(624, 513)
        Me.BtOffL2.Name = "BtOffL2"
        Me.BtOffL2.Size = New System.Drawing.Size(40, 56)
        Me.BtOffL2.TabIndex = 93
        Me.BtOffL2.Text = "OFF"
        Me.BtOffL2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtOffL2, "enlève le loquet")
        Me.BtOffL2.UseVisualStyleBackColor = False
        '
        'BtOnL2
        '
        Me.BtOnL2.BackColor = System.Drawing.Color.Transparent
        Me.BtOnL2.BackgroundImage = CType(resources.GetObject("BtOnL2.BackgroundImage"), System.Drawing.Image)
        Me.BtOnL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtOnL2.Enabled = False
        Me.BtOnL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtOnL2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtOnL2.Location = New System.Drawing.Point(578, 513)
        Me.BtOnL2.Name = "BtOnL2"
        Me.BtOnL2.Size = New System.Drawing.Size(40, 56)
        Me.BtOnL2.TabIndex = 92
        Me.BtOnL2.Text = "ON"
        Me.BtOnL2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtOnL2, "Place le loquet pour bloquer les billes")
        Me.BtOnL2.UseVisualStyleBackColor = False
        '
        'BtOffL1
        '
        Me.BtOffL1.BackColor = System.Drawing.Color.Transparent
        Me.BtOffL1.BackgroundImage = CType(resources.GetObject("BtOffL1.BackgroundImage"), System.Drawing.Image)
        Me.BtOffL1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtOffL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtOffL1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtOffL1.Location = New System.Drawing.Point(624, 344)
        Me.BtOffL1.Name = "BtOffL1"
        Me.BtOffL1.Size = New System.Drawing.Size(40, 56)
        Me.BtOffL1.TabIndex = 91
        Me.BtOffL1.Text = "OFF"
        Me.BtOffL1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtOffL1, "enlève le loquet")
        Me.BtOffL1.UseVisualStyleBackColor = False
        '
        'BtOnL1
        '
        Me.BtOnL1.BackColor = System.Drawing.Color.Transparent
        Me.BtOnL1.BackgroundImage = CType(resources.GetObject("BtOnL1.BackgroundImage"), System.Drawing.Image)
        Me.BtOnL1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtOnL1.Enabled = False
        Me.BtOnL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtOnL1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtOnL1.Location = New System.Drawing.Point(578, 344)
        Me.BtOnL1.Name = "BtOnL1"
        Me.BtOnL1.Size = New System.Drawing.Size(40, 56)
        Me.BtOnL1.TabIndex = 90
        Me.BtOnL1.Text = "ON"
        Me.BtOnL1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtOnL1, "Place le loquet pour bloquer les billes")
        Me.BtOnL1.UseVisualStyleBackColor = False
        '
        'Cache1
        '
        Me.Cache1.BackgroundImage = CType(resources.GetObject("Cache1.BackgroundImage"), System.Drawing.Image)
        Me.Cache1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cache1.Location = New System.Drawing.Point(104, 0)
        Me.Cache1.Name = "Cache1"
        Me.Cache1.Size = New System.Drawing.Size(456, 290)
        Me.Cache1.TabIndex = 105
        Me.Cache1.TabStop = False
        Me.Cache1.Visible = False
        '
        'Cache3
        '
        Me.Cache3.BackgroundImage = CType(resources.GetObject("Cache3.BackgroundImage"), System.Drawing.Image)
        Me.Cache3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cache3.Location = New System.Drawing.Point(104, 360)
        Me.Cache3.Name = "Cache3"
        Me.Cache3.Size = New System.Drawing.Size(456, 350)
        Me.Cache3.TabIndex = 107
        Me.Cache3.TabStop = False
        Me.Cache3.Visible = False
        '
        'Cache2
        '
        Me.Cache2.BackgroundImage = CType(resources.GetObject("Cache2.BackgroundImage"), System.Drawing.Image)
        Me.Cache2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Cache2.Location = New System.Drawing.Point(104, 288)
        Me.Cache2.Name = "Cache2"
        Me.Cache2.Size = New System.Drawing.Size(456, 72)
        Me.Cache2.TabIndex = 106
        Me.Cache2.TabStop = False
        Me.Cache2.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 728)
        Me.PictureBox7.TabIndex = 108
        Me.PictureBox7.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox22.Location = New System.Drawing.Point(565, -11)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(436, 739)
        Me.PictureBox22.TabIndex = 109
        Me.PictureBox22.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(122, 290)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(420, 420)
        Me.PictureBox2.TabIndex = 113
        Me.PictureBox2.TabStop = False
        '
        'pb1tab1
        '
        Me.pb1tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb1tab1.Location = New System.Drawing.Point(110, 350)
        Me.pb1tab1.Name = "pb1tab1"
        Me.pb1tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb1tab1.TabIndex = 118
        Me.pb1tab1.TabStop = False
        '
        'pb2tab1
        '
        Me.pb2tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb2tab1.Location = New System.Drawing.Point(128, 350)
        Me.pb2tab1.Name = "pb2tab1"
        Me.pb2tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb2tab1.TabIndex = 119
        Me.pb2tab1.TabStop = False
        '
        'pb3tab1
        '
        Me.pb3tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb3tab1.Location = New System.Drawing.Point(146, 350)
        Me.pb3tab1.Name = "pb3tab1"
        Me.pb3tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb3tab1.TabIndex = 120
        Me.pb3tab1.TabStop = False
        '
        'pb4tab1
        '
        Me.pb4tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb4tab1.Location = New System.Drawing.Point(164, 350)
        Me.pb4tab1.Name = "pb4tab1"
        Me.pb4tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb4tab1.TabIndex = 121
        Me.pb4tab1.TabStop = False
        '
        'pb5tab1
        '
        Me.pb5tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb5tab1.Location = New System.Drawing.Point(182, 350)
        Me.pb5tab1.Name = "pb5tab1"
        Me.pb5tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb5tab1.TabIndex = 122
        Me.pb5tab1.TabStop = False
        '
        'pb6tab1
        '
        Me.pb6tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb6tab1.Location = New System.Drawing.Point(200, 350)
        Me.pb6tab1.Name = "pb6tab1"
        Me.pb6tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb6tab1.TabIndex = 123
        Me.pb6tab1.TabStop = False
        '
        'pb7tab1
        '
        Me.pb7tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb7tab1.Location = New System.Drawing.Point(218, 350)
        Me.pb7tab1.Name = "pb7tab1"
        Me.pb7tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb7tab1.TabIndex = 124
        Me.pb7tab1.TabStop = False
        '
        'pb8tab1
        '
        Me.pb8tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb8tab1.Location = New System.Drawing.Point(236, 350)
        Me.pb8tab1.Name = "pb8tab1"
        Me.pb8tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb8tab1.TabIndex = 125
        Me.pb8tab1.TabStop = False
        '
        'pb9tab1
        '
        Me.pb9tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb9tab1.Location = New System.Drawing.Point(254, 350)
        Me.pb9tab1.Name = "pb9tab1"
        Me.pb9tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb9tab1.TabIndex = 126
        Me.pb9tab1.TabStop = False
        '
        'pb10tab1
        '
        Me.pb10tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb10tab1.Location = New System.Drawing.Point(272, 350)
        Me.pb10tab1.Name = "pb10tab1"
        Me.pb10tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb10tab1.TabIndex = 127
        Me.pb10tab1.TabStop = False
        '
        'pb11tab1
        '
        Me.pb11tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb11tab1.Location = New System.Drawing.Point(290, 350)
        Me.pb11tab1.Name = "pb11tab1"
        Me.pb11tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb11tab1.TabIndex = 128
        Me.pb11tab1.TabStop = False
        '
        'pb12tab1
        '
        Me.pb12tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb12tab1.Location = New System.Drawing.Point(308, 350)
        Me.pb12tab1.Name = "pb12tab1"
        Me.pb12tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb12tab1.TabIndex = 129
        Me.pb12tab1.TabStop = False
        '
        'pb13tab1
        '
        Me.pb13tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb13tab1.Location = New System.Drawing.Point(326, 350)
        Me.pb13tab1.Name = "pb13tab1"
        Me.pb13tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb13tab1.TabIndex = 130
        Me.pb13tab1.TabStop = False
        '
        'pb14tab1
        '
        Me.pb14tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb14tab1.Location = New System.Drawing.Point(344, 350)
        Me.pb14tab1.Name = "pb14tab1"
        Me.pb14tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb14tab1.TabIndex = 131
        Me.pb14tab1.TabStop = False
        '
        'pb15tab1
        '
        Me.pb15tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb15tab1.Location = New System.Drawing.Point(362, 350)
        Me.pb15tab1.Name = "pb15tab1"
        Me.pb15tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb15tab1.TabIndex = 132
        Me.pb15tab1.TabStop = False
        '
        'pb16tab1
        '
        Me.pb16tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb16tab1.Location = New System.Drawing.Point(380, 350)
        Me.pb16tab1.Name = "pb16tab1"
        Me.pb16tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb16tab1.TabIndex = 133
        Me.pb16tab1.TabStop = False
        '
        'pb17tab1
        '
        Me.pb17tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb17tab1.Location = New System.Drawing.Point(398, 350)
        Me.pb17tab1.Name = "pb17tab1"
        Me.pb17tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb17tab1.TabIndex = 134
        Me.pb17tab1.TabStop = False
        '
        'pb18tab1
        '
        Me.pb18tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb18tab1.Location = New System.Drawing.Point(416, 350)
        Me.pb18tab1.Name = "pb18tab1"
        Me.pb18tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb18tab1.TabIndex = 135
        Me.pb18tab1.TabStop = False
        '
        'pb19tab1
        '
        Me.pb19tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb19tab1.Location = New System.Drawing.Point(434, 350)
        Me.pb19tab1.Name = "pb19tab1"
        Me.pb19tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb19tab1.TabIndex = 136
        Me.pb19tab1.TabStop = False
        '
        'pb20tab1
        '
        Me.pb20tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb20tab1.Location = New System.Drawing.Point(452, 350)
        Me.pb20tab1.Name = "pb20tab1"
        Me.pb20tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb20tab1.TabIndex = 137
        Me.pb20tab1.TabStop = False
        '
        'pb21tab1
        '
        Me.pb21tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb21tab1.Location = New System.Drawing.Point(470, 350)
        Me.pb21tab1.Name = "pb21tab1"
        Me.pb21tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb21tab1.TabIndex = 138
        Me.pb21tab1.TabStop = False
        '
        'pb22tab1
        '
        Me.pb22tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb22tab1.Location = New System.Drawing.Point(488, 350)
        Me.pb22tab1.Name = "pb22tab1"
        Me.pb22tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb22tab1.TabIndex = 139
        Me.pb22tab1.TabStop = False
        '
        'pb23tab1
        '
        Me.pb23tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb23tab1.Location = New System.Drawing.Point(506, 350)
        Me.pb23tab1.Name = "pb23tab1"
        Me.pb23tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb23tab1.TabIndex = 140
        Me.pb23tab1.TabStop = False
        '
        'pb24tab1
        '
        Me.pb24tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb24tab1.Location = New System.Drawing.Point(524, 350)
        Me.pb24tab1.Name = "pb24tab1"
        Me.pb24tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb24tab1.TabIndex = 141
        Me.pb24tab1.TabStop = False
        '
        'pb25tab1
        '
        Me.pb25tab1.BackColor = System.Drawing.Color.Transparent
        Me.pb25tab1.Location = New System.Drawing.Point(542, 350)
        Me.pb25tab1.Name = "pb25tab1"
        Me.pb25tab1.Size = New System.Drawing.Size(12, 0)
        Me.pb25tab1.TabIndex = 142
        Me.pb25tab1.TabStop = False
        '
        'pb1tab2
        '
        Me.pb1tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb1tab2.Location = New System.Drawing.Point(110, 530)
        Me.pb1tab2.Name = "pb1tab2"
        Me.pb1tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb1tab2.TabIndex = 143
        Me.pb1tab2.TabStop = False
        '
        'pb2tab2
        '
        Me.pb2tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb2tab2.Location = New System.Drawing.Point(128, 530)
        Me.pb2tab2.Name = "pb2tab2"
        Me.pb2tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb2tab2.TabIndex = 144
        Me.pb2tab2.TabStop = False
        '
        'pb3tab2
        '
        Me.pb3tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb3tab2.Location = New System.Drawing.Point(146, 530)
        Me.pb3tab2.Name = "pb3tab2"
        Me.pb3tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb3tab2.TabIndex = 145
        Me.pb3tab2.TabStop = False
        '
        'pb4tab2
        '
        Me.pb4tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb4tab2.Location = New System.Drawing.Point(164, 530)
        Me.pb4tab2.Name = "pb4tab2"
        Me.pb4tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb4tab2.TabIndex = 146
        Me.pb4tab2.TabStop = False
        '
        'pb5tab2
        '
        Me.pb5tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb5tab2.Location = New System.Drawing.Point(182, 530)
        Me.pb5tab2.Name = "pb5tab2"
        Me.pb5tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb5tab2.TabIndex = 147
        Me.pb5tab2.TabStop = False
        '
        'pb6tab2
        '
        Me.pb6tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb6tab2.Location = New System.Drawing.Point(200, 530)
        Me.pb6tab2.Name = "pb6tab2"
        Me.pb6tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb6tab2.TabIndex = 148
        Me.pb6tab2.TabStop = False
        '
        'pb7tab2
        '
        Me.pb7tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb7tab2.Location = New System.Drawing.Point(218, 530)
        Me.pb7tab2.Name = "pb7tab2"
        Me.pb7tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb7tab2.TabIndex = 149
        Me.pb7tab2.TabStop = False
        '
        'pb8tab2
        '
        Me.pb8tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb8tab2.Location = New System.Drawing.Point(236, 530)
        Me.pb8tab2.Name = "pb8tab2"
        Me.pb8tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb8tab2.TabIndex = 150
        Me.pb8tab2.TabStop = False
        '
        'pb9tab2
        '
        Me.pb9tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb9tab2.Location = New System.Drawing.Point(254, 530)
        Me.pb9tab2.Name = "pb9tab2"
        Me.pb9tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb9tab2.TabIndex = 151
        Me.pb9tab2.TabStop = False
        '
        'pb10tab2
        '
        Me.pb10tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb10tab2.Location = New System.Drawing.Point(272, 530)
        Me.pb10tab2.Name = "pb10tab2"
        Me.pb10tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb10tab2.TabIndex = 152
        Me.pb10tab2.TabStop = False
        '
        'pb11tab2
        '
        Me.pb11tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb11tab2.Location = New System.Drawing.Point(290, 530)
        Me.pb11tab2.Name = "pb11tab2"
        Me.pb11tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb11tab2.TabIndex = 153
        Me.pb11tab2.TabStop = False
        '
        'pb12tab2
        '
        Me.pb12tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb12tab2.Location = New System.Drawing.Point(308, 530)
        Me.pb12tab2.Name = "pb12tab2"
        Me.pb12tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb12tab2.TabIndex = 154
        Me.pb12tab2.TabStop = False
        '
        'pb13tab2
        '
        Me.pb13tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb13tab2.Location = New System.Drawing.Point(326, 530)
        Me.pb13tab2.Name = "pb13tab2"
        Me.pb13tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb13tab2.TabIndex = 155
        Me.pb13tab2.TabStop = False
        '
        'pb14tab2
        '
        Me.pb14tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb14tab2.Location = New System.Drawing.Point(344, 530)
        Me.pb14tab2.Name = "pb14tab2"
        Me.pb14tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb14tab2.TabIndex = 156
        Me.pb14tab2.TabStop = False
        '
        'pb15tab2
        '
        Me.pb15tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb15tab2.Location = New System.Drawing.Point(362, 530)
        Me.pb15tab2.Name = "pb15tab2"
        Me.pb15tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb15tab2.TabIndex = 157
        Me.pb15tab2.TabStop = False
        '
        'pb16tab2
        '
        Me.pb16tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb16tab2.Location = New System.Drawing.Point(380, 530)
        Me.pb16tab2.Name = "pb16tab2"
        Me.pb16tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb16tab2.TabIndex = 158
        Me.pb16tab2.TabStop = False
        '
        'pb17tab2
        '
        Me.pb17tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb17tab2.Location = New System.Drawing.Point(398, 530)
        Me.pb17tab2.Name = "pb17tab2"
        Me.pb17tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb17tab2.TabIndex = 159
        Me.pb17tab2.TabStop = False
        '
        'pb18tab2
        '
        Me.pb18tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb18tab2.Location = New System.Drawing.Point(416, 530)
        Me.pb18tab2.Name = "pb18tab2"
        Me.pb18tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb18tab2.TabIndex = 160
        Me.pb18tab2.TabStop = False
        '
        'pb19tab2
        '
        Me.pb19tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb19tab2.Location = New System.Drawing.Point(434, 530)
        Me.pb19tab2.Name = "pb19tab2"
        Me.pb19tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb19tab2.TabIndex = 161
        Me.pb19tab2.TabStop = False
        '
        'pb20tab2
        '
        Me.pb20tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb20tab2.Location = New System.Drawing.Point(452, 530)
        Me.pb20tab2.Name = "pb20tab2"
        Me.pb20tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb20tab2.TabIndex = 162
        Me.pb20tab2.TabStop = False
        '
        'pb21tab2
        '
        Me.pb21tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb21tab2.Location = New System.Drawing.Point(470, 530)
        Me.pb21tab2.Name = "pb21tab2"
        Me.pb21tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb21tab2.TabIndex = 163
        Me.pb21tab2.TabStop = False
        '
        'pb22tab2
        '
        Me.pb22tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb22tab2.Location = New System.Drawing.Point(488, 530)
        Me.pb22tab2.Name = "pb22tab2"
        Me.pb22tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb22tab2.TabIndex = 164
        Me.pb22tab2.TabStop = False
        '
        'pb23tab2
        '
        Me.pb23tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb23tab2.Location = New System.Drawing.Point(506, 530)
        Me.pb23tab2.Name = "pb23tab2"
        Me.pb23tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb23tab2.TabIndex = 165
        Me.pb23tab2.TabStop = False
        '
        'pb24tab2
        '
        Me.pb24tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb24tab2.Location = New System.Drawing.Point(524, 530)
        Me.pb24tab2.Name = "pb24tab2"
        Me.pb24tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb24tab2.TabIndex = 166
        Me.pb24tab2.TabStop = False
        '
        'pb25tab2
        '
        Me.pb25tab2.BackColor = System.Drawing.Color.Transparent
        Me.pb25tab2.Location = New System.Drawing.Point(542, 530)
        Me.pb25tab2.Name = "pb25tab2"
        Me.pb25tab2.Size = New System.Drawing.Size(12, 0)
        Me.pb25tab2.TabIndex = 167
        Me.pb25tab2.TabStop = False
        '
        'pb1tab3
        '
        Me.pb1tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb1tab3.Location = New System.Drawing.Point(110, 710)
        Me.pb1tab3.Name = "pb1tab3"
        Me.pb1tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb1tab3.TabIndex = 168
        Me.pb1tab3.TabStop = False
        '
        'pb2tab3
        '
        Me.pb2tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb2tab3.Location = New System.Drawing.Point(128, 710)
        Me.pb2tab3.Name = "pb2tab3"
        Me.pb2tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb2tab3.TabIndex = 169
        Me.pb2tab3.TabStop = False
        '
        'pb3tab3
        '
        Me.pb3tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb3tab3.Location = New System.Drawing.Point(146, 710)
        Me.pb3tab3.Name = "pb3tab3"
        Me.pb3tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb3tab3.TabIndex = 170
        Me.pb3tab3.TabStop = False
        '
        'pb4tab3
        '
        Me.pb4tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb4tab3.Location = New System.Drawing.Point(164, 710)
        Me.pb4tab3.Name = "pb4tab3"
        Me.pb4tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb4tab3.TabIndex = 171
        Me.pb4tab3.TabStop = False
        '
        'pb5tab3
        '
        Me.pb5tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb5tab3.Location = New System.Drawing.Point(182, 710)
        Me.pb5tab3.Name = "pb5tab3"
        Me.pb5tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb5tab3.TabIndex = 172
        Me.pb5tab3.TabStop = False
        '
        'pb6tab3
        '
        Me.pb6tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb6tab3.Location = New System.Drawing.Point(200, 710)
        Me.pb6tab3.Name = "pb6tab3"
        Me.pb6tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb6tab3.TabIndex = 173
        Me.pb6tab3.TabStop = False
        '
        'pb7tab3
        '
        Me.pb7tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb7tab3.Location = New System.Drawing.Point(218, 710)
        Me.pb7tab3.Name = "pb7tab3"
        Me.pb7tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb7tab3.TabIndex = 174
        Me.pb7tab3.TabStop = False
        '
        'pb8tab3
        '
        Me.pb8tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb8tab3.Location = New System.Drawing.Point(236, 710)
        Me.pb8tab3.Name = "pb8tab3"
        Me.pb8tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb8tab3.TabIndex = 175
        Me.pb8tab3.TabStop = False
        '
        'pb9tab3
        '
        Me.pb9tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb9tab3.Location = New System.Drawing.Point(254, 710)
        Me.pb9tab3.Name = "pb9tab3"
        Me.pb9tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb9tab3.TabIndex = 176
        Me.pb9tab3.TabStop = False
        '
        'pb10tab3
        '
        Me.pb10tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb10tab3.Location = New System.Drawing.Point(272, 710)
        Me.pb10tab3.Name = "pb10tab3"
        Me.pb10tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb10tab3.TabIndex = 177
        Me.pb10tab3.TabStop = False
        '
        'pb11tab3
        '
        Me.pb11tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb11tab3.Location = New System.Drawing.Point(290, 710)
        Me.pb11tab3.Name = "pb11tab3"
        Me.pb11tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb11tab3.TabIndex = 178
        Me.pb11tab3.TabStop = False
        '
        'pb12tab3
        '
        Me.pb12tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb12tab3.Location = New System.Drawing.Point(308, 710)
        Me.pb12tab3.Name = "pb12tab3"
        Me.pb12tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb12tab3.TabIndex = 179
        Me.pb12tab3.TabStop = False
        '
        'pb13tab3
        '
        Me.pb13tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb13tab3.Location = New System.Drawing.Point(326, 710)
        Me.pb13tab3.Name = "pb13tab3"
        Me.pb13tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb13tab3.TabIndex = 180
        Me.pb13tab3.TabStop = False
        '
        'pb14tab3
        '
        Me.pb14tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb14tab3.Location = New System.Drawing.Point(344, 710)
        Me.pb14tab3.Name = "pb14tab3"
        Me.pb14tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb14tab3.TabIndex = 181
        Me.pb14tab3.TabStop = False
        '
        'pb15tab3
        '
        Me.pb15tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb15tab3.Location = New System.Drawing.Point(362, 710)
        Me.pb15tab3.Name = "pb15tab3"
        Me.pb15tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb15tab3.TabIndex = 182
        Me.pb15tab3.TabStop = False
        '
        'pb16tab3
        '
        Me.pb16tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb16tab3.Location = New System.Drawing.Point(380, 710)
        Me.pb16tab3.Name = "pb16tab3"
        Me.pb16tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb16tab3.TabIndex = 183
        Me.pb16tab3.TabStop = False
        '
        'pb17tab3
        '
        Me.pb17tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb17tab3.Location = New System.Drawing.Point(398, 710)
        Me.pb17tab3.Name = "pb17tab3"
        Me.pb17tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb17tab3.TabIndex = 184
        Me.pb17tab3.TabStop = False
        '
        'pb18tab3
        '
        Me.pb18tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb18tab3.Location = New System.Drawing.Point(416, 710)
        Me.pb18tab3.Name = "pb18tab3"
        Me.pb18tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb18tab3.TabIndex = 185
        Me.pb18tab3.TabStop = False
        '
        'pb19tab3
        '
        Me.pb19tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb19tab3.Location = New System.Drawing.Point(434, 710)
        Me.pb19tab3.Name = "pb19tab3"
        Me.pb19tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb19tab3.TabIndex = 186
        Me.pb19tab3.TabStop = False
        '
        'pb20tab3
        '
        Me.pb20tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb20tab3.Location = New System.Drawing.Point(452, 710)
        Me.pb20tab3.Name = "pb20tab3"
        Me.pb20tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb20tab3.TabIndex = 187
        Me.pb20tab3.TabStop = False
        '
        'pb21tab3
        '
        Me.pb21tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb21tab3.Location = New System.Drawing.Point(470, 710)
        Me.pb21tab3.Name = "pb21tab3"
        Me.pb21tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb21tab3.TabIndex = 188
        Me.pb21tab3.TabStop = False
        '
        'pb22tab3
        '
        Me.pb22tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb22tab3.Location = New System.Drawing.Point(488, 710)
        Me.pb22tab3.Name = "pb22tab3"
        Me.pb22tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb22tab3.TabIndex = 189
        Me.pb22tab3.TabStop = False
        '
        'pb23tab3
        '
        Me.pb23tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb23tab3.Location = New System.Drawing.Point(506, 710)
        Me.pb23tab3.Name = "pb23tab3"
        Me.pb23tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb23tab3.TabIndex = 190
        Me.pb23tab3.TabStop = False
        '
        'pb24tab3
        '
        Me.pb24tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb24tab3.Location = New System.Drawing.Point(524, 710)
        Me.pb24tab3.Name = "pb24tab3"
        Me.pb24tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb24tab3.TabIndex = 191
        Me.pb24tab3.TabStop = False
        '
        'pb25tab3
        '
        Me.pb25tab3.BackColor = System.Drawing.Color.Transparent
        Me.pb25tab3.Location = New System.Drawing.Point(542, 710)
        Me.pb25tab3.Name = "pb25tab3"
        Me.pb25tab3.Size = New System.Drawing.Size(12, 0)
        Me.pb25tab3.TabIndex = 192
        Me.pb25tab3.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Location = New System.Drawing.Point(80, 720)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(500, 8)
        Me.PictureBox3.TabIndex = 196
        Me.PictureBox3.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Red
        Me.PictureBox8.Location = New System.Drawing.Point(728, 197)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(8, 48)
        Me.PictureBox8.TabIndex = 197
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Red
        Me.PictureBox9.Location = New System.Drawing.Point(872, 197)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(8, 48)
        Me.PictureBox9.TabIndex = 198
        Me.PictureBox9.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(725, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 38)
        Me.Label1.TabIndex = 199
        Me.Label1.Text = "4    - Tolérances -    16"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NbClous
        '
        Me.NbClous.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NbClous.Items.AddRange(New Object() {"2", "4", "6", "8", "10", "12", "14"})
        Me.NbClous.Location = New System.Drawing.Point(888, 50)
        Me.NbClous.Name = "NbClous"
        Me.NbClous.Size = New System.Drawing.Size(40, 21)
        Me.NbClous.TabIndex = 204
        Me.NbClous.Text = "7"
        Me.ToolTip1.SetToolTip(Me.NbClous, "modifie la dispersion en fixant le nombre de ligne de clous utilisées")
        '
        'flushButton
        '
        Me.flushButton.BackColor = System.Drawing.Color.Transparent
        Me.flushButton.BackgroundImage = CType(resources.GetObject("flushButton.BackgroundImage"), System.Drawing.Image)
        Me.flushButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.flushButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.flushButton.Location = New System.Drawing.Point(578, 648)
        Me.flushButton.Name = "flushButton"
        Me.flushButton.Size = New System.Drawing.Size(64, 72)
        Me.flushButton.TabIndex = 206
        Me.flushButton.Text = "VIDER"
        Me.flushButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.flushButton, "vide le contenu des billes")
        Me.flushButton.UseVisualStyleBackColor = False
        '
        'stopButton
        '
        Me.stopButton.BackColor = System.Drawing.Color.Transparent
        Me.stopButton.BackgroundImage = CType(resources.GetObject("stopButton.BackgroundImage"), System.Drawing.Image)
        Me.stopButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.stopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.stopButton.Location = New System.Drawing.Point(688, 110)
        Me.stopButton.Name = "stopButton"
        Me.stopButton.Size = New System.Drawing.Size(85, 82)
        Me.stopButton.TabIndex = 205
        Me.stopButton.Text = "STOP"
        Me.stopButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.stopButton, "Arrête la production de Billes")
        Me.stopButton.UseVisualStyleBackColor = False
        '
        'ImageGyro
        '
        Me.ImageGyro.BackColor = System.Drawing.SystemColors.Control
        Me.ImageGyro.Image = CType(resources.GetObject("ImageGyro.Image"), System.Drawing.Image)
        Me.ImageGyro.Location = New System.Drawing.Point(568, 104)
        Me.ImageGyro.Name = "ImageGyro"
        Me.ImageGyro.Size = New System.Drawing.Size(112, 96)
        Me.ImageGyro.TabIndex = 207
        Me.ImageGyro.TabStop = False
        '
        'Sablier
        '
        Me.Sablier.BackColor = System.Drawing.SystemColors.Control
        Me.Sablier.Image = CType(resources.GetObject("Sablier.Image"), System.Drawing.Image)
        Me.Sablier.Location = New System.Drawing.Point(897, 156)
        Me.Sablier.Name = "Sablier"
        Me.Sablier.Size = New System.Drawing.Size(96, 104)
        Me.Sablier.TabIndex = 219
        Me.Sablier.TabStop = False
        '
        'SablierFixe
        '
        Me.SablierFixe.BackColor = System.Drawing.SystemColors.Control
        Me.SablierFixe.Image = CType(resources.GetObject("SablierFixe.Image"), System.Drawing.Image)
        Me.SablierFixe.Location = New System.Drawing.Point(897, 156)
        Me.SablierFixe.Name = "SablierFixe"
        Me.SablierFixe.Size = New System.Drawing.Size(96, 104)
        Me.SablierFixe.TabIndex = 220
        Me.SablierFixe.TabStop = False
        '
        'Stat3
        '
        Me.Stat3.BackgroundImage = CType(resources.GetObject("Stat3.BackgroundImage"), System.Drawing.Image)
        Me.Stat3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Stat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stat3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Stat3.Location = New System.Drawing.Point(578, 576)
        Me.Stat3.Name = "Stat3"
        Me.Stat3.Size = New System.Drawing.Size(95, 64)
        Me.Stat3.TabIndex = 221
        Me.Stat3.Text = "Statistiques"
        Me.Stat3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Stat3, "Affiche les statistiques descriptives")
        '
        'Stat2
        '
        Me.Stat2.BackgroundImage = CType(resources.GetObject("Stat2.BackgroundImage"), System.Drawing.Image)
        Me.Stat2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Stat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stat2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Stat2.Location = New System.Drawing.Point(579, 415)
        Me.Stat2.Name = "Stat2"
        Me.Stat2.Size = New System.Drawing.Size(94, 69)
        Me.Stat2.TabIndex = 221
        Me.Stat2.Text = "Statistiques"
        Me.Stat2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Stat2, "Affiche les statistiques descriptives")
        '
        'Stat1
        '
        Me.Stat1.BackgroundImage = CType(resources.GetObject("Stat1.BackgroundImage"), System.Drawing.Image)
        Me.Stat1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Stat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stat1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Stat1.Location = New System.Drawing.Point(579, 254)
        Me.Stat1.Name = "Stat1"
        Me.Stat1.Size = New System.Drawing.Size(94, 66)
        Me.Stat1.TabIndex = 221
        Me.Stat1.Text = "Statistiques"
        Me.Stat1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Stat1, "Affiche les statistiques descriptives")
        '
        'Aff_stat1
        '
        Me.Aff_stat1.Location = New System.Drawing.Point(720, 290)
        Me.Aff_stat1.Name = "Aff_stat1"
        Me.Aff_stat1.Size = New System.Drawing.Size(273, 430)
        Me.Aff_stat1.TabIndex = 222
        Me.Aff_stat1.TabStop = False
        Me.Aff_stat1.Text = "Statistiques descriptives"
        Me.Aff_stat1.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(752, 205)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 20)
        Me.Label6.TabIndex = 199
        Me.Label6.Text = "Cible 10"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Red
        Me.PictureBox10.Location = New System.Drawing.Point(808, 197)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(4, 48)
        Me.PictureBox10.TabIndex = 198
        Me.PictureBox10.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(888, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(40, 20)
        Me.TextBox1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Permet de donner une position à l'entonnoir en donnant sa valeur absolue (13 pour" & _
        " la cible)")
        Me.TextBox1.WordWrap = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(665, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(195, 32)
        Me.Label11.TabIndex = 223
        Me.Label11.Text = "Saisie de la position de l'entonnoir"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nb3
        '
        Me.nb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nb3.Location = New System.Drawing.Point(48, 664)
        Me.nb3.Name = "nb3"
        Me.nb3.Size = New System.Drawing.Size(40, 24)
        Me.nb3.TabIndex = 224
        Me.nb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.nb3, "Pour connaitre le nombre de billes, cliquer sur le barre située SOUS les billes")
        '
        'colonne
        '
        Me.colonne.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colonne.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.colonne.Location = New System.Drawing.Point(48, 688)
        Me.colonne.Name = "colonne"
        Me.colonne.Size = New System.Drawing.Size(40, 24)
        Me.colonne.TabIndex = 225
        Me.colonne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.colonne, "Pour connaitre le nombre de billes, cliquer sur le barre située SOUS les billes")
        '
        'colonne2
        '
        Me.colonne2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colonne2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.colonne2.Location = New System.Drawing.Point(48, 504)
        Me.colonne2.Name = "colonne2"
        Me.colonne2.Size = New System.Drawing.Size(40, 24)
        Me.colonne2.TabIndex = 225
        Me.colonne2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.colonne2, "Pour connaitre le nombre de billes, cliquer sur le barre située SOUS les billes")
        '
        'nb2
        '
        Me.nb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nb2.Location = New System.Drawing.Point(48, 480)
        Me.nb2.Name = "nb2"
        Me.nb2.Size = New System.Drawing.Size(40, 24)
        Me.nb2.TabIndex = 224
        Me.nb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.nb2, "Pour connaitre le nombre de billes, cliquer sur le barre située SOUS les billes")
        '
        'colonne1
        '
        Me.colonne1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colonne1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.colonne1.Location = New System.Drawing.Point(48, 376)
        Me.colonne1.Name = "colonne1"
        Me.colonne1.Size = New System.Drawing.Size(40, 24)
        Me.colonne1.TabIndex = 225
        Me.colonne1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.colonne1, "Pour connaitre le nombre de billes, cliquer sur le barre située SOUS les billes")
        '
        'nb1
        '
        Me.nb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nb1.Location = New System.Drawing.Point(48, 352)
        Me.nb1.Name = "nb1"
        Me.nb1.Size = New System.Drawing.Size(40, 24)
        Me.nb1.TabIndex = 224
        Me.nb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.nb1, "Pour connaitre le nombre de billes, cliquer sur le barre située SOUS les billes")
        '
        'RG
        '
        Me.RG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RG.Location = New System.Drawing.Point(56, 48)
        Me.RG.Name = "RG"
        Me.RG.Size = New System.Drawing.Size(32, 22)
        Me.RG.TabIndex = 231
        Me.RG.Text = "1"
        Me.RG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.RG, "Modification du pas de réglage")
        '
        'RD
        '
        Me.RD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD.Location = New System.Drawing.Point(576, 48)
        Me.RD.Name = "RD"
        Me.RD.Size = New System.Drawing.Size(32, 22)
        Me.RD.TabIndex = 231
        Me.RD.Text = "1"
        Me.RD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.RD, "Modification du pas de réglage")
        '
        'BtGauche
        '
        Me.BtGauche.BackColor = System.Drawing.Color.Transparent
        Me.BtGauche.BackgroundImage = CType(resources.GetObject("BtGauche.BackgroundImage"), System.Drawing.Image)
        Me.BtGauche.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtGauche.Location = New System.Drawing.Point(20, 0)
        Me.BtGauche.Name = "BtGauche"
        Me.BtGauche.Size = New System.Drawing.Size(80, 40)
        Me.BtGauche.TabIndex = 228
        Me.ToolTip1.SetToolTip(Me.BtGauche, "Règle la position de l'entonnoir")
        Me.BtGauche.UseVisualStyleBackColor = False
        '
        'BtDroite
        '
        Me.BtDroite.BackColor = System.Drawing.Color.Transparent
        Me.BtDroite.BackgroundImage = CType(resources.GetObject("BtDroite.BackgroundImage"), System.Drawing.Image)
        Me.BtDroite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtDroite.Location = New System.Drawing.Point(568, 0)
        Me.BtDroite.Name = "BtDroite"
        Me.BtDroite.Size = New System.Drawing.Size(80, 40)
        Me.BtDroite.TabIndex = 227
        Me.ToolTip1.SetToolTip(Me.BtDroite, "Règle la position de l'entonnoir")
        Me.BtDroite.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(39, 76)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 40)
        Me.Button1.TabIndex = 235
        Me.ToolTip1.SetToolTip(Me.Button1, "Règle la position de l'entonnoir")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 688)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 24)
        Me.Label3.TabIndex = 226
        Me.Label3.Text = "Col"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 664)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 24)
        Me.Label12.TabIndex = 226
        Me.Label12.Text = "nb"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 480)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 24)
        Me.Label13.TabIndex = 226
        Me.Label13.Text = "nb"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 504)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 24)
        Me.Label14.TabIndex = 226
        Me.Label14.Text = "Col"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 24)
        Me.Label15.TabIndex = 226
        Me.Label15.Text = "Col"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 352)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 24)
        Me.Label18.TabIndex = 226
        Me.Label18.Text = "nb"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ATotal
        '
        Me.ATotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATotal.Location = New System.Drawing.Point(953, 110)
        Me.ATotal.Name = "ATotal"
        Me.ATotal.Size = New System.Drawing.Size(48, 32)
        Me.ATotal.TabIndex = 229
        Me.ATotal.Text = "0"
        Me.ATotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(894, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 32)
        Me.Label16.TabIndex = 230
        Me.Label16.Text = "Total"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'demons
        '
        Me.demons.Location = New System.Drawing.Point(568, 104)
        Me.demons.Name = "demons"
        Me.demons.Size = New System.Drawing.Size(128, 128)
        Me.demons.TabIndex = 232
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label17.Location = New System.Drawing.Point(922, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 32)
        Me.Label17.TabIndex = 234
        Me.Label17.Text = "s"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sigma
        '
        Me.sigma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sigma.Location = New System.Drawing.Point(944, 43)
        Me.sigma.Name = "sigma"
        Me.sigma.Size = New System.Drawing.Size(57, 32)
        Me.sigma.TabIndex = 233
        Me.sigma.Text = "0"
        Me.sigma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plancheGalton
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1002, 727)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NbClous)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Cache3)
        Me.Controls.Add(Me.sigma)
        Me.Controls.Add(Me.ImageGyro)
        Me.Controls.Add(Me.demons)
        Me.Controls.Add(Me.RD)
        Me.Controls.Add(Me.RG)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.BtGauche)
        Me.Controls.Add(Me.Cache1)
        Me.Controls.Add(Me.BtDroite)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.colonne1)
        Me.Controls.Add(Me.nb1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Cache2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.colonne2)
        Me.Controls.Add(Me.nb2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.colonne)
        Me.Controls.Add(Me.nb3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Aff_stat1)
        Me.Controls.Add(Me.Stat1)
        Me.Controls.Add(Me.Stat2)
        Me.Controls.Add(Me.Stat3)
        Me.Controls.Add(Me.SablierFixe)
        Me.Controls.Add(Me.Sablier)
        Me.Controls.Add(Me.Barre1)
        Me.Controls.Add(Me.Barre2)
        Me.Controls.Add(Me.flushButton)
        Me.Controls.Add(Me.stopButton)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.NbBalls)
        Me.Controls.Add(Me.pb11tab1)
        Me.Controls.Add(Me.pb10tab3)
        Me.Controls.Add(Me.pb10tab2)
        Me.Controls.Add(Me.pb10tab1)
        Me.Controls.Add(Me.BtLancer)
        Me.Controls.Add(Me.pb25tab3)
        Me.Controls.Add(Me.pb24tab3)
        Me.Controls.Add(Me.pb23tab3)
        Me.Controls.Add(Me.pb22tab3)
        Me.Controls.Add(Me.pb21tab3)
        Me.Controls.Add(Me.pb20tab3)
        Me.Controls.Add(Me.pb19tab3)
        Me.Controls.Add(Me.pb18tab3)
        Me.Controls.Add(Me.pb17tab3)
        Me.Controls.Add(Me.pb16tab3)
        Me.Controls.Add(Me.pb15tab3)
        Me.Controls.Add(Me.pb14tab3)
        Me.Controls.Add(Me.pb13tab3)
        Me.Controls.Add(Me.pb12tab3)
        Me.Controls.Add(Me.pb11tab3)
        Me.Controls.Add(Me.pb9tab3)
        Me.Controls.Add(Me.pb8tab3)
        Me.Controls.Add(Me.pb7tab3)
        Me.Controls.Add(Me.pb6tab3)
        Me.Controls.Add(Me.pb5tab3)
        Me.Controls.Add(Me.pb4tab3)
        Me.Controls.Add(Me.pb3tab3)
        Me.Controls.Add(Me.pb2tab3)
        Me.Controls.Add(Me.pb1tab3)
        Me.Controls.Add(Me.pb25tab2)
        Me.Controls.Add(Me.pb24tab2)
        Me.Controls.Add(Me.pb23tab2)
        Me.Controls.Add(Me.pb22tab2)
        Me.Controls.Add(Me.pb21tab2)
        Me.Controls.Add(Me.pb20tab2)
        Me.Controls.Add(Me.pb19tab2)
        Me.Controls.Add(Me.pb18tab2)
        Me.Controls.Add(Me.pb17tab2)
        Me.Controls.Add(Me.pb16tab2)
        Me.Controls.Add(Me.pb15tab2)
        Me.Controls.Add(Me.pb14tab2)
        Me.Controls.Add(Me.pb13tab2)
        Me.Controls.Add(Me.pb12tab2)
        Me.Controls.Add(Me.pb11tab2)
        Me.Controls.Add(Me.pb9tab2)
        Me.Controls.Add(Me.pb8tab2)
        Me.Controls.Add(Me.pb7tab2)
        Me.Controls.Add(Me.pb6tab2)
        Me.Controls.Add(Me.pb5tab2)
        Me.Controls.Add(Me.pb4tab2)
        Me.Controls.Add(Me.pb3tab2)
        Me.Controls.Add(Me.pb2tab2)
        Me.Controls.Add(Me.pb1tab2)
        Me.Controls.Add(Me.pb25tab1)
        Me.Controls.Add(Me.pb24tab1)
        Me.Controls.Add(Me.pb23tab1)
        Me.Controls.Add(Me.pb22tab1)
        Me.Controls.Add(Me.pb21tab1)
        Me.Controls.Add(Me.pb20tab1)
        Me.Controls.Add(Me.pb19tab1)
        Me.Controls.Add(Me.pb18tab1)
        Me.Controls.Add(Me.pb17tab1)
        Me.Controls.Add(Me.pb16tab1)
        Me.Controls.Add(Me.pb15tab1)
        Me.Controls.Add(Me.pb14tab1)
        Me.Controls.Add(Me.pb13tab1)
        Me.Controls.Add(Me.pb12tab1)
        Me.Controls.Add(Me.pb9tab1)
        Me.Controls.Add(Me.pb8tab1)
        Me.Controls.Add(Me.pb7tab1)
        Me.Controls.Add(Me.pb6tab1)
        Me.Controls.Add(Me.pb5tab1)
        Me.Controls.Add(Me.pb4tab1)
        Me.Controls.Add(Me.pb3tab1)
        Me.Controls.Add(Me.pb2tab1)
        Me.Controls.Add(Me.pb1tab1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BtCacheOff3)
        Me.Controls.Add(Me.BtCacheOn3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BtCacheOff2)
        Me.Controls.Add(Me.BtCacheOn2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BtCacheOff1)
        Me.Controls.Add(Me.BtCacheOn1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BtOffL2)
        Me.Controls.Add(Me.BtOnL2)
        Me.Controls.Add(Me.BtOffL1)
        Me.Controls.Add(Me.BtOnL1)
        Me.Controls.Add(Me.Entonnoir)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.clous1)
        Me.Controls.Add(Me.clous2)
        Me.Controls.Add(Me.clous3)
        Me.Controls.Add(Me.clous4)
        Me.Controls.Add(Me.clous5)
        Me.Controls.Add(Me.clous6)
        Me.Controls.Add(Me.clous7)
        Me.Controls.Add(Me.clous8)
        Me.Controls.Add(Me.clous9)
        Me.Controls.Add(Me.clous10)
        Me.Controls.Add(Me.clous11)
        Me.Controls.Add(Me.clous12)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.clous14)
        Me.Controls.Add(Me.clous13)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ATotal)
        Me.Controls.Add(Me.PictureBox22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "plancheGalton"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Planche de Galton"
        Me.TransparencyKey = System.Drawing.Color.IndianRed
        CType(Me.clous13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clous1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Entonnoir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Barre1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Barre2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cache1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cache3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cache2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb7tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb8tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb9tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb10tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb11tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb12tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb13tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb14tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb15tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb16tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb17tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb18tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb19tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb20tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb21tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb22tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb23tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb24tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb25tab1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb7tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb8tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb9tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb10tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb11tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb12tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb13tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb14tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb15tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb16tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb17tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb18tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb19tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb20tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb21tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb22tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb23tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb24tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb25tab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb7tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb8tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb9tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb10tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb11tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb12tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb13tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb14tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb15tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb16tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb17tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb18tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb19tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb20tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb21tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb22tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb23tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb24tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb25tab3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageGyro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sablier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SablierFixe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


End Class
