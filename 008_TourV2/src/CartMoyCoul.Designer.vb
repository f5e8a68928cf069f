<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class CartMoyCoul
#Region "Code généré par le Concepteur Windows Form "
    Inherits System.Windows.Forms.Form

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CartMoyCoul))
        Me.Statistique = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.OptionLong = New System.Windows.Forms.RadioButton()
        Me.OptionDiam = New System.Windows.Forms.RadioButton()
        Me.don = New SourceGrid.Grid()
        Me.dessin_carte = New System.Windows.Forms.PictureBox()
        Me.Defil = New System.Windows.Forms.HScrollBar()
        Me.OptionCirc = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        CType(Me.dessin_carte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Statistique
        '
        Me.Statistique.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Statistique.BackgroundImage = CType(resources.GetObject("Statistique.BackgroundImage"), System.Drawing.Image)
        Me.Statistique.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Statistique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Statistique.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Statistique.Location = New System.Drawing.Point(528, 418)
        Me.Statistique.Name = "Statistique"
        Me.Statistique.Size = New System.Drawing.Size(79, 56)
        Me.Statistique.TabIndex = 29
        Me.Statistique.Text = "Statistiques"
        Me.Statistique.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Statistique.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK.BackgroundImage = CType(resources.GetObject("OK.BackgroundImage"), System.Drawing.Image)
        Me.OK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK.Location = New System.Drawing.Point(613, 418)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(52, 56)
        Me.OK.TabIndex = 28
        Me.OK.Text = "OK"
        Me.OK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OK.UseVisualStyleBackColor = True
        '
        'OptionLong
        '
        Me.OptionLong.BackColor = System.Drawing.SystemColors.Control
        Me.OptionLong.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLong.Location = New System.Drawing.Point(135, 16)
        Me.OptionLong.Name = "OptionLong"
        Me.OptionLong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLong.Size = New System.Drawing.Size(113, 17)
        Me.OptionLong.TabIndex = 11
        Me.OptionLong.TabStop = True
        Me.OptionLong.Text = "Longueur"
        Me.OptionLong.UseVisualStyleBackColor = False
        '
        'OptionDiam
        '
        Me.OptionDiam.BackColor = System.Drawing.SystemColors.Control
        Me.OptionDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionDiam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionDiam.Location = New System.Drawing.Point(8, 16)
        Me.OptionDiam.Name = "OptionDiam"
        Me.OptionDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionDiam.Size = New System.Drawing.Size(121, 17)
        Me.OptionDiam.TabIndex = 12
        Me.OptionDiam.TabStop = True
        Me.OptionDiam.Text = "Diamètre"
        Me.OptionDiam.UseVisualStyleBackColor = False
        '
        'don
        '
        Me.don.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.don.EnableSort = True
        Me.don.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.don.Location = New System.Drawing.Point(5, 2)
        Me.don.Name = "don"
        Me.don.OptimizeMode = SourceGrid.CellOptimizeMode.ForRows
        Me.don.SelectionMode = SourceGrid.GridSelectionMode.Row
        Me.don.Size = New System.Drawing.Size(661, 75)
        Me.don.TabIndex = 27
        Me.don.TabStop = True
        Me.don.ToolTipText = ""
        '
        'dessin_carte
        '
        Me.dessin_carte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dessin_carte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dessin_carte.Location = New System.Drawing.Point(5, 95)
        Me.dessin_carte.Name = "dessin_carte"
        Me.dessin_carte.Size = New System.Drawing.Size(660, 317)
        Me.dessin_carte.TabIndex = 26
        Me.dessin_carte.TabStop = False
        '
        'Defil
        '
        Me.Defil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Defil.Cursor = System.Windows.Forms.Cursors.Default
        Me.Defil.Location = New System.Drawing.Point(15, 80)
        Me.Defil.Maximum = 40
        Me.Defil.Minimum = 1
        Me.Defil.Name = "Defil"
        Me.Defil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Defil.Size = New System.Drawing.Size(660, 14)
        Me.Defil.TabIndex = 24
        Me.Defil.TabStop = True
        Me.Defil.Value = 1
        '
        'OptionCirc
        '
        Me.OptionCirc.BackColor = System.Drawing.SystemColors.Control
        Me.OptionCirc.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCirc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCirc.Location = New System.Drawing.Point(267, 16)
        Me.OptionCirc.Name = "OptionCirc"
        Me.OptionCirc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCirc.Size = New System.Drawing.Size(105, 17)
        Me.OptionCirc.TabIndex = 10
        Me.OptionCirc.TabStop = True
        Me.OptionCirc.Text = "Concentricité"
        Me.OptionCirc.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(435, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 56)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Imprimer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.OptionDiam)
        Me.Frame1.Controls.Add(Me.OptionLong)
        Me.Frame1.Controls.Add(Me.OptionCirc)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(15, 427)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(366, 41)
        Me.Frame1.TabIndex = 25
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Caractéristiques"
        '
        'CartMoyCoul
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(681, 477)
        Me.Controls.Add(Me.Statistique)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.don)
        Me.Controls.Add(Me.dessin_carte)
        Me.Controls.Add(Me.Defil)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Frame1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CartMoyCoul"
        Me.Text = "Cartes de contrôle Moyennes/Etendues Couleur"
        CType(Me.dessin_carte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Statistique As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Public WithEvents OptionLong As System.Windows.Forms.RadioButton
    Public WithEvents OptionDiam As System.Windows.Forms.RadioButton
    Friend WithEvents don As SourceGrid.Grid
    Friend WithEvents dessin_carte As System.Windows.Forms.PictureBox
    Public WithEvents Defil As System.Windows.Forms.HScrollBar
    Public WithEvents OptionCirc As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
#End Region
End Class
