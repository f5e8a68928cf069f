<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Paramètre
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label16 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents LabelUneBille As Label
    Friend WithEvents BtRalBille As Button
    Friend WithEvents BtAccBille As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LabelVitesse As Label
    Friend WithEvents BtMoins As Button
    Friend WithEvents BtPlus As Button
    Friend WithEvents Label11 As Label
'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelUneBille = New System.Windows.Forms.Label()
        Me.BtRalBille = New System.Windows.Forms.Button()
        Me.BtAccBille = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelVitesse = New System.Windows.Forms.Label()
        Me.BtMoins = New System.Windows.Forms.Button()
        Me.BtPlus = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(44, 135)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(296, 20)
        Me.Label16.TabIndex = 229
        Me.Label16.Text = "Intervalle entre chaque ligne de clous :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(388, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.TabIndex = 228
        Me.Label12.Text = "ms"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelUneBille
        '
        Me.LabelUneBille.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelUneBille.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUneBille.Location = New System.Drawing.Point(356, 135)
        Me.LabelUneBille.Name = "LabelUneBille"
        Me.LabelUneBille.Size = New System.Drawing.Size(32, 20)
        Me.LabelUneBille.TabIndex = 227
        Me.LabelUneBille.Text = "50"
        Me.LabelUneBille.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtRalBille
        '
        Me.BtRalBille.BackColor = System.Drawing.Color.Transparent
        Me.BtRalBille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRalBille.Location = New System.Drawing.Point(316, 159)
        Me.BtRalBille.Name = "BtRalBille"
        Me.BtRalBille.Size = New System.Drawing.Size(88, 32)
        Me.BtRalBille.TabIndex = 226
        Me.BtRalBille.Text = "RALENTIR"
        '
        'BtAccBille
        '
        Me.BtAccBille.BackColor = System.Drawing.Color.Transparent
        Me.BtAccBille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAccBille.Location = New System.Drawing.Point(220, 159)
        Me.BtAccBille.Name = "BtAccBille"
        Me.BtAccBille.Size = New System.Drawing.Size(88, 32)
        Me.BtAccBille.TabIndex = 225
        Me.BtAccBille.Text = "ACCELERER"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(176, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(272, 20)
        Me.Label15.TabIndex = 224
        Me.Label15.Text = "Vitesse de déplacement d'une bille."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(388, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.TabIndex = 223
        Me.Label13.Text = "ms"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVitesse
        '
        Me.LabelVitesse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelVitesse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVitesse.Location = New System.Drawing.Point(348, 31)
        Me.LabelVitesse.Name = "LabelVitesse"
        Me.LabelVitesse.Size = New System.Drawing.Size(40, 20)
        Me.LabelVitesse.TabIndex = 222
        Me.LabelVitesse.Text = "600"
        Me.LabelVitesse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtMoins
        '
        Me.BtMoins.BackColor = System.Drawing.Color.Transparent
        Me.BtMoins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMoins.Location = New System.Drawing.Point(316, 55)
        Me.BtMoins.Name = "BtMoins"
        Me.BtMoins.Size = New System.Drawing.Size(88, 32)
        Me.BtMoins.TabIndex = 221
        Me.BtMoins.Text = "RALENTIR"
        '
        'BtPlus
        '
        Me.BtPlus.BackColor = System.Drawing.Color.Transparent
        Me.BtPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtPlus.Location = New System.Drawing.Point(220, 55)
        Me.BtPlus.Name = "BtPlus"
        Me.BtPlus.Size = New System.Drawing.Size(88, 32)
        Me.BtPlus.TabIndex = 220
        Me.BtPlus.Text = "ACCELERER"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(140, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 20)
        Me.Label11.TabIndex = 219
        Me.Label11.Text = "Intervalle entre les billes :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Paramètre
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 222)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LabelUneBille)
        Me.Controls.Add(Me.BtRalBille)
        Me.Controls.Add(Me.BtAccBille)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LabelVitesse)
        Me.Controls.Add(Me.BtMoins)
        Me.Controls.Add(Me.BtPlus)
        Me.Controls.Add(Me.Label11)
        Me.Name = "Paramètre"
        Me.Text = "Paramètres"
        Me.ResumeLayout(False)

    End Sub

End Class
