<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fen_paramétrage_programme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_paramétrage_programme))
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.grid1 = New System.Windows.Forms.DataGridView()
        Me.Jour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Programme_fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.But_ouvrir = New System.Windows.Forms.Button()
        Me.But_enregistrer = New System.Windows.Forms.Button()
        Me.test = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelCentral.SuspendLayout()
        CType(Me.grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.TLPBottom.SuspendLayout()
        Me.PanelButTertiaires.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.test.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.grid1)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(243, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 432)
        Me.PanelCentral.TabIndex = 22
        '
        'grid1
        '
        Me.grid1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Jour, Me.Programme_fab})
        Me.grid1.Location = New System.Drawing.Point(168, 12)
        Me.grid1.Name = "grid1"
        Me.grid1.Size = New System.Drawing.Size(234, 414)
        Me.grid1.TabIndex = 6
        '
        'Jour
        '
        Me.Jour.Frozen = True
        Me.Jour.HeaderText = "Jour"
        Me.Jour.Name = "Jour"
        Me.Jour.ReadOnly = True
        Me.Jour.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Jour.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Jour.Width = 50
        '
        'Programme_fab
        '
        Me.Programme_fab.Frozen = True
        Me.Programme_fab.HeaderText = "Programme de fab"
        Me.Programme_fab.Name = "Programme_fab"
        Me.Programme_fab.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Programme_fab.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(134, 0)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(109, 432)
        Me.PanelButSecondaires.TabIndex = 21
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(109, 432)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 102)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Programme de production"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(3, 111)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(103, 102)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cartes de contrôle"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Controls.Add(Me.TLPButPrincipaux)
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(134, 432)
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
        Me.butSimulation.Size = New System.Drawing.Size(128, 102)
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
        Me.butFichier.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFichier.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butFichier.Location = New System.Drawing.Point(3, 327)
        Me.butFichier.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butFichier.Name = "butFichier"
        Me.butFichier.Size = New System.Drawing.Size(128, 102)
        Me.butFichier.TabIndex = 13
        Me.butFichier.TabStop = True
        Me.butFichier.Text = "Fichier"
        Me.butFichier.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butFichier.UseVisualStyleBackColor = True
        '
        'butMiseEnSituation
        '
        Me.butMiseEnSituation.Appearance = System.Windows.Forms.Appearance.Button
        Me.butMiseEnSituation.AutoSize = True
        Me.butMiseEnSituation.BackgroundImage = CType(resources.GetObject("butMiseEnSituation.BackgroundImage"), System.Drawing.Image)
        Me.butMiseEnSituation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butMiseEnSituation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butMiseEnSituation.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butMiseEnSituation.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butMiseEnSituation.Location = New System.Drawing.Point(3, 219)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(128, 102)
        Me.butMiseEnSituation.TabIndex = 12
        Me.butMiseEnSituation.TabStop = True
        Me.butMiseEnSituation.Text = "Mise en situation"
        Me.butMiseEnSituation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butMiseEnSituation.UseVisualStyleBackColor = True
        '
        'butParametrage
        '
        Me.butParametrage.Appearance = System.Windows.Forms.Appearance.Button
        Me.butParametrage.AutoSize = True
        Me.butParametrage.BackgroundImage = CType(resources.GetObject("butParametrage.BackgroundImage"), System.Drawing.Image)
        Me.butParametrage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butParametrage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butParametrage.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butParametrage.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butParametrage.Location = New System.Drawing.Point(3, 111)
        Me.butParametrage.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butParametrage.Name = "butParametrage"
        Me.butParametrage.Size = New System.Drawing.Size(128, 102)
        Me.butParametrage.TabIndex = 11
        Me.butParametrage.TabStop = True
        Me.butParametrage.Text = "Paramétrage"
        Me.butParametrage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butParametrage.UseVisualStyleBackColor = True
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 679.0!))
        Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 1, 0)
        Me.TLPBottom.Controls.Add(Me.test, 0, 0)
        Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPBottom.Location = New System.Drawing.Point(0, 432)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(814, 130)
        Me.TLPBottom.TabIndex = 19
        '
        'PanelButTertiaires
        '
        Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
        Me.PanelButTertiaires.BackgroundImage = CType(resources.GetObject("PanelButTertiaires.BackgroundImage"), System.Drawing.Image)
        Me.PanelButTertiaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelButTertiaires.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(135, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(679, 130)
        Me.PanelButTertiaires.TabIndex = 16
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.But_ouvrir, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.But_enregistrer, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(679, 130)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'But_ouvrir
        '
        Me.But_ouvrir.BackgroundImage = CType(resources.GetObject("But_ouvrir.BackgroundImage"), System.Drawing.Image)
        Me.But_ouvrir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.But_ouvrir.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_ouvrir.Location = New System.Drawing.Point(434, 3)
        Me.But_ouvrir.Name = "But_ouvrir"
        Me.But_ouvrir.Size = New System.Drawing.Size(126, 104)
        Me.But_ouvrir.TabIndex = 1
        Me.But_ouvrir.Text = "Ouvrir"
        Me.But_ouvrir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.But_ouvrir.UseVisualStyleBackColor = True
        '
        'But_enregistrer
        '
        Me.But_enregistrer.BackgroundImage = CType(resources.GetObject("But_enregistrer.BackgroundImage"), System.Drawing.Image)
        Me.But_enregistrer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.But_enregistrer.Font = New System.Drawing.Font("Corbel", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_enregistrer.Location = New System.Drawing.Point(566, 3)
        Me.But_enregistrer.Name = "But_enregistrer"
        Me.But_enregistrer.Size = New System.Drawing.Size(110, 105)
        Me.But_enregistrer.TabIndex = 0
        Me.But_enregistrer.Text = "enregistrer"
        Me.But_enregistrer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.But_enregistrer.UseVisualStyleBackColor = True
        '
        'test
        '
        Me.test.Controls.Add(Me.PanelLogo)
        Me.test.Dock = System.Windows.Forms.DockStyle.Fill
        Me.test.Location = New System.Drawing.Point(3, 3)
        Me.test.Name = "test"
        Me.test.Size = New System.Drawing.Size(129, 124)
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
        Me.PanelLogo.Size = New System.Drawing.Size(129, 124)
        Me.PanelLogo.TabIndex = 9
        '
        'SaveFileDialog1
        '
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Fen_paramétrage_programme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Name = "Fen_paramétrage_programme"
        Me.Text = "Fen_paramétrage_programme"
        Me.PanelCentral.ResumeLayout(False)
        CType(Me.grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.TLPBottom.ResumeLayout(False)
        Me.PanelButTertiaires.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.test.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCentral As Panel
    Friend WithEvents PanelButSecondaires As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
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
    Friend WithEvents grid1 As DataGridView
    Friend WithEvents Jour As DataGridViewTextBoxColumn
    Friend WithEvents Programme_fab As DataGridViewTextBoxColumn
    Friend WithEvents But_enregistrer As Button
    Friend WithEvents But_ouvrir As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
End Class
