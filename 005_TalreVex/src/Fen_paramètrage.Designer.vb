<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fen_paramètrage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_paramètrage))
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.But_cartes = New System.Windows.Forms.Button()
        Me.but_programme = New System.Windows.Forms.Button()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.test = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PanelButSecondaires.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.TLPBottom.SuspendLayout()
        Me.test.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCentral
        '
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(243, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 432)
        Me.PanelCentral.TabIndex = 18
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.BackgroundImage = CType(resources.GetObject("PanelButSecondaires.BackgroundImage"), System.Drawing.Image)
        Me.PanelButSecondaires.Controls.Add(Me.Button1)
        Me.PanelButSecondaires.Controls.Add(Me.But_cartes)
        Me.PanelButSecondaires.Controls.Add(Me.but_programme)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(134, 0)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(109, 432)
        Me.PanelButSecondaires.TabIndex = 17
        '
        'But_cartes
        '
        Me.But_cartes.BackgroundImage = CType(resources.GetObject("But_cartes.BackgroundImage"), System.Drawing.Image)
        Me.But_cartes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.But_cartes.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_cartes.Location = New System.Drawing.Point(4, 110)
        Me.But_cartes.Name = "But_cartes"
        Me.But_cartes.Size = New System.Drawing.Size(102, 106)
        Me.But_cartes.TabIndex = 1
        Me.But_cartes.Text = "Cartes de contrôle"
        Me.But_cartes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.But_cartes.UseVisualStyleBackColor = True
        '
        'but_programme
        '
        Me.but_programme.BackgroundImage = CType(resources.GetObject("but_programme.BackgroundImage"), System.Drawing.Image)
        Me.but_programme.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.but_programme.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but_programme.Location = New System.Drawing.Point(2, 6)
        Me.but_programme.Name = "but_programme"
        Me.but_programme.Size = New System.Drawing.Size(105, 98)
        Me.but_programme.TabIndex = 0
        Me.but_programme.Text = "Programme de production"
        Me.but_programme.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.but_programme.UseVisualStyleBackColor = True
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Controls.Add(Me.TLPButPrincipaux)
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(134, 432)
        Me.PanelButPrincipaux.TabIndex = 16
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
        Me.TLPBottom.TabIndex = 15
        '
        'PanelButTertiaires
        '
        Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
        Me.PanelButTertiaires.BackgroundImage = CType(resources.GetObject("PanelButTertiaires.BackgroundImage"), System.Drawing.Image)
        Me.PanelButTertiaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(135, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(679, 130)
        Me.PanelButTertiaires.TabIndex = 16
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
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(4, 219)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 106)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Licence"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Fen_paramètrage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Name = "Fen_paramètrage"
        Me.Text = "Fen_paramètrage"
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.TLPBottom.ResumeLayout(False)
        Me.test.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCentral As Panel
    Friend WithEvents PanelButSecondaires As Panel
    Friend WithEvents But_cartes As Button
    Friend WithEvents but_programme As Button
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
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents Button1 As Button
End Class
