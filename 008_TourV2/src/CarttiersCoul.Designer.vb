<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarttiersCoul
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarttiersCoul))
Me.Button1 = New System.Windows.Forms.Button
Me.Stat = New System.Windows.Forms.Button
Me.don = New SourceGrid.Grid
Me.OK = New System.Windows.Forms.Button
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.dessin_carte = New System.Windows.Forms.PictureBox
Me.Frame1 = New System.Windows.Forms.GroupBox
Me.OptionDiam = New System.Windows.Forms.RadioButton
Me.OptionLong = New System.Windows.Forms.RadioButton
Me.OptionCirc = New System.Windows.Forms.RadioButton
Me.Defil = New System.Windows.Forms.HScrollBar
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
Me.Button1.Location = New System.Drawing.Point(431, 418)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(90, 56)
Me.Button1.TabIndex = 31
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
Me.Stat.Location = New System.Drawing.Point(527, 418)
Me.Stat.Name = "Stat"
Me.Stat.Size = New System.Drawing.Size(83, 56)
Me.Stat.TabIndex = 30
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
Me.don.Location = New System.Drawing.Point(5, 2)
Me.don.Name = "don"
Me.don.OptimizeMode = SourceGrid.CellOptimizeMode.ForRows
Me.don.SelectionMode = SourceGrid.GridSelectionMode.Row
Me.don.Size = New System.Drawing.Size(664, 75)
Me.don.TabIndex = 28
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
Me.OK.Location = New System.Drawing.Point(616, 418)
Me.OK.Name = "OK"
Me.OK.Size = New System.Drawing.Size(52, 56)
Me.OK.TabIndex = 29
Me.OK.Text = "OK"
Me.OK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
Me.OK.UseVisualStyleBackColor = True
'
'dessin_carte
'
Me.dessin_carte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.dessin_carte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.dessin_carte.Location = New System.Drawing.Point(5, 95)
Me.dessin_carte.Name = "dessin_carte"
Me.dessin_carte.Size = New System.Drawing.Size(663, 317)
Me.dessin_carte.TabIndex = 27
Me.dessin_carte.TabStop = False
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
Me.Frame1.Size = New System.Drawing.Size(353, 41)
Me.Frame1.TabIndex = 26
Me.Frame1.TabStop = False
Me.Frame1.Text = "Caractéristiques"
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
'OptionCirc
'
Me.OptionCirc.BackColor = System.Drawing.SystemColors.Control
Me.OptionCirc.Cursor = System.Windows.Forms.Cursors.Default
Me.OptionCirc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.OptionCirc.ForeColor = System.Drawing.SystemColors.ControlText
Me.OptionCirc.Location = New System.Drawing.Point(254, 16)
Me.OptionCirc.Name = "OptionCirc"
Me.OptionCirc.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.OptionCirc.Size = New System.Drawing.Size(105, 17)
Me.OptionCirc.TabIndex = 10
Me.OptionCirc.TabStop = True
Me.OptionCirc.Text = "Concentricité"
Me.OptionCirc.UseVisualStyleBackColor = False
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
Me.Defil.Size = New System.Drawing.Size(663, 14)
Me.Defil.TabIndex = 25
Me.Defil.TabStop = True
Me.Defil.Value = 1
'
'CarttiersCoul
'
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
Me.ClientSize = New System.Drawing.Size(684, 477)
Me.Controls.Add(Me.Button1)
Me.Controls.Add(Me.Stat)
Me.Controls.Add(Me.don)
Me.Controls.Add(Me.OK)
Me.Controls.Add(Me.dessin_carte)
Me.Controls.Add(Me.Frame1)
Me.Controls.Add(Me.Defil)
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Name = "CarttiersCoul"
Me.Text = "Cartes de contrôle Moyennes/Etendues Couleur"
CType(Me.dessin_carte, System.ComponentModel.ISupportInitialize).EndInit()
Me.Frame1.ResumeLayout(False)
Me.ResumeLayout(False)

End Sub
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Stat As System.Windows.Forms.Button
	Friend WithEvents don As SourceGrid.Grid
	Friend WithEvents OK As System.Windows.Forms.Button
	Friend WithEvents dessin_carte As System.Windows.Forms.PictureBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents OptionDiam As System.Windows.Forms.RadioButton
	Public WithEvents OptionLong As System.Windows.Forms.RadioButton
	Public WithEvents OptionCirc As System.Windows.Forms.RadioButton
	Public WithEvents Defil As System.Windows.Forms.HScrollBar
#End Region 
End Class
