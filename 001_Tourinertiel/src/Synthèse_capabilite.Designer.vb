<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Synthèse_capabilite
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Synthèse_capabilite))
        Me.GridView1 = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Command3D1 = New System.Windows.Forms.Button()
        Me.Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tolérance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Inertie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ppk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ppi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridView1
        '
        Me.GridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nom, Me.Cible, Me.IMax, Me.Tolérance, Me.Inertie, Me.Cp, Me.Pp, Me.Ppk, Me.Ppi})
        Me.GridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridView1.Location = New System.Drawing.Point(3, 3)
        Me.GridView1.Name = "GridView1"
        Me.GridView1.Size = New System.Drawing.Size(578, 341)
        Me.GridView1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GridView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 84.05797!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.94203!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(584, 414)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 350)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Command3D1)
        Me.SplitContainer1.Size = New System.Drawing.Size(578, 61)
        Me.SplitContainer1.SplitterDistance = 496
        Me.SplitContainer1.TabIndex = 1
        '
        'Command3D1
        '
        Me.Command3D1.BackColor = System.Drawing.SystemColors.Control
        Me.Command3D1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3D1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Command3D1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3D1.Image = CType(resources.GetObject("Command3D1.Image"), System.Drawing.Image)
        Me.Command3D1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command3D1.Location = New System.Drawing.Point(0, 0)
        Me.Command3D1.Name = "Command3D1"
        Me.Command3D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3D1.Size = New System.Drawing.Size(78, 61)
        Me.Command3D1.TabIndex = 14
        Me.Command3D1.Text = "OK"
        Me.Command3D1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command3D1.UseVisualStyleBackColor = False
        '
        'Nom
        '
        Me.Nom.HeaderText = "Cote"
        Me.Nom.Name = "Nom"
        Me.Nom.ReadOnly = True
        Me.Nom.Width = 60
        '
        'Cible
        '
        Me.Cible.HeaderText = "Cible"
        Me.Cible.Name = "Cible"
        Me.Cible.ReadOnly = True
        Me.Cible.Width = 60
        '
        'IMax
        '
        Me.IMax.HeaderText = "Imax"
        Me.IMax.Name = "IMax"
        Me.IMax.ReadOnly = True
        Me.IMax.Width = 60
        '
        'Tolérance
        '
        Me.Tolérance.HeaderText = "Tolérance"
        Me.Tolérance.Name = "Tolérance"
        Me.Tolérance.ReadOnly = True
        Me.Tolérance.Width = 60
        '
        'Inertie
        '
        Me.Inertie.HeaderText = "Inertie"
        Me.Inertie.Name = "Inertie"
        Me.Inertie.ReadOnly = True
        Me.Inertie.Width = 60
        '
        'Cp
        '
        Me.Cp.HeaderText = "Cp"
        Me.Cp.Name = "Cp"
        Me.Cp.ReadOnly = True
        Me.Cp.Width = 60
        '
        'Pp
        '
        Me.Pp.HeaderText = "Pp"
        Me.Pp.Name = "Pp"
        Me.Pp.ReadOnly = True
        Me.Pp.Width = 60
        '
        'Ppk
        '
        Me.Ppk.HeaderText = "Ppk"
        Me.Ppk.Name = "Ppk"
        Me.Ppk.ReadOnly = True
        Me.Ppk.Width = 60
        '
        'Ppi
        '
        Me.Ppi.HeaderText = "Ppi"
        Me.Ppi.Name = "Ppi"
        Me.Ppi.ReadOnly = True
        Me.Ppi.Width = 60
        '
        'Synthèse_capabilite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 414)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Synthèse_capabilite"
        Me.Text = "Synthèse_capabilite"
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents Command3D1 As System.Windows.Forms.Button
    Friend WithEvents Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cible As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tolérance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Inertie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ppk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ppi As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
