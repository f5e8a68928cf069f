<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fen_simulation_capabilité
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_simulation_capabilité))
        Me.PanelCentral = New System.Windows.Forms.Panel()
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
        Me.test = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.TLPBottom.SuspendLayout()
        Me.test.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCentral
        '
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(365, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(856, 665)
        Me.PanelCentral.TabIndex = 22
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
        Me.TLPButSecondaires.RowCount = 5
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
        Me.aff_cartes.Location = New System.Drawing.Point(7, 271)
        Me.aff_cartes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.aff_cartes.Name = "aff_cartes"
        Me.aff_cartes.Size = New System.Drawing.Size(150, 123)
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
        Me.Mesure.Location = New System.Drawing.Point(7, 138)
        Me.Mesure.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Mesure.Name = "Mesure"
        Me.Mesure.Size = New System.Drawing.Size(150, 123)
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
        Me.butProduction.Location = New System.Drawing.Point(7, 5)
        Me.butProduction.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butProduction.Name = "butProduction"
        Me.butProduction.Size = New System.Drawing.Size(150, 123)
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
        Me.CommandCmc.Location = New System.Drawing.Point(7, 537)
        Me.CommandCmc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CommandCmc.Name = "CommandCmc"
        Me.CommandCmc.Size = New System.Drawing.Size(150, 123)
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
        Me.Capabilité.Location = New System.Drawing.Point(7, 404)
        Me.Capabilité.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Capabilité.Name = "Capabilité"
        Me.Capabilité.Size = New System.Drawing.Size(150, 123)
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
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelButTertiaires.Location = New System.Drawing.Point(202, 0)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(1019, 200)
        Me.PanelButTertiaires.TabIndex = 16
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
        'Fen_simulation_capabilité
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1221, 865)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Fen_simulation_capabilité"
        Me.Text = "Fen_simulation_capabilité"
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.TLPBottom.ResumeLayout(False)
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

End Class
