<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cartes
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cartes))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Stat = New System.Windows.Forms.Button()
        Me.don = New SourceGrid.Grid()
        Me.OK = New System.Windows.Forms.Button()
        Me.dessin_carte = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OptionCirc = New System.Windows.Forms.RadioButton()
        Me.OptionLong = New System.Windows.Forms.RadioButton()
        Me.OptionDiam = New System.Windows.Forms.RadioButton()
        Me.Defil = New System.Windows.Forms.HScrollBar()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LSCR = New System.Windows.Forms.Label()
        Me.Rb = New System.Windows.Forms.Label()
        Me.LSCX = New System.Windows.Forms.Label()
        Me.LICX = New System.Windows.Forms.Label()
        CType(Me.dessin_carte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(449, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 56)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Imprimer"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Stat
        '
        Me.Stat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Stat.BackgroundImage = CType(resources.GetObject("Stat.BackgroundImage"), System.Drawing.Image)
        Me.Stat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stat.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Stat.Location = New System.Drawing.Point(530, 440)
        Me.Stat.Name = "Stat"
        Me.Stat.Size = New System.Drawing.Size(77, 56)
        Me.Stat.TabIndex = 33
        Me.Stat.Text = "Statistiques"
        Me.Stat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Stat.UseVisualStyleBackColor = True
        '
        'don
        '
        Me.don.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.don.EnableSort = True
        Me.don.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.don.Location = New System.Drawing.Point(8, 7)
        Me.don.Name = "don"
        Me.don.OptimizeMode = SourceGrid.CellOptimizeMode.ForRows
        Me.don.SelectionMode = SourceGrid.GridSelectionMode.Row
        Me.don.Size = New System.Drawing.Size(657, 162)
        Me.don.TabIndex = 30
        Me.don.TabStop = True
        Me.don.ToolTipText = ""
        '
        'OK
        '
        Me.OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK.BackgroundImage = CType(resources.GetObject("OK.BackgroundImage"), System.Drawing.Image)
        Me.OK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OK.Location = New System.Drawing.Point(613, 440)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(52, 56)
        Me.OK.TabIndex = 31
        Me.OK.Text = "Quitter"
        Me.OK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OK.UseVisualStyleBackColor = True
        '
        'dessin_carte
        '
        Me.dessin_carte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dessin_carte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dessin_carte.Location = New System.Drawing.Point(8, 196)
        Me.dessin_carte.Name = "dessin_carte"
        Me.dessin_carte.Size = New System.Drawing.Size(656, 238)
        Me.dessin_carte.TabIndex = 29
        Me.dessin_carte.TabStop = False
        '
        'OptionCirc
        '
        Me.OptionCirc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OptionCirc.BackColor = System.Drawing.SystemColors.Control
        Me.OptionCirc.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCirc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCirc.Location = New System.Drawing.Point(254, 16)
        Me.OptionCirc.Name = "OptionCirc"
        Me.OptionCirc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCirc.Size = New System.Drawing.Size(105, 17)
        Me.OptionCirc.TabIndex = 16
        Me.OptionCirc.TabStop = True
        Me.OptionCirc.Text = "Concentricité"
        Me.ToolTip1.SetToolTip(Me.OptionCirc, "Affiche la carte de contrôle de la concentricité")
        Me.OptionCirc.UseVisualStyleBackColor = False
        '
        'OptionLong
        '
        Me.OptionLong.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OptionLong.BackColor = System.Drawing.SystemColors.Control
        Me.OptionLong.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLong.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLong.Location = New System.Drawing.Point(135, 16)
        Me.OptionLong.Name = "OptionLong"
        Me.OptionLong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLong.Size = New System.Drawing.Size(113, 17)
        Me.OptionLong.TabIndex = 15
        Me.OptionLong.TabStop = True
        Me.OptionLong.Text = "Longueur"
        Me.ToolTip1.SetToolTip(Me.OptionLong, "Affiche la carte de contrôle de la longueur")
        Me.OptionLong.UseVisualStyleBackColor = False
        '
        'OptionDiam
        '
        Me.OptionDiam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OptionDiam.BackColor = System.Drawing.SystemColors.Control
        Me.OptionDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionDiam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionDiam.Location = New System.Drawing.Point(8, 16)
        Me.OptionDiam.Name = "OptionDiam"
        Me.OptionDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionDiam.Size = New System.Drawing.Size(121, 17)
        Me.OptionDiam.TabIndex = 14
        Me.OptionDiam.TabStop = True
        Me.OptionDiam.Text = "Diamètre"
        Me.ToolTip1.SetToolTip(Me.OptionDiam, "Affiche la carte de contrôle du diamètre")
        Me.OptionDiam.UseVisualStyleBackColor = False
        '
        'Defil
        '
        Me.Defil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Defil.Cursor = System.Windows.Forms.Cursors.Default
        Me.Defil.Location = New System.Drawing.Point(8, 172)
        Me.Defil.Maximum = 40
        Me.Defil.Minimum = 1
        Me.Defil.Name = "Defil"
        Me.Defil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Defil.Size = New System.Drawing.Size(656, 22)
        Me.Defil.TabIndex = 24
        Me.Defil.TabStop = True
        Me.Defil.Value = 1
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.OptionCirc)
        Me.Frame1.Controls.Add(Me.OptionLong)
        Me.Frame1.Controls.Add(Me.OptionDiam)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(16, 452)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(359, 41)
        Me.Frame1.TabIndex = 23
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Caractéristiques"
        '
        'LSCR
        '
        Me.LSCR.BackColor = System.Drawing.SystemColors.Control
        Me.LSCR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LSCR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LSCR.Location = New System.Drawing.Point(369, 414)
        Me.LSCR.Name = "LSCR"
        Me.LSCR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LSCR.Size = New System.Drawing.Size(102, 19)
        Me.LSCR.TabIndex = 28
        '
        'Rb
        '
        Me.Rb.BackColor = System.Drawing.SystemColors.Control
        Me.Rb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Rb.Location = New System.Drawing.Point(273, 413)
        Me.Rb.Name = "Rb"
        Me.Rb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rb.Size = New System.Drawing.Size(102, 19)
        Me.Rb.TabIndex = 27
        '
        'LSCX
        '
        Me.LSCX.BackColor = System.Drawing.SystemColors.Control
        Me.LSCX.Cursor = System.Windows.Forms.Cursors.Default
        Me.LSCX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LSCX.Location = New System.Drawing.Point(122, 413)
        Me.LSCX.Name = "LSCX"
        Me.LSCX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LSCX.Size = New System.Drawing.Size(102, 19)
        Me.LSCX.TabIndex = 26
        '
        'LICX
        '
        Me.LICX.BackColor = System.Drawing.SystemColors.Control
        Me.LICX.Cursor = System.Windows.Forms.Cursors.Default
        Me.LICX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LICX.Location = New System.Drawing.Point(17, 413)
        Me.LICX.Name = "LICX"
        Me.LICX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LICX.Size = New System.Drawing.Size(102, 19)
        Me.LICX.TabIndex = 25
        '
        'Cartes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(672, 502)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Stat)
        Me.Controls.Add(Me.don)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.dessin_carte)
        Me.Controls.Add(Me.Defil)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.LSCR)
        Me.Controls.Add(Me.Rb)
        Me.Controls.Add(Me.LSCX)
        Me.Controls.Add(Me.LICX)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 20)
        Me.Name = "Cartes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cartes de contrôle Moyennes/étendues Classique"
        CType(Me.dessin_carte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Stat As Button
    Friend WithEvents don As SourceGrid.Grid
    Friend WithEvents OK As Button
    Friend WithEvents dessin_carte As PictureBox
    Public WithEvents ToolTip1 As ToolTip
    Public WithEvents OptionCirc As RadioButton
    Public WithEvents OptionLong As RadioButton
    Public WithEvents OptionDiam As RadioButton
    Public WithEvents Defil As HScrollBar
    Public WithEvents Frame1 As GroupBox
    Public WithEvents LSCR As Label
    Public WithEvents Rb As Label
    Public WithEvents LSCX As Label
    Public WithEvents LICX As Label
End Class
