<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenParametrageCarte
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.FrameType = New System.Windows.Forms.GroupBox()
        Me.OptMoyenne = New System.Windows.Forms.RadioButton()
        Me.OptMediane = New System.Windows.Forms.RadioButton()
        Me.OptMoyCouleur = New System.Windows.Forms.RadioButton()
        Me.OptShainin = New System.Windows.Forms.RadioButton()
        Me.OptTiers = New System.Windows.Forms.RadioButton()
        Me.FrameAffichage = New System.Windows.Forms.GroupBox()
        Me.Voir = New System.Windows.Forms.RadioButton()
        Me.Masquer = New System.Windows.Forms.RadioButton()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownTaille = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.LabelElargissement = New System.Windows.Forms.Label()
        Me.LabelDiam = New System.Windows.Forms.Label()
        Me.NumericUpDownElargDiam = New System.Windows.Forms.NumericUpDown()
        Me.LabelLong = New System.Windows.Forms.Label()
        Me.NumericUpDownElargLong = New System.Windows.Forms.NumericUpDown()
        Me.LabelConc = New System.Windows.Forms.Label()
        Me.NumericUpDownElargConc = New System.Windows.Forms.NumericUpDown()
        Me.LabelRatio = New System.Windows.Forms.Label()
        Me.NumericUpDownRatio = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxMessage = New System.Windows.Forms.CheckBox()
        Me.PanelButTertiaires = New System.Windows.Forms.Panel()
        Me.PanelCentral.SuspendLayout()
        Me.FrameType.SuspendLayout()
        Me.FrameAffichage.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.NumericUpDownTaille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        CType(Me.NumericUpDownElargDiam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownElargLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownElargConc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRatio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelCentral
        '
        Me.PanelCentral.Controls.Add(Me.FrameType)
        Me.PanelCentral.Controls.Add(Me.FrameAffichage)
        Me.PanelCentral.Controls.Add(Me.Frame1)
        Me.PanelCentral.Controls.Add(Me.Frame2)
        Me.PanelCentral.Controls.Add(Me.CheckBoxMessage)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelCentral.Location = New System.Drawing.Point(0, 0)
        Me.PanelCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(571, 432)
        Me.PanelCentral.TabIndex = 0
        '
        'FrameType
        '
        Me.FrameType.Controls.Add(Me.OptMoyenne)
        Me.FrameType.Controls.Add(Me.OptMediane)
        Me.FrameType.Controls.Add(Me.OptMoyCouleur)
        Me.FrameType.Controls.Add(Me.OptShainin)
        Me.FrameType.Controls.Add(Me.OptTiers)
        Me.FrameType.Location = New System.Drawing.Point(15, 10)
        Me.FrameType.Name = "FrameType"
        Me.FrameType.Size = New System.Drawing.Size(300, 205)
        Me.FrameType.TabIndex = 0
        Me.FrameType.TabStop = False
        Me.FrameType.Text = "Type de carte de contrôle"
        '
        'OptMoyenne
        '
        Me.OptMoyenne.Location = New System.Drawing.Point(12, 22)
        Me.OptMoyenne.Name = "OptMoyenne"
        Me.OptMoyenne.Size = New System.Drawing.Size(280, 28)
        Me.OptMoyenne.TabIndex = 0
        Me.OptMoyenne.Tag = "Moyenne"
        Me.OptMoyenne.Text = "Moyennes / étendues classique"
        '
        'OptMediane
        '
        Me.OptMediane.Location = New System.Drawing.Point(12, 58)
        Me.OptMediane.Name = "OptMediane"
        Me.OptMediane.Size = New System.Drawing.Size(280, 28)
        Me.OptMediane.TabIndex = 1
        Me.OptMediane.Tag = "Mediane"
        Me.OptMediane.Text = "Médianes / étendues"
        '
        'OptMoyCouleur
        '
        Me.OptMoyCouleur.Location = New System.Drawing.Point(12, 94)
        Me.OptMoyCouleur.Name = "OptMoyCouleur"
        Me.OptMoyCouleur.Size = New System.Drawing.Size(280, 28)
        Me.OptMoyCouleur.TabIndex = 2
        Me.OptMoyCouleur.Tag = "Moy_couleur"
        Me.OptMoyCouleur.Text = "Moyennes / étendues en couleurs"
        '
        'OptShainin
        '
        Me.OptShainin.Location = New System.Drawing.Point(12, 130)
        Me.OptShainin.Name = "OptShainin"
        Me.OptShainin.Size = New System.Drawing.Size(280, 28)
        Me.OptShainin.TabIndex = 3
        Me.OptShainin.Tag = "Shainin"
        Me.OptShainin.Text = "Pré-contrôle (Shainin)"
        '
        'OptTiers
        '
        Me.OptTiers.Location = New System.Drawing.Point(12, 166)
        Me.OptTiers.Name = "OptTiers"
        Me.OptTiers.Size = New System.Drawing.Size(280, 28)
        Me.OptTiers.TabIndex = 4
        Me.OptTiers.Tag = "Tiers"
        Me.OptTiers.Text = "Tiers central"
        '
        'FrameAffichage
        '
        Me.FrameAffichage.Controls.Add(Me.Voir)
        Me.FrameAffichage.Controls.Add(Me.Masquer)
        Me.FrameAffichage.Location = New System.Drawing.Point(325, 10)
        Me.FrameAffichage.Name = "FrameAffichage"
        Me.FrameAffichage.Size = New System.Drawing.Size(243, 95)
        Me.FrameAffichage.TabIndex = 1
        Me.FrameAffichage.TabStop = False
        Me.FrameAffichage.Text = "Cartes SPC"
        '
        'Voir
        '
        Me.Voir.Location = New System.Drawing.Point(10, 22)
        Me.Voir.Name = "Voir"
        Me.Voir.Size = New System.Drawing.Size(230, 28)
        Me.Voir.TabIndex = 0
        Me.Voir.Text = "Faire apparaître les cartes"
        '
        'Masquer
        '
        Me.Masquer.Location = New System.Drawing.Point(10, 56)
        Me.Masquer.Name = "Masquer"
        Me.Masquer.Size = New System.Drawing.Size(230, 28)
        Me.Masquer.TabIndex = 1
        Me.Masquer.Text = "Masquer les menus cartes SPC"
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.NumericUpDownTaille)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Location = New System.Drawing.Point(325, 115)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(243, 100)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Echantillonnage"
        '
        'NumericUpDownTaille
        '
        Me.NumericUpDownTaille.Location = New System.Drawing.Point(10, 42)
        Me.NumericUpDownTaille.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownTaille.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownTaille.Name = "NumericUpDownTaille"
        Me.NumericUpDownTaille.Size = New System.Drawing.Size(50, 22)
        Me.NumericUpDownTaille.TabIndex = 0
        Me.NumericUpDownTaille.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(68, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 22)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Taille des échantillons"
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.LabelElargissement)
        Me.Frame2.Controls.Add(Me.LabelDiam)
        Me.Frame2.Controls.Add(Me.NumericUpDownElargDiam)
        Me.Frame2.Controls.Add(Me.LabelLong)
        Me.Frame2.Controls.Add(Me.NumericUpDownElargLong)
        Me.Frame2.Controls.Add(Me.LabelConc)
        Me.Frame2.Controls.Add(Me.NumericUpDownElargConc)
        Me.Frame2.Controls.Add(Me.LabelRatio)
        Me.Frame2.Controls.Add(Me.NumericUpDownRatio)
        Me.Frame2.Location = New System.Drawing.Point(15, 225)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(553, 120)
        Me.Frame2.TabIndex = 3
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Limites de contrôle"
        '
        'LabelElargissement
        '
        Me.LabelElargissement.Location = New System.Drawing.Point(10, 24)
        Me.LabelElargissement.Name = "LabelElargissement"
        Me.LabelElargissement.Size = New System.Drawing.Size(300, 22)
        Me.LabelElargissement.TabIndex = 0
        Me.LabelElargissement.Text = "Elargissement des limites (µm) :"
        '
        'LabelDiam
        '
        Me.LabelDiam.Location = New System.Drawing.Point(10, 56)
        Me.LabelDiam.Name = "LabelDiam"
        Me.LabelDiam.Size = New System.Drawing.Size(72, 22)
        Me.LabelDiam.TabIndex = 1
        Me.LabelDiam.Text = "diamètre"
        '
        'NumericUpDownElargDiam
        '
        Me.NumericUpDownElargDiam.Location = New System.Drawing.Point(85, 53)
        Me.NumericUpDownElargDiam.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownElargDiam.Name = "NumericUpDownElargDiam"
        Me.NumericUpDownElargDiam.Size = New System.Drawing.Size(50, 22)
        Me.NumericUpDownElargDiam.TabIndex = 2
        '
        'LabelLong
        '
        Me.LabelLong.Location = New System.Drawing.Point(155, 56)
        Me.LabelLong.Name = "LabelLong"
        Me.LabelLong.Size = New System.Drawing.Size(70, 22)
        Me.LabelLong.TabIndex = 3
        Me.LabelLong.Text = "longueur"
        '
        'NumericUpDownElargLong
        '
        Me.NumericUpDownElargLong.Location = New System.Drawing.Point(228, 53)
        Me.NumericUpDownElargLong.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownElargLong.Name = "NumericUpDownElargLong"
        Me.NumericUpDownElargLong.Size = New System.Drawing.Size(50, 22)
        Me.NumericUpDownElargLong.TabIndex = 4
        '
        'LabelConc
        '
        Me.LabelConc.Location = New System.Drawing.Point(300, 56)
        Me.LabelConc.Name = "LabelConc"
        Me.LabelConc.Size = New System.Drawing.Size(95, 22)
        Me.LabelConc.TabIndex = 5
        Me.LabelConc.Text = "concentricité"
        '
        'NumericUpDownElargConc
        '
        Me.NumericUpDownElargConc.Location = New System.Drawing.Point(398, 53)
        Me.NumericUpDownElargConc.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownElargConc.Name = "NumericUpDownElargConc"
        Me.NumericUpDownElargConc.Size = New System.Drawing.Size(50, 22)
        Me.NumericUpDownElargConc.TabIndex = 6
        '
        'LabelRatio
        '
        Me.LabelRatio.Location = New System.Drawing.Point(10, 89)
        Me.LabelRatio.Name = "LabelRatio"
        Me.LabelRatio.Size = New System.Drawing.Size(320, 22)
        Me.LabelRatio.TabIndex = 7
        Me.LabelRatio.Text = "Rapport limite de contrôle / zone de réglage"
        '
        'NumericUpDownRatio
        '
        Me.NumericUpDownRatio.DecimalPlaces = 1
        Me.NumericUpDownRatio.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownRatio.Location = New System.Drawing.Point(335, 86)
        Me.NumericUpDownRatio.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownRatio.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownRatio.Name = "NumericUpDownRatio"
        Me.NumericUpDownRatio.Size = New System.Drawing.Size(55, 22)
        Me.NumericUpDownRatio.TabIndex = 8
        Me.NumericUpDownRatio.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBoxMessage
        '
        Me.CheckBoxMessage.Location = New System.Drawing.Point(15, 355)
        Me.CheckBoxMessage.Name = "CheckBoxMessage"
        Me.CheckBoxMessage.Size = New System.Drawing.Size(545, 28)
        Me.CheckBoxMessage.TabIndex = 4
        Me.CheckBoxMessage.Text = "Messages SPC (vérification après une action, lot de plus de 150 pièces)"
        '
        'PanelButTertiaires
        '
        Me.PanelButTertiaires.BackColor = System.Drawing.Color.Transparent
        Me.PanelButTertiaires.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelButTertiaires.Location = New System.Drawing.Point(0, 432)
        Me.PanelButTertiaires.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelButTertiaires.Name = "PanelButTertiaires"
        Me.PanelButTertiaires.Size = New System.Drawing.Size(571, 130)
        Me.PanelButTertiaires.TabIndex = 1
        '
        'FenParametrageCarte
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(571, 562)
        Me.Controls.Add(Me.PanelCentral)
        Me.Controls.Add(Me.PanelButTertiaires)
        Me.Name = "FenParametrageCarte"
        Me.Text = "BRIRENEX - TOUR"
        Me.PanelCentral.ResumeLayout(False)
        Me.FrameType.ResumeLayout(False)
        Me.FrameAffichage.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.NumericUpDownTaille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        CType(Me.NumericUpDownElargDiam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownElargLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownElargConc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRatio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCentral As Panel
    Friend WithEvents PanelButTertiaires As Panel
    Friend WithEvents FrameType As GroupBox
    Friend WithEvents OptMoyenne As RadioButton
    Friend WithEvents OptMediane As RadioButton
    Friend WithEvents OptMoyCouleur As RadioButton
    Friend WithEvents OptShainin As RadioButton
    Friend WithEvents OptTiers As RadioButton
    Friend WithEvents FrameAffichage As GroupBox
    Friend WithEvents Voir As RadioButton
    Friend WithEvents Masquer As RadioButton
    Friend WithEvents Frame1 As GroupBox
    Friend WithEvents NumericUpDownTaille As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Frame2 As GroupBox
    Friend WithEvents LabelElargissement As Label
    Friend WithEvents LabelDiam As Label
    Friend WithEvents NumericUpDownElargDiam As NumericUpDown
    Friend WithEvents LabelLong As Label
    Friend WithEvents NumericUpDownElargLong As NumericUpDown
    Friend WithEvents LabelConc As Label
    Friend WithEvents NumericUpDownElargConc As NumericUpDown
    Friend WithEvents LabelRatio As Label
    Friend WithEvents NumericUpDownRatio As NumericUpDown
    Friend WithEvents CheckBoxMessage As CheckBox
End Class
