<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenCalculs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenCalculs))
        Me.Oper2 = New SourceGrid.Grid()
        Me.Oper1 = New SourceGrid.Grid()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Res = New System.Windows.Forms.Label()
        Me.Cmm = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Siginst = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Sig2 = New System.Windows.Forms.Label()
        Me.Sig1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._Moy_0 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.butImprimer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Oper2
        '
        Me.Oper2.EnableSort = True
        Me.Oper2.Location = New System.Drawing.Point(304, 26)
        Me.Oper2.Name = "Oper2"
        Me.Oper2.OptimizeMode = SourceGrid.CellOptimizeMode.ForRows
        Me.Oper2.SelectionMode = SourceGrid.GridSelectionMode.Cell
        Me.Oper2.Size = New System.Drawing.Size(295, 246)
        Me.Oper2.TabIndex = 99
        Me.Oper2.TabStop = True
        Me.Oper2.ToolTipText = ""
        '
        'Oper1
        '
        Me.Oper1.EnableSort = True
        Me.Oper1.Location = New System.Drawing.Point(4, 26)
        Me.Oper1.Name = "Oper1"
        Me.Oper1.OptimizeMode = SourceGrid.CellOptimizeMode.ForRows
        Me.Oper1.SelectionMode = SourceGrid.GridSelectionMode.Cell
        Me.Oper1.Size = New System.Drawing.Size(293, 246)
        Me.Oper1.TabIndex = 98
        Me.Oper1.TabStop = True
        Me.Oper1.ToolTipText = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightBlue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(143, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 28)
        Me.Label9.TabIndex = 96
        Me.Label9.Text = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(53, 365)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(159, 38)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Reproductibilité    (entre les 2 opérateurs)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Res
        '
        Me.Res.BackColor = System.Drawing.SystemColors.Control
        Me.Res.Cursor = System.Windows.Forms.Cursors.Default
        Me.Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Res.ForeColor = System.Drawing.Color.Green
        Me.Res.Location = New System.Drawing.Point(89, 476)
        Me.Res.Name = "Res"
        Me.Res.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Res.Size = New System.Drawing.Size(391, 29)
        Me.Res.TabIndex = 85
        Me.Res.Text = "TEXTµ"
        Me.Res.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Cmm
        '
        Me.Cmm.BackColor = System.Drawing.SystemColors.Control
        Me.Cmm.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmm.ForeColor = System.Drawing.Color.Red
        Me.Cmm.Location = New System.Drawing.Point(388, 422)
        Me.Cmm.Name = "Cmm"
        Me.Cmm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmm.Size = New System.Drawing.Size(83, 29)
        Me.Cmm.TabIndex = 89
        Me.Cmm.Text = "TEST"
        Me.Cmm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(322, 418)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(28, 21)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "="
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(232, 435)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(83, 21)
        Me.Label7.TabIndex = 87
        Me.Label7.Text = "6 Sigma"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(229, 429)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(84, 1)
        Me.Line2.TabIndex = 92
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(231, 406)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(83, 21)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Tolérance"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Siginst
        '
        Me.Siginst.BackColor = System.Drawing.SystemColors.Control
        Me.Siginst.Cursor = System.Windows.Forms.Cursors.Default
        Me.Siginst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Siginst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Siginst.Location = New System.Drawing.Point(378, 356)
        Me.Siginst.Name = "Siginst"
        Me.Siginst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Siginst.Size = New System.Drawing.Size(102, 21)
        Me.Siginst.TabIndex = 84
        Me.Siginst.Text = "sigma"
        Me.Siginst.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(351, 323)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(210, 29)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Sigma du moyen de mesure"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(335, 329)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 61)
        Me.Line1.TabIndex = 93
        '
        'Sig2
        '
        Me.Sig2.BackColor = System.Drawing.SystemColors.Control
        Me.Sig2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Sig2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sig2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Sig2.Location = New System.Drawing.Point(215, 366)
        Me.Sig2.Name = "Sig2"
        Me.Sig2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sig2.Size = New System.Drawing.Size(113, 21)
        Me.Sig2.TabIndex = 82
        Me.Sig2.Text = "sigma"
        Me.Sig2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Sig1
        '
        Me.Sig1.BackColor = System.Drawing.SystemColors.Control
        Me.Sig1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Sig1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sig1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Sig1.Location = New System.Drawing.Point(215, 334)
        Me.Sig1.Name = "Sig1"
        Me.Sig1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sig1.Size = New System.Drawing.Size(115, 21)
        Me.Sig1.TabIndex = 81
        Me.Sig1.Text = "sigma"
        Me.Sig1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(53, 411)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(159, 46)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Capabilité du processus de contrôle (Cpc)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(52, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(160, 35)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Répétabilité           (d'un même opérateur)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Moy_0
        '
        Me._Moy_0.BackColor = System.Drawing.SystemColors.Control
        Me._Moy_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moy_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Moy_0.Location = New System.Drawing.Point(64, 457)
        Me._Moy_0.Name = "_Moy_0"
        Me._Moy_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moy_0.Size = New System.Drawing.Size(52, 24)
        Me._Moy_0.TabIndex = 77
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(43, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(94, 22)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Moyennes =>"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(233, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 28)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "Label9"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightBlue
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(386, 271)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 29)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "Label9"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(474, 271)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 29)
        Me.Label12.TabIndex = 97
        Me.Label12.Text = "Label9"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butImprimer
        '
        Me.butImprimer.BackgroundImage = CType(resources.GetObject("butImprimer.BackgroundImage"), System.Drawing.Image)
        Me.butImprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.butImprimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butImprimer.Location = New System.Drawing.Point(504, 414)
        Me.butImprimer.Margin = New System.Windows.Forms.Padding(0)
        Me.butImprimer.Name = "butImprimer"
        Me.butImprimer.Size = New System.Drawing.Size(90, 84)
        Me.butImprimer.TabIndex = 100
        Me.butImprimer.Text = "Imprimer"
        Me.butImprimer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butImprimer.UseVisualStyleBackColor = True
        '
        'FenCalculs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(603, 507)
        Me.Controls.Add(Me.butImprimer)
        Me.Controls.Add(Me.Oper2)
        Me.Controls.Add(Me.Oper1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Res)
        Me.Controls.Add(Me.Cmm)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Siginst)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Sig2)
        Me.Controls.Add(Me.Sig1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Moy_0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(619, 545)
        Me.MinimumSize = New System.Drawing.Size(619, 545)
        Me.Name = "FenCalculs"
        Me.Text = "BRIRENEX - TOUR"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Oper2 As SourceGrid.Grid
    Friend WithEvents Oper1 As SourceGrid.Grid
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Res As System.Windows.Forms.Label
    Public WithEvents Cmm As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Siginst As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Sig2 As System.Windows.Forms.Label
    Public WithEvents Sig1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Moy_0 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents butImprimer As System.Windows.Forms.Button
End Class
