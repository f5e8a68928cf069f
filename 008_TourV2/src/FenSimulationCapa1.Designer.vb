<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenSimulationCapa1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenSimulationCapa1))
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.PanelCapaTab = New System.Windows.Forms.Panel()
        Me.TLPCapaTab = New System.Windows.Forms.TableLayoutPanel()
        Me.Histo_20141 = New Histogramme2014.Histo_2014(Math_Stat_C.Capabilite.type_distrib.Normal)
        Me.Histo_20142 = New Histogramme2014.Histo_2014(Math_Stat_C.Capabilite.type_distrib.Normal)
        Me.Histo_20143 = New Histogramme2014.Histo_2014(Math_Stat_C.Capabilite.type_distrib.Normal)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HmiD = New System.Windows.Forms.Label()
        Me.HmaD = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HMaL = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HmiL = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.HmaC = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PanelCapaCout = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelTop2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Aff_CP = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.aff_perte = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.TLPTop = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TBheure1 = New System.Windows.Forms.TextBox()
        Me.TBjour1 = New System.Windows.Forms.TextBox()
        Me.PictureBox_Euro = New System.Windows.Forms.PictureBox()
        Me.Label_Production = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox_Euro = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Production = New System.Windows.Forms.TextBox()
        Me.PictureBox_Clock = New System.Windows.Forms.PictureBox()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PBSchema = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Aff_Cpml = New System.Windows.Forms.Label()
        Me.Aff_Cpkl1 = New System.Windows.Forms.Label()
        Me.Aff_Cpl = New System.Windows.Forms.Label()
        Me.Aff_cm2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Aff_Cpmd = New System.Windows.Forms.Label()
        Me.Aff_Cpkd = New System.Windows.Forms.Label()
        Me.Aff_Cpd = New System.Windows.Forms.Label()
        Me.Aff_cm1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Cap3 = New System.Windows.Forms.Label()
        Me.Cap2 = New System.Windows.Forms.Label()
        Me.Cap1 = New System.Windows.Forms.Label()
        Me.Cap0 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Aff_Cpkc = New System.Windows.Forms.Label()
        Me.Aff_cpmc = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.butFilmProd = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.butImprimer = New System.Windows.Forms.Button()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelCentral.SuspendLayout()
        Me.PanelCapaTab.SuspendLayout()
        Me.TLPCapaTab.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelCapaCout.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.PanelTop2.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.TLPTop.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox_Euro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.PictureBox_Clock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPBottom.SuspendLayout()
        Me.PanelButTertiaires.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PBSchema, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.PanelCapaTab)
        Me.PanelCentral.Controls.Add(Me.PanelCapaCout)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(365, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(850, 635)
        Me.PanelCentral.TabIndex = 15
        '
        'PanelCapaTab
        '
        Me.PanelCapaTab.Controls.Add(Me.TLPCapaTab)
        Me.PanelCapaTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCapaTab.Location = New System.Drawing.Point(0, 249)
        Me.PanelCapaTab.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCapaTab.Name = "PanelCapaTab"
        Me.PanelCapaTab.Size = New System.Drawing.Size(850, 386)
        Me.PanelCapaTab.TabIndex = 3
        '
        'TLPCapaTab
        '
        Me.TLPCapaTab.ColumnCount = 3
        Me.TLPCapaTab.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.TLPCapaTab.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TLPCapaTab.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TLPCapaTab.Controls.Add(Me.Label4, 2, 0)
        Me.TLPCapaTab.Controls.Add(Me.Label3, 1, 0)
        Me.TLPCapaTab.Controls.Add(Me.Histo_20141, 0, 1)
        Me.TLPCapaTab.Controls.Add(Me.Histo_20142, 1, 1)
        Me.TLPCapaTab.Controls.Add(Me.Histo_20143, 2, 1)
        Me.TLPCapaTab.Controls.Add(Me.Panel1, 0, 2)
        Me.TLPCapaTab.Controls.Add(Me.Panel2, 1, 2)
        Me.TLPCapaTab.Controls.Add(Me.Panel3, 2, 2)
        Me.TLPCapaTab.Controls.Add(Me.Label2, 0, 0)
        Me.TLPCapaTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPCapaTab.Location = New System.Drawing.Point(0, 0)
        Me.TLPCapaTab.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCapaTab.Name = "TLPCapaTab"
        Me.TLPCapaTab.RowCount = 3
        Me.TLPCapaTab.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TLPCapaTab.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCapaTab.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TLPCapaTab.Size = New System.Drawing.Size(850, 386)
        Me.TLPCapaTab.TabIndex = 0
        '
        'Histo_20141
        '
        Me.Histo_20141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Histo_20141.Location = New System.Drawing.Point(4, 40)
        Me.Histo_20141.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Histo_20141.Name = "Histo_20141"
        Me.Histo_20141.Size = New System.Drawing.Size(275, 301)
        Me.Histo_20141.TabIndex = 83
        '
        'Histo_20142
        '
        Me.Histo_20142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Histo_20142.Location = New System.Drawing.Point(287, 40)
        Me.Histo_20142.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Histo_20142.Name = "Histo_20142"
        Me.Histo_20142.Size = New System.Drawing.Size(275, 301)
        Me.Histo_20142.TabIndex = 82
        '
        'Histo_20143
        '
        Me.Histo_20143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Histo_20143.Location = New System.Drawing.Point(570, 40)
        Me.Histo_20143.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Histo_20143.Name = "Histo_20143"
        Me.Histo_20143.Size = New System.Drawing.Size(276, 301)
        Me.Histo_20143.TabIndex = 81
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.HmiD)
        Me.Panel1.Controls.Add(Me.HmaD)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 349)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(277, 34)
        Me.Panel1.TabIndex = 78
        '
        'HmiD
        '
        Me.HmiD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HmiD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HmiD.Cursor = System.Windows.Forms.Cursors.Default
        Me.HmiD.Dock = System.Windows.Forms.DockStyle.Left
        Me.HmiD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiD.Location = New System.Drawing.Point(0, 0)
        Me.HmiD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HmiD.Name = "HmiD"
        Me.HmiD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HmiD.Size = New System.Drawing.Size(80, 34)
        Me.HmiD.TabIndex = 79
        Me.HmiD.Text = "Label12"
        Me.HmiD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HmaD
        '
        Me.HmaD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HmaD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HmaD.Cursor = System.Windows.Forms.Cursors.Default
        Me.HmaD.Dock = System.Windows.Forms.DockStyle.Right
        Me.HmaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmaD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmaD.Location = New System.Drawing.Point(197, 0)
        Me.HmaD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HmaD.Name = "HmaD"
        Me.HmaD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HmaD.Size = New System.Drawing.Size(80, 34)
        Me.HmaD.TabIndex = 78
        Me.HmaD.Text = "Label12"
        Me.HmaD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(86, -2)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 34)
        Me.Button1.TabIndex = 77
        Me.Button1.Text = "Détail"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.HMaL)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.HmiL)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(286, 349)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(277, 34)
        Me.Panel2.TabIndex = 79
        '
        'HMaL
        '
        Me.HMaL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HMaL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HMaL.Cursor = System.Windows.Forms.Cursors.Default
        Me.HMaL.Dock = System.Windows.Forms.DockStyle.Right
        Me.HMaL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HMaL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HMaL.Location = New System.Drawing.Point(197, 0)
        Me.HMaL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HMaL.Name = "HMaL"
        Me.HMaL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HMaL.Size = New System.Drawing.Size(80, 34)
        Me.HMaL.TabIndex = 70
        Me.HMaL.Text = "Label12"
        Me.HMaL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(91, 0)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 34)
        Me.Button2.TabIndex = 69
        Me.Button2.Text = "Détail"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'HmiL
        '
        Me.HmiL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HmiL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HmiL.Cursor = System.Windows.Forms.Cursors.Default
        Me.HmiL.Dock = System.Windows.Forms.DockStyle.Left
        Me.HmiL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmiL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmiL.Location = New System.Drawing.Point(0, 0)
        Me.HmiL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HmiL.Name = "HmiL"
        Me.HmiL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HmiL.Size = New System.Drawing.Size(80, 34)
        Me.HmiL.TabIndex = 68
        Me.HmiL.Text = "Label12"
        Me.HmiL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.HmaC)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(569, 349)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(278, 34)
        Me.Panel3.TabIndex = 80
        '
        'HmaC
        '
        Me.HmaC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HmaC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HmaC.Cursor = System.Windows.Forms.Cursors.Default
        Me.HmaC.Dock = System.Windows.Forms.DockStyle.Right
        Me.HmaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HmaC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HmaC.Location = New System.Drawing.Point(198, 0)
        Me.HmaC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HmaC.Name = "HmaC"
        Me.HmaC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HmaC.Size = New System.Drawing.Size(80, 34)
        Me.HmaC.TabIndex = 61
        Me.HmaC.Text = "Label12"
        Me.HmaC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(30, 3)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(132, 34)
        Me.Button3.TabIndex = 60
        Me.Button3.Text = "Détail"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PanelCapaCout
        '
        Me.PanelCapaCout.Controls.Add(Me.TableLayoutPanel6)
        Me.PanelCapaCout.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelCapaCout.Location = New System.Drawing.Point(0, 0)
        Me.PanelCapaCout.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCapaCout.Name = "PanelCapaCout"
        Me.PanelCapaCout.Size = New System.Drawing.Size(850, 249)
        Me.PanelCapaCout.TabIndex = 2
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.PanelTop2, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PanelTop, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(850, 249)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'PanelTop2
        '
        Me.PanelTop2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTop2.Controls.Add(Me.TableLayoutPanel9)
        Me.PanelTop2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTop2.Location = New System.Drawing.Point(0, 124)
        Me.PanelTop2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelTop2.Name = "PanelTop2"
        Me.PanelTop2.Size = New System.Drawing.Size(850, 125)
        Me.PanelTop2.TabIndex = 15
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.04042!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.69596!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.28998!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.79789!))
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel10, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.PictureBox1, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel11, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.PictureBox3, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(848, 123)
        Me.TableLayoutPanel9.TabIndex = 14
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Aff_CP, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.TextBox5, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(280, 0)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(141, 123)
        Me.TableLayoutPanel10.TabIndex = 7
        '
        'Aff_CP
        '
        Me.Aff_CP.BackColor = System.Drawing.Color.White
        Me.Aff_CP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aff_CP.Location = New System.Drawing.Point(0, 61)
        Me.Aff_CP.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_CP.Name = "Aff_CP"
        Me.Aff_CP.ReadOnly = True
        Me.Aff_CP.Size = New System.Drawing.Size(125, 30)
        Me.Aff_CP.TabIndex = 13
        Me.Aff_CP.Text = "0"
        Me.Aff_CP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(0, 31)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(125, 30)
        Me.TextBox5.TabIndex = 12
        Me.TextBox5.Text = "Direct"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(490, 33)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 57)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.TextBox7, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.aff_perte, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(550, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(298, 123)
        Me.TableLayoutPanel11.TabIndex = 8
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(4, 31)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 5, 0, 0)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(139, 30)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.Text = "Perte"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_perte
        '
        Me.aff_perte.BackColor = System.Drawing.Color.White
        Me.aff_perte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_perte.Location = New System.Drawing.Point(4, 61)
        Me.aff_perte.Margin = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.aff_perte.Name = "aff_perte"
        Me.aff_perte.ReadOnly = True
        Me.aff_perte.Size = New System.Drawing.Size(139, 30)
        Me.aff_perte.TabIndex = 4
        Me.aff_perte.Text = "0"
        Me.aff_perte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(220, 33)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(56, 57)
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.TabStop = False
        '
        'PanelTop
        '
        Me.PanelTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTop.Controls.Add(Me.TLPTop)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(850, 124)
        Me.PanelTop.TabIndex = 14
        '
        'TLPTop
        '
        Me.TLPTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TLPTop.ColumnCount = 6
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.665!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.665!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.16872!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.52021!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.24234!))
        Me.TLPTop.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.37816!))
        Me.TLPTop.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TLPTop.Controls.Add(Me.PictureBox_Euro, 2, 0)
        Me.TLPTop.Controls.Add(Me.Label_Production, 4, 0)
        Me.TLPTop.Controls.Add(Me.TableLayoutPanel7, 3, 0)
        Me.TLPTop.Controls.Add(Me.TextBox_Production, 5, 0)
        Me.TLPTop.Controls.Add(Me.PictureBox_Clock, 0, 0)
        Me.TLPTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPTop.Location = New System.Drawing.Point(0, 0)
        Me.TLPTop.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPTop.Name = "TLPTop"
        Me.TLPTop.RowCount = 1
        Me.TLPTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPTop.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        Me.TLPTop.Size = New System.Drawing.Size(848, 122)
        Me.TLPTop.TabIndex = 13
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TBheure1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TBjour1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(140, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.91304!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.08696!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(125, 115)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'TBheure1
        '
        Me.TBheure1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBheure1.BackColor = System.Drawing.Color.White
        Me.TBheure1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBheure1.Location = New System.Drawing.Point(4, 67)
        Me.TBheure1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TBheure1.Name = "TBheure1"
        Me.TBheure1.ReadOnly = True
        Me.TBheure1.Size = New System.Drawing.Size(117, 30)
        Me.TBheure1.TabIndex = 13
        Me.TBheure1.Text = "05:00"
        Me.TBheure1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBjour1
        '
        Me.TBjour1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBjour1.BackColor = System.Drawing.Color.White
        Me.TBjour1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBjour1.Location = New System.Drawing.Point(4, 27)
        Me.TBjour1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TBjour1.Name = "TBjour1"
        Me.TBjour1.ReadOnly = True
        Me.TBjour1.Size = New System.Drawing.Size(117, 30)
        Me.TBjour1.TabIndex = 12
        Me.TBjour1.Text = "Lundi"
        Me.TBjour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Euro
        '
        Me.PictureBox_Euro.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox_Euro.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Euro.BackgroundImage = CType(resources.GetObject("PictureBox_Euro.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Euro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Euro.Location = New System.Drawing.Point(344, 21)
        Me.PictureBox_Euro.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox_Euro.Name = "PictureBox_Euro"
        Me.PictureBox_Euro.Size = New System.Drawing.Size(68, 80)
        Me.PictureBox_Euro.TabIndex = 1
        Me.PictureBox_Euro.TabStop = False
        '
        'Label_Production
        '
        Me.Label_Production.AutoSize = True
        Me.Label_Production.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Production.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Production.Location = New System.Drawing.Point(559, 0)
        Me.Label_Production.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Production.Name = "Label_Production"
        Me.Label_Production.Size = New System.Drawing.Size(145, 122)
        Me.Label_Production.TabIndex = 2
        Me.Label_Production.Text = "Production"
        Me.Label_Production.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox_Euro, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.TextBox3, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(416, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(139, 122)
        Me.TableLayoutPanel7.TabIndex = 8
        '
        'TextBox_Euro
        '
        Me.TextBox_Euro.BackColor = System.Drawing.Color.White
        Me.TextBox_Euro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Euro.Location = New System.Drawing.Point(0, 61)
        Me.TextBox_Euro.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Euro.Name = "TextBox_Euro"
        Me.TextBox_Euro.ReadOnly = True
        Me.TextBox_Euro.Size = New System.Drawing.Size(124, 30)
        Me.TextBox_Euro.TabIndex = 4
        Me.TextBox_Euro.Text = "0"
        Me.TextBox_Euro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(0, 31)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(124, 30)
        Me.TextBox3.TabIndex = 13
        Me.TextBox3.Text = "Total"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Production
        '
        Me.TextBox_Production.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_Production.BackColor = System.Drawing.Color.White
        Me.TextBox_Production.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Production.Location = New System.Drawing.Point(708, 46)
        Me.TextBox_Production.Margin = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.TextBox_Production.Name = "TextBox_Production"
        Me.TextBox_Production.ReadOnly = True
        Me.TextBox_Production.Size = New System.Drawing.Size(112, 30)
        Me.TextBox_Production.TabIndex = 5
        Me.TextBox_Production.Text = "0"
        Me.TextBox_Production.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Clock
        '
        Me.PictureBox_Clock.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox_Clock.BackgroundImage = CType(resources.GetObject("PictureBox_Clock.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Clock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Clock.Location = New System.Drawing.Point(54, 18)
        Me.PictureBox_Clock.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox_Clock.Name = "PictureBox_Clock"
        Me.PictureBox_Clock.Size = New System.Drawing.Size(82, 85)
        Me.PictureBox_Clock.TabIndex = 0
        Me.PictureBox_Clock.TabStop = False
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(201, 0)
        Me.PanelButSecondaires.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(164, 635)
        Me.PanelButSecondaires.TabIndex = 14
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(201, 635)
        Me.PanelButPrincipaux.TabIndex = 13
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
        Me.TLPBottom.Location = New System.Drawing.Point(0, 635)
        Me.TLPBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(1215, 200)
        Me.TLPBottom.TabIndex = 12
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
        Me.PanelButTertiaires.TabIndex = 11
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 232.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 148.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 481.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PBSchema, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1019, 200)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'PBSchema
        '
        Me.PBSchema.BackgroundImage = CType(resources.GetObject("PBSchema.BackgroundImage"), System.Drawing.Image)
        Me.PBSchema.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBSchema.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBSchema.Location = New System.Drawing.Point(0, 0)
        Me.PBSchema.Margin = New System.Windows.Forms.Padding(0)
        Me.PBSchema.Name = "PBSchema"
        Me.PBSchema.Size = New System.Drawing.Size(232, 200)
        Me.PBSchema.TabIndex = 0
        Me.PBSchema.TabStop = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.25!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.25!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.25!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.25!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpml, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpkl1, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpl, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_cm2, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpmd, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpkd, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpd, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_cm1, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Cap3, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Cap2, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Cap1, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Cap0, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_Cpkc, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Aff_cpmc, 4, 3)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(538, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(481, 200)
        Me.TableLayoutPanel5.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(1, 148)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 51)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Concentricité 0,05"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpml
        '
        Me.Aff_Cpml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpml.Location = New System.Drawing.Point(402, 99)
        Me.Aff_Cpml.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpml.Name = "Aff_Cpml"
        Me.Aff_Cpml.Size = New System.Drawing.Size(78, 48)
        Me.Aff_Cpml.TabIndex = 14
        Me.Aff_Cpml.Text = "1"
        Me.Aff_Cpml.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpkl1
        '
        Me.Aff_Cpkl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpkl1.Location = New System.Drawing.Point(324, 99)
        Me.Aff_Cpkl1.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpkl1.Name = "Aff_Cpkl1"
        Me.Aff_Cpkl1.Size = New System.Drawing.Size(77, 48)
        Me.Aff_Cpkl1.TabIndex = 13
        Me.Aff_Cpkl1.Text = "1"
        Me.Aff_Cpkl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpl
        '
        Me.Aff_Cpl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpl.Location = New System.Drawing.Point(246, 99)
        Me.Aff_Cpl.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpl.Name = "Aff_Cpl"
        Me.Aff_Cpl.Size = New System.Drawing.Size(77, 48)
        Me.Aff_Cpl.TabIndex = 12
        Me.Aff_Cpl.Text = "1"
        Me.Aff_Cpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_cm2
        '
        Me.Aff_cm2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_cm2.Location = New System.Drawing.Point(168, 99)
        Me.Aff_cm2.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_cm2.Name = "Aff_cm2"
        Me.Aff_cm2.Size = New System.Drawing.Size(77, 48)
        Me.Aff_cm2.TabIndex = 11
        Me.Aff_cm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(1, 99)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 48)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Longueur 15 ± 0,03"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpmd
        '
        Me.Aff_Cpmd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpmd.Location = New System.Drawing.Point(402, 50)
        Me.Aff_Cpmd.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpmd.Name = "Aff_Cpmd"
        Me.Aff_Cpmd.Size = New System.Drawing.Size(78, 48)
        Me.Aff_Cpmd.TabIndex = 9
        Me.Aff_Cpmd.Text = "1"
        Me.Aff_Cpmd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpkd
        '
        Me.Aff_Cpkd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpkd.Location = New System.Drawing.Point(324, 50)
        Me.Aff_Cpkd.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpkd.Name = "Aff_Cpkd"
        Me.Aff_Cpkd.Size = New System.Drawing.Size(77, 48)
        Me.Aff_Cpkd.TabIndex = 8
        Me.Aff_Cpkd.Text = "1"
        Me.Aff_Cpkd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpd
        '
        Me.Aff_Cpd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpd.Location = New System.Drawing.Point(246, 50)
        Me.Aff_Cpd.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpd.Name = "Aff_Cpd"
        Me.Aff_Cpd.Size = New System.Drawing.Size(77, 48)
        Me.Aff_Cpd.TabIndex = 7
        Me.Aff_Cpd.Text = "1"
        Me.Aff_Cpd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_cm1
        '
        Me.Aff_cm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_cm1.Location = New System.Drawing.Point(168, 50)
        Me.Aff_cm1.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_cm1.Name = "Aff_cm1"
        Me.Aff_cm1.Size = New System.Drawing.Size(77, 48)
        Me.Aff_cm1.TabIndex = 6
        Me.Aff_cm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(1, 50)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 48)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Diamètre 10 ± 0,02"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cap3
        '
        Me.Cap3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cap3.Location = New System.Drawing.Point(402, 1)
        Me.Cap3.Margin = New System.Windows.Forms.Padding(0)
        Me.Cap3.Name = "Cap3"
        Me.Cap3.Size = New System.Drawing.Size(78, 48)
        Me.Cap3.TabIndex = 4
        Me.Cap3.Text = "Cpm"
        Me.Cap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cap2
        '
        Me.Cap2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cap2.Location = New System.Drawing.Point(324, 1)
        Me.Cap2.Margin = New System.Windows.Forms.Padding(0)
        Me.Cap2.Name = "Cap2"
        Me.Cap2.Size = New System.Drawing.Size(77, 48)
        Me.Cap2.TabIndex = 3
        Me.Cap2.Text = "Cpk"
        Me.Cap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cap1
        '
        Me.Cap1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cap1.Location = New System.Drawing.Point(246, 1)
        Me.Cap1.Margin = New System.Windows.Forms.Padding(0)
        Me.Cap1.Name = "Cap1"
        Me.Cap1.Size = New System.Drawing.Size(77, 48)
        Me.Cap1.TabIndex = 2
        Me.Cap1.Text = "Cp"
        Me.Cap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cap0
        '
        Me.Cap0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cap0.Location = New System.Drawing.Point(168, 1)
        Me.Cap0.Margin = New System.Windows.Forms.Padding(0)
        Me.Cap0.Name = "Cap0"
        Me.Cap0.Size = New System.Drawing.Size(77, 48)
        Me.Cap0.TabIndex = 1
        Me.Cap0.Text = "Cm"
        Me.Cap0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caractéristique"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_Cpkc
        '
        Me.Aff_Cpkc.AutoSize = True
        Me.Aff_Cpkc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Cpkc.Location = New System.Drawing.Point(324, 148)
        Me.Aff_Cpkc.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_Cpkc.Name = "Aff_Cpkc"
        Me.Aff_Cpkc.Size = New System.Drawing.Size(77, 51)
        Me.Aff_Cpkc.TabIndex = 17
        Me.Aff_Cpkc.Text = "1"
        Me.Aff_Cpkc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aff_cpmc
        '
        Me.Aff_cpmc.AutoSize = True
        Me.Aff_cpmc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_cpmc.Location = New System.Drawing.Point(402, 148)
        Me.Aff_cpmc.Margin = New System.Windows.Forms.Padding(0)
        Me.Aff_cpmc.Name = "Aff_cpmc"
        Me.Aff_cpmc.Size = New System.Drawing.Size(78, 51)
        Me.Aff_cpmc.TabIndex = 16
        Me.Aff_cpmc.Text = "1"
        Me.Aff_cpmc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.butFilmProd, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(252, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(138, 200)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'butFilmProd
        '
        Me.butFilmProd.BackgroundImage = CType(resources.GetObject("butFilmProd.BackgroundImage"), System.Drawing.Image)
        Me.butFilmProd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butFilmProd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butFilmProd.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFilmProd.Location = New System.Drawing.Point(0, 40)
        Me.butFilmProd.Margin = New System.Windows.Forms.Padding(0)
        Me.butFilmProd.Name = "butFilmProd"
        Me.butFilmProd.Size = New System.Drawing.Size(138, 120)
        Me.butFilmProd.TabIndex = 0
        Me.butFilmProd.Text = "Film Production"
        Me.butFilmProd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butFilmProd.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.butImprimer, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(390, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(148, 200)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'butImprimer
        '
        Me.butImprimer.BackgroundImage = CType(resources.GetObject("butImprimer.BackgroundImage"), System.Drawing.Image)
        Me.butImprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butImprimer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butImprimer.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butImprimer.Location = New System.Drawing.Point(0, 40)
        Me.butImprimer.Margin = New System.Windows.Forms.Padding(0)
        Me.butImprimer.Name = "butImprimer"
        Me.butImprimer.Size = New System.Drawing.Size(148, 120)
        Me.butImprimer.TabIndex = 0
        Me.butImprimer.Text = "Imprimer"
        Me.butImprimer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butImprimer.UseVisualStyleBackColor = True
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
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(277, 35)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Diamètre"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(286, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(277, 35)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Longueur"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(569, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(278, 35)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Concentricité"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FenSimulationCapa1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1215, 835)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Name = "FenSimulationCapa1"
        Me.Text = "FenSimulationCapa1"
        Me.PanelCentral.ResumeLayout(False)
        Me.PanelCapaTab.ResumeLayout(False)
        Me.TLPCapaTab.ResumeLayout(False)
        Me.TLPCapaTab.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelCapaCout.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.PanelTop2.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.TLPTop.ResumeLayout(False)
        Me.TLPTop.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox_Euro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.PictureBox_Clock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPBottom.ResumeLayout(False)
        Me.PanelButTertiaires.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PBSchema, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCentral As System.Windows.Forms.Panel
    Friend WithEvents PanelCapaTab As System.Windows.Forms.Panel
    Friend WithEvents TLPCapaTab As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Histo_20141 As Histogramme2014.Histo_2014
    Friend WithEvents Histo_20142 As Histogramme2014.Histo_2014
    Friend WithEvents Histo_20143 As Histogramme2014.Histo_2014
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents HmiD As System.Windows.Forms.Label
    Public WithEvents HmaD As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents HMaL As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents HmiL As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents HmaC As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PanelCapaCout As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelTop2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Aff_CP As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents aff_perte As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents TLPTop As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TBheure1 As System.Windows.Forms.TextBox
    Friend WithEvents TBjour1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_Euro As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Production As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_Euro As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Production As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_Clock As System.Windows.Forms.PictureBox
    Friend WithEvents PanelButSecondaires As System.Windows.Forms.Panel
    Friend WithEvents PanelButPrincipaux As System.Windows.Forms.Panel
    Friend WithEvents TLPBottom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelButTertiaires As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PBSchema As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpml As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpkl1 As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpl As System.Windows.Forms.Label
    Friend WithEvents Aff_cm2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpmd As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpkd As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpd As System.Windows.Forms.Label
    Friend WithEvents Aff_cm1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cap3 As System.Windows.Forms.Label
    Friend WithEvents Cap2 As System.Windows.Forms.Label
    Friend WithEvents Cap1 As System.Windows.Forms.Label
    Friend WithEvents Cap0 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Aff_Cpkc As System.Windows.Forms.Label
    Friend WithEvents Aff_cpmc As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents butFilmProd As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents butImprimer As System.Windows.Forms.Button
    Friend WithEvents PanelLogo As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
