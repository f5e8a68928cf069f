<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenParametrage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenParametrage))
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.TLPButSecondaires = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.butCarteControle = New System.Windows.Forms.RadioButton()
        Me.butConditions = New System.Windows.Forms.RadioButton()
        Me.butSimulateur = New System.Windows.Forms.RadioButton()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.TLPBottom.SuspendLayout()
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
        Me.TLPButPrincipaux.BackgroundImage = CType(resources.GetObject("TLPButPrincipaux.BackgroundImage"), System.Drawing.Image)
        Me.TLPButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButPrincipaux.ColumnCount = 1
        Me.TLPButPrincipaux.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButPrincipaux.Controls.Add(Me.butFichier, 0, 3)
        Me.TLPButPrincipaux.Controls.Add(Me.butMiseEnSituation, 0, 2)
        Me.TLPButPrincipaux.Controls.Add(Me.butParametrage, 0, 1)
        Me.TLPButPrincipaux.Controls.Add(Me.butSimulation, 0, 0)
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
        Me.TLPButSecondaires.BackgroundImage = CType(resources.GetObject("TLPButSecondaires.BackgroundImage"), System.Drawing.Image)
        Me.TLPButSecondaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButSecondaires.ColumnCount = 1
        Me.TLPButSecondaires.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButSecondaires.Controls.Add(Me.RadioButton1, 0, 3)
        Me.TLPButSecondaires.Controls.Add(Me.butCarteControle, 0, 0)
        Me.TLPButSecondaires.Controls.Add(Me.butConditions, 0, 1)
        Me.TLPButSecondaires.Controls.Add(Me.butSimulateur, 0, 2)
        Me.TLPButSecondaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPButSecondaires.Location = New System.Drawing.Point(0, 0)
        Me.TLPButSecondaires.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPButSecondaires.Name = "TLPButSecondaires"
        Me.TLPButSecondaires.RowCount = 4
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButSecondaires.Size = New System.Drawing.Size(164, 665)
        Me.TLPButSecondaires.TabIndex = 10
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RadioButton1.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(14, 503)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(135, 157)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.Text = "Licence"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'butCarteControle
        '
        Me.butCarteControle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butCarteControle.Appearance = System.Windows.Forms.Appearance.Button
        Me.butCarteControle.BackgroundImage = CType(resources.GetObject("butCarteControle.BackgroundImage"), System.Drawing.Image)
        Me.butCarteControle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butCarteControle.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butCarteControle.Location = New System.Drawing.Point(14, 2)
        Me.butCarteControle.Margin = New System.Windows.Forms.Padding(0)
        Me.butCarteControle.Name = "butCarteControle"
        Me.butCarteControle.Size = New System.Drawing.Size(135, 162)
        Me.butCarteControle.TabIndex = 11
        Me.butCarteControle.Text = "Carte de contrôle"
        Me.butCarteControle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butCarteControle.UseVisualStyleBackColor = True
        '
        'butConditions
        '
        Me.butConditions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butConditions.Appearance = System.Windows.Forms.Appearance.Button
        Me.butConditions.BackgroundImage = CType(resources.GetObject("butConditions.BackgroundImage"), System.Drawing.Image)
        Me.butConditions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butConditions.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butConditions.Location = New System.Drawing.Point(14, 171)
        Me.butConditions.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butConditions.Name = "butConditions"
        Me.butConditions.Size = New System.Drawing.Size(135, 156)
        Me.butConditions.TabIndex = 12
        Me.butConditions.Text = "Condition de coupe"
        Me.butConditions.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butConditions.UseVisualStyleBackColor = True
        '
        'butSimulateur
        '
        Me.butSimulateur.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butSimulateur.Appearance = System.Windows.Forms.Appearance.Button
        Me.butSimulateur.BackgroundImage = CType(resources.GetObject("butSimulateur.BackgroundImage"), System.Drawing.Image)
        Me.butSimulateur.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butSimulateur.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butSimulateur.Location = New System.Drawing.Point(14, 337)
        Me.butSimulateur.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.butSimulateur.Name = "butSimulateur"
        Me.butSimulateur.Size = New System.Drawing.Size(135, 156)
        Me.butSimulateur.TabIndex = 13
        Me.butSimulateur.Text = "Simulateur"
        Me.butSimulateur.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butSimulateur.UseVisualStyleBackColor = True
        '
        'PanelCentral
        '
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(365, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(856, 665)
        Me.PanelCentral.TabIndex = 10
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
        Me.TLPBottom.Location = New System.Drawing.Point(0, 665)
        Me.TLPBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(1221, 200)
        Me.TLPBottom.TabIndex = 3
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
        Me.PanelButTertiaires.TabIndex = 11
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
        'FenParametrage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1221, 865)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MinimumSize = New System.Drawing.Size(1237, 902)
        Me.Name = "FenParametrage"
        Me.Text = "BRIRENEX - TOUR"
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.TLPBottom.ResumeLayout(False)
        Me.ResumeLayout(False)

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
    Friend WithEvents RadioButton1 As RadioButton
End Class
