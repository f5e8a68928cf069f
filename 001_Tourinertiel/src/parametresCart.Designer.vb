<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class parametresCart
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(parametresCart))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Modif_taille = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cor_complete = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.modif_beta = New System.Windows.Forms.NumericUpDown()
        Me.Check_filtre_beta = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Command3D1 = New System.Windows.Forms.Button()
        Me.Frame3.SuspendLayout()
        CType(Me.Modif_taille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.modif_beta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Modif_taille)
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(12, 12)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(474, 59)
        Me.Frame3.TabIndex = 0
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Options cartes de contrôle"
        '
        'Modif_taille
        '
        Me.Modif_taille.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Modif_taille.Location = New System.Drawing.Point(22, 19)
        Me.Modif_taille.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Modif_taille.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Modif_taille.Name = "Modif_taille"
        Me.Modif_taille.Size = New System.Drawing.Size(54, 26)
        Me.Modif_taille.TabIndex = 14
        Me.Modif_taille.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(82, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(130, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Taille des échantillons"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cor_complete)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.modif_beta)
        Me.GroupBox1.Controls.Add(Me.Check_filtre_beta)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 86)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(468, 99)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Type de pilotage"
        '
        'cor_complete
        '
        Me.cor_complete.AutoSize = True
        Me.cor_complete.Location = New System.Drawing.Point(174, 46)
        Me.cor_complete.Name = "cor_complete"
        Me.cor_complete.Size = New System.Drawing.Size(120, 17)
        Me.cor_complete.TabIndex = 26
        Me.cor_complete.Text = "Correction complète"
        Me.cor_complete.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(16, 76)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox5.TabIndex = 25
        Me.CheckBox5.Text = "Filtrage sur correction"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'modif_beta
        '
        Me.modif_beta.DecimalPlaces = 1
        Me.modif_beta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modif_beta.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.modif_beta.Location = New System.Drawing.Point(306, 44)
        Me.modif_beta.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.modif_beta.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.modif_beta.Name = "modif_beta"
        Me.modif_beta.Size = New System.Drawing.Size(54, 26)
        Me.modif_beta.TabIndex = 24
        Me.modif_beta.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Check_filtre_beta
        '
        Me.Check_filtre_beta.AutoSize = True
        Me.Check_filtre_beta.Location = New System.Drawing.Point(306, 23)
        Me.Check_filtre_beta.Name = "Check_filtre_beta"
        Me.Check_filtre_beta.Size = New System.Drawing.Size(69, 17)
        Me.Check_filtre_beta.TabIndex = 23
        Me.Check_filtre_beta.Text = "filtre beta"
        Me.Check_filtre_beta.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(366, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(86, 24)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Risque beta"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(16, 46)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox2.TabIndex = 20
        Me.CheckBox2.Text = "Pondération de réglage"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(174, 23)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox3.TabIndex = 21
        Me.CheckBox3.Text = "Filtrage des écarts"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(16, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(139, 17)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "Pilotage inertiel pondéré"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Command3D1
        '
        Me.Command3D1.BackColor = System.Drawing.SystemColors.Control
        Me.Command3D1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3D1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3D1.Image = CType(resources.GetObject("Command3D1.Image"), System.Drawing.Image)
        Me.Command3D1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command3D1.Location = New System.Drawing.Point(414, 185)
        Me.Command3D1.Name = "Command3D1"
        Me.Command3D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3D1.Size = New System.Drawing.Size(73, 56)
        Me.Command3D1.TabIndex = 13
        Me.Command3D1.Text = "OK"
        Me.Command3D1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command3D1.UseVisualStyleBackColor = False
        '
        'parametresCart
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(499, 253)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Command3D1)
        Me.Controls.Add(Me.Frame3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(33, 52)
        Me.Name = "parametresCart"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Paramétrage des cartes de contrôle"
        Me.Frame3.ResumeLayout(False)
        CType(Me.Modif_taille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.modif_beta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command3D1 As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Modif_taille As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents modif_beta As NumericUpDown
    Friend WithEvents Check_filtre_beta As CheckBox
    Public WithEvents Label1 As Label
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents cor_complete As CheckBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
End Class
