<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenFichier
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenFichier))
        Me.TLPBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.PanelLogo = New System.Windows.Forms.Panel()
        Me.TLPButPrincipaux = New System.Windows.Forms.TableLayoutPanel()
        Me.butFichier = New System.Windows.Forms.RadioButton()
        Me.butMiseEnSituation = New System.Windows.Forms.RadioButton()
        Me.butParametrage = New System.Windows.Forms.RadioButton()
        Me.butSimulation = New System.Windows.Forms.RadioButton()
        Me.PanelButPrincipaux = New System.Windows.Forms.Panel()
        Me.PanelButSecondaires = New System.Windows.Forms.Panel()
        Me.TLPButSecondaires = New System.Windows.Forms.TableLayoutPanel()
        Me.butOuvrir = New System.Windows.Forms.Button()
        Me.butEnregistrer = New System.Windows.Forms.Button()
        Me.butQuitter = New System.Windows.Forms.Button()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.butAPropos = New System.Windows.Forms.Button()
        Me.butInitStats = New System.Windows.Forms.Button()
        Me.butIniGeneraleMemeParam = New System.Windows.Forms.Button()
        Me.butInitGenerale = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TLPBottom.SuspendLayout()
        Me.TLPButPrincipaux.SuspendLayout()
        Me.PanelButPrincipaux.SuspendLayout()
        Me.PanelButSecondaires.SuspendLayout()
        Me.TLPButSecondaires.SuspendLayout()
        Me.PanelCentral.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLPBottom
        '
        Me.TLPBottom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPBottom.BackgroundImage = CType(resources.GetObject("TLPBottom.BackgroundImage"), System.Drawing.Image)
        Me.TLPBottom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPBottom.ColumnCount = 2
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TLPBottom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 679.0!))
        Me.TLPBottom.Controls.Add(Me.PanelButTertiaires, 0, 0)
        Me.TLPBottom.Controls.Add(Me.PanelLogo, 0, 0)
        Me.TLPBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPBottom.Location = New System.Drawing.Point(0, 432)
        Me.TLPBottom.Name = "TLPBottom"
        Me.TLPBottom.RowCount = 1
        Me.TLPBottom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBottom.Size = New System.Drawing.Size(814, 130)
        Me.TLPBottom.TabIndex = 3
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
        Me.PanelLogo.Size = New System.Drawing.Size(135, 130)
        Me.PanelLogo.TabIndex = 9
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
        'butFichier
        '
        Me.butFichier.Appearance = System.Windows.Forms.Appearance.Button
        Me.butFichier.AutoSize = True
        Me.butFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.butFichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butFichier.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.butFichier.Location = New System.Drawing.Point(3, 327)
        Me.butFichier.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butFichier.Name = "butFichier"
        Me.butFichier.Size = New System.Drawing.Size(128, 102)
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
        Me.butMiseEnSituation.Location = New System.Drawing.Point(3, 219)
        Me.butMiseEnSituation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butMiseEnSituation.Name = "butMiseEnSituation"
        Me.butMiseEnSituation.Size = New System.Drawing.Size(128, 102)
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
        Me.butParametrage.Location = New System.Drawing.Point(3, 111)
        Me.butParametrage.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butParametrage.Name = "butParametrage"
        Me.butParametrage.Size = New System.Drawing.Size(128, 102)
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
        Me.butSimulation.Location = New System.Drawing.Point(3, 3)
        Me.butSimulation.MaximumSize = New System.Drawing.Size(128, 110)
        Me.butSimulation.Name = "butSimulation"
        Me.butSimulation.Size = New System.Drawing.Size(128, 102)
        Me.butSimulation.TabIndex = 9
        Me.butSimulation.TabStop = True
        Me.butSimulation.Text = "Simulation"
        Me.butSimulation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.butSimulation.UseVisualStyleBackColor = True
        '
        'PanelButPrincipaux
        '
        Me.PanelButPrincipaux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelButPrincipaux.Controls.Add(Me.TLPButPrincipaux)
        Me.PanelButPrincipaux.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButPrincipaux.Location = New System.Drawing.Point(0, 0)
        Me.PanelButPrincipaux.Name = "PanelButPrincipaux"
        Me.PanelButPrincipaux.Size = New System.Drawing.Size(134, 432)
        Me.PanelButPrincipaux.TabIndex = 8
        '
        'PanelButSecondaires
        '
        Me.PanelButSecondaires.Controls.Add(Me.TLPButSecondaires)
        Me.PanelButSecondaires.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelButSecondaires.Location = New System.Drawing.Point(134, 0)
        Me.PanelButSecondaires.Name = "PanelButSecondaires"
        Me.PanelButSecondaires.Size = New System.Drawing.Size(109, 432)
        Me.PanelButSecondaires.TabIndex = 9
        '
        'TLPButSecondaires
        '
        Me.TLPButSecondaires.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TLPButSecondaires.BackgroundImage = CType(resources.GetObject("TLPButSecondaires.BackgroundImage"), System.Drawing.Image)
        Me.TLPButSecondaires.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TLPButSecondaires.ColumnCount = 1
        Me.TLPButSecondaires.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPButSecondaires.Controls.Add(Me.butOuvrir, 0, 2)
        Me.TLPButSecondaires.Controls.Add(Me.butEnregistrer, 0, 1)
        Me.TLPButSecondaires.Controls.Add(Me.butQuitter, 0, 3)
        Me.TLPButSecondaires.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLPButSecondaires.Location = New System.Drawing.Point(0, 0)
        Me.TLPButSecondaires.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPButSecondaires.Name = "TLPButSecondaires"
        Me.TLPButSecondaires.RowCount = 5
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.64815!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 26.85185!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 26.85185!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.41667!))
        Me.TLPButSecondaires.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPButSecondaires.Size = New System.Drawing.Size(109, 432)
        Me.TLPButSecondaires.TabIndex = 10
        '
        'butOuvrir
        '
        Me.butOuvrir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butOuvrir.BackgroundImage = CType(resources.GetObject("butOuvrir.BackgroundImage"), System.Drawing.Image)
        Me.butOuvrir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butOuvrir.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butOuvrir.Location = New System.Drawing.Point(6, 162)
        Me.butOuvrir.Margin = New System.Windows.Forms.Padding(0)
        Me.butOuvrir.Name = "butOuvrir"
        Me.butOuvrir.Size = New System.Drawing.Size(97, 100)
        Me.butOuvrir.TabIndex = 13
        Me.butOuvrir.Text = "Ouvrir un fichier"
        Me.butOuvrir.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butOuvrir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butOuvrir.UseVisualStyleBackColor = True
        '
        'butEnregistrer
        '
        Me.butEnregistrer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butEnregistrer.BackgroundImage = CType(resources.GetObject("butEnregistrer.BackgroundImage"), System.Drawing.Image)
        Me.butEnregistrer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butEnregistrer.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butEnregistrer.Location = New System.Drawing.Point(6, 50)
        Me.butEnregistrer.Margin = New System.Windows.Forms.Padding(0)
        Me.butEnregistrer.Name = "butEnregistrer"
        Me.butEnregistrer.Size = New System.Drawing.Size(97, 100)
        Me.butEnregistrer.TabIndex = 14
        Me.butEnregistrer.Text = "Enregistrer les données"
        Me.butEnregistrer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butEnregistrer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butEnregistrer.UseVisualStyleBackColor = True
        '
        'butQuitter
        '
        Me.butQuitter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butQuitter.BackgroundImage = CType(resources.GetObject("butQuitter.BackgroundImage"), System.Drawing.Image)
        Me.butQuitter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butQuitter.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butQuitter.Location = New System.Drawing.Point(6, 278)
        Me.butQuitter.Margin = New System.Windows.Forms.Padding(0)
        Me.butQuitter.Name = "butQuitter"
        Me.butQuitter.Size = New System.Drawing.Size(97, 100)
        Me.butQuitter.TabIndex = 15
        Me.butQuitter.Text = "Quitter"
        Me.butQuitter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butQuitter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butQuitter.UseVisualStyleBackColor = True
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.butAPropos)
        Me.PanelCentral.Controls.Add(Me.butInitStats)
        Me.PanelCentral.Controls.Add(Me.butIniGeneraleMemeParam)
        Me.PanelCentral.Controls.Add(Me.butInitGenerale)
        Me.PanelCentral.Controls.Add(Me.Label1)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(243, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 432)
        Me.PanelCentral.TabIndex = 10
        '
        'butAPropos
        '
        Me.butAPropos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butAPropos.BackgroundImage = CType(resources.GetObject("butAPropos.BackgroundImage"), System.Drawing.Image)
        Me.butAPropos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butAPropos.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butAPropos.Location = New System.Drawing.Point(303, 253)
        Me.butAPropos.Name = "butAPropos"
        Me.butAPropos.Size = New System.Drawing.Size(194, 163)
        Me.butAPropos.TabIndex = 18
        Me.butAPropos.Text = "A Propos"
        Me.butAPropos.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butAPropos.UseVisualStyleBackColor = True
        '
        'butInitStats
        '
        Me.butInitStats.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butInitStats.BackgroundImage = CType(resources.GetObject("butInitStats.BackgroundImage"), System.Drawing.Image)
        Me.butInitStats.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butInitStats.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butInitStats.Location = New System.Drawing.Point(64, 253)
        Me.butInitStats.Name = "butInitStats"
        Me.butInitStats.Size = New System.Drawing.Size(186, 163)
        Me.butInitStats.TabIndex = 17
        Me.butInitStats.Text = "Initialisation des statistiques du simulateur"
        Me.butInitStats.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butInitStats.UseVisualStyleBackColor = True
        '
        'butIniGeneraleMemeParam
        '
        Me.butIniGeneraleMemeParam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butIniGeneraleMemeParam.BackgroundImage = CType(resources.GetObject("butIniGeneraleMemeParam.BackgroundImage"), System.Drawing.Image)
        Me.butIniGeneraleMemeParam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butIniGeneraleMemeParam.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butIniGeneraleMemeParam.Location = New System.Drawing.Point(303, 73)
        Me.butIniGeneraleMemeParam.Name = "butIniGeneraleMemeParam"
        Me.butIniGeneraleMemeParam.Size = New System.Drawing.Size(194, 161)
        Me.butIniGeneraleMemeParam.TabIndex = 16
        Me.butIniGeneraleMemeParam.Text = "Initialisation générale mais en gardant les mêmes paramètres"
        Me.butIniGeneraleMemeParam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butIniGeneraleMemeParam.UseVisualStyleBackColor = True
        '
        'butInitGenerale
        '
        Me.butInitGenerale.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.butInitGenerale.BackgroundImage = CType(resources.GetObject("butInitGenerale.BackgroundImage"), System.Drawing.Image)
        Me.butInitGenerale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butInitGenerale.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butInitGenerale.Location = New System.Drawing.Point(64, 73)
        Me.butInitGenerale.Name = "butInitGenerale"
        Me.butInitGenerale.Size = New System.Drawing.Size(186, 161)
        Me.butInitGenerale.TabIndex = 15
        Me.butInitGenerale.Text = "Initialisation générale du simulateur"
        Me.butInitGenerale.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.butInitGenerale.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Corbel", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(571, 70)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "INITIALISATION"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FenFichier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButSecondaires)
        Me.Controls.Add(Me.PanelButPrincipaux)
        Me.Controls.Add(Me.TLPBottom)
        Me.MinimumSize = New System.Drawing.Size(830, 600)
        Me.Name = "FenFichier"
        Me.Text = "BRIRENEX - TOUR"
        Me.TLPBottom.ResumeLayout(False)
        Me.TLPButPrincipaux.ResumeLayout(False)
        Me.TLPButPrincipaux.PerformLayout()
        Me.PanelButPrincipaux.ResumeLayout(False)
        Me.PanelButSecondaires.ResumeLayout(False)
        Me.TLPButSecondaires.ResumeLayout(False)
        Me.PanelCentral.ResumeLayout(False)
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
    Friend WithEvents butOuvrir As Button
    Friend WithEvents PanelLogo As Panel
    Friend WithEvents butEnregistrer As Button
    Friend WithEvents butQuitter As Button
    Friend WithEvents butAPropos As Button
    Friend WithEvents butInitStats As Button
    Friend WithEvents butIniGeneraleMemeParam As Button
    Friend WithEvents butInitGenerale As Button
    Friend WithEvents Label1 As Label
End Class
