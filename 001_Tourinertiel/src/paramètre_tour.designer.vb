<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class paramètre_tour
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(paramètre_tour))
        Me.Capa = New System.Windows.Forms.GroupBox()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.Command3D1 = New System.Windows.Forms.Button()
        Me.Capa.SuspendLayout()
        Me.SuspendLayout()
        '
        'Capa
        '
        Me.Capa.BackColor = System.Drawing.SystemColors.Control
        Me.Capa.Controls.Add(Me.Option2)
        Me.Capa.Controls.Add(Me.Option1)
        Me.Capa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Capa.Location = New System.Drawing.Point(3, 12)
        Me.Capa.Name = "Capa"
        Me.Capa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Capa.Size = New System.Drawing.Size(416, 113)
        Me.Capa.TabIndex = 22
        Me.Capa.TabStop = False
        Me.Capa.Text = "Méthode de correction d'outils"
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Option2.Location = New System.Drawing.Point(6, 71)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(404, 36)
        Me.Option2.TabIndex = 12
        Me.Option2.Text = "Correction de longueur d'outil (une correction positive décale la surface du coté " &
    "libre matière)"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Option1.Location = New System.Drawing.Point(6, 19)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(404, 50)
        Me.Option1.TabIndex = 11
        Me.Option1.Text = resources.GetString("Option1.Text")
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Command3D1
        '
        Me.Command3D1.BackColor = System.Drawing.SystemColors.Control
        Me.Command3D1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3D1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3D1.Image = CType(resources.GetObject("Command3D1.Image"), System.Drawing.Image)
        Me.Command3D1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command3D1.Location = New System.Drawing.Point(425, 67)
        Me.Command3D1.Name = "Command3D1"
        Me.Command3D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3D1.Size = New System.Drawing.Size(73, 58)
        Me.Command3D1.TabIndex = 23
        Me.Command3D1.Text = "OK"
        Me.Command3D1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command3D1.UseVisualStyleBackColor = False
        '
        'paramètre_tour
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 135)
        Me.Controls.Add(Me.Command3D1)
        Me.Controls.Add(Me.Capa)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "paramètre_tour"
        Me.Text = "Paramétrage du du type de correction"
        Me.Capa.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Command3D1 As Button
    Public WithEvents Capa As GroupBox
    Public WithEvents Option2 As RadioButton
    Public WithEvents Option1 As RadioButton
End Class
