<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class courbe_gauss
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Me.Histo1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_unif = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gauss = New System.Windows.Forms.CheckBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Aff_Pmin = New System.Windows.Forms.Label()
        Me.aff_Pmax = New System.Windows.Forms.Label()
        Me.aff_cpk = New System.Windows.Forms.Label()
        Me.aff_cp = New System.Windows.Forms.Label()
        Me.aff_sig = New System.Windows.Forms.Label()
        Me.aff_moy = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Cp = New System.Windows.Forms.Button()
        Me.centrer = New System.Windows.Forms.Button()
        Me.scroll_moy = New System.Windows.Forms.HScrollBar()
        Me.Scroll_sig = New System.Windows.Forms.VScrollBar()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.Histo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Histo1
        '
        Me.Histo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Histo1.Location = New System.Drawing.Point(3, 3)
        Me.Histo1.Name = "Histo1"
        Me.Histo1.Size = New System.Drawing.Size(255, 235)
        Me.Histo1.TabIndex = 7
        Me.Histo1.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox_gauss, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox_unif, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(286, 244)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(74, 18)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'CheckBox_unif
        '
        Me.CheckBox_unif.AutoSize = True
        Me.CheckBox_unif.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox_unif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_unif.Location = New System.Drawing.Point(40, 3)
        Me.CheckBox_unif.Name = "CheckBox_unif"
        Me.CheckBox_unif.Size = New System.Drawing.Size(31, 12)
        Me.CheckBox_unif.TabIndex = 1
        Me.CheckBox_unif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox_unif.UseVisualStyleBackColor = True
        '
        'CheckBox_gauss
        '
        Me.CheckBox_gauss.AutoSize = True
        Me.CheckBox_gauss.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox_gauss.Checked = True
        Me.CheckBox_gauss.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gauss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox_gauss.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox_gauss.Name = "CheckBox_gauss"
        Me.CheckBox_gauss.Size = New System.Drawing.Size(31, 12)
        Me.CheckBox_gauss.TabIndex = 0
        Me.CheckBox_gauss.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(286, 268)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.PictureBox2)
        Me.SplitContainer2.Size = New System.Drawing.Size(74, 22)
        Me.SplitContainer2.SplitterDistance = 34
        Me.SplitContainer2.TabIndex = 5
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.uniforme1
        Me.PictureBox2.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.gauss1
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.aff_moy, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.aff_sig, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.aff_cp, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.aff_cpk, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.aff_Pmax, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Aff_Pmin, 0, 11)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(286, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 12
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(74, 235)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'Aff_Pmin
        '
        Me.Aff_Pmin.AutoSize = True
        Me.Aff_Pmin.BackColor = System.Drawing.Color.White
        Me.Aff_Pmin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Aff_Pmin.Location = New System.Drawing.Point(3, 209)
        Me.Aff_Pmin.Name = "Aff_Pmin"
        Me.Aff_Pmin.Size = New System.Drawing.Size(68, 26)
        Me.Aff_Pmin.TabIndex = 11
        Me.Aff_Pmin.Text = "Label11"
        Me.Aff_Pmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_Pmax
        '
        Me.aff_Pmax.AutoSize = True
        Me.aff_Pmax.BackColor = System.Drawing.Color.White
        Me.aff_Pmax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff_Pmax.Location = New System.Drawing.Point(3, 171)
        Me.aff_Pmax.Name = "aff_Pmax"
        Me.aff_Pmax.Size = New System.Drawing.Size(68, 19)
        Me.aff_Pmax.TabIndex = 10
        Me.aff_Pmax.Text = "Label10"
        Me.aff_Pmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_cpk
        '
        Me.aff_cpk.AutoSize = True
        Me.aff_cpk.BackColor = elli_design.gris0
        Me.aff_cpk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff_cpk.Location = New System.Drawing.Point(3, 133)
        Me.aff_cpk.Name = "aff_cpk"
        Me.aff_cpk.Size = New System.Drawing.Size(68, 19)
        Me.aff_cpk.TabIndex = 9
        Me.aff_cpk.Text = "Label9"
        Me.aff_cpk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_cp
        '
        Me.aff_cp.AutoSize = True
        Me.aff_cp.BackColor = elli_design.gris0
        Me.aff_cp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff_cp.Location = New System.Drawing.Point(3, 95)
        Me.aff_cp.Name = "aff_cp"
        Me.aff_cp.Size = New System.Drawing.Size(68, 19)
        Me.aff_cp.TabIndex = 8
        Me.aff_cp.Text = "Label8"
        Me.aff_cp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_sig
        '
        Me.aff_sig.AutoSize = True
        Me.aff_sig.BackColor = elli_design.gris0
        Me.aff_sig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff_sig.Location = New System.Drawing.Point(3, 57)
        Me.aff_sig.Name = "aff_sig"
        Me.aff_sig.Size = New System.Drawing.Size(68, 19)
        Me.aff_sig.TabIndex = 7
        Me.aff_sig.Text = "Label7"
        Me.aff_sig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_moy
        '
        Me.aff_moy.AutoSize = True
        Me.aff_moy.BackColor = elli_design.gris0
        Me.aff_moy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aff_moy.Location = New System.Drawing.Point(3, 19)
        Me.aff_moy.Name = "aff_moy"
        Me.aff_moy.Size = New System.Drawing.Size(68, 19)
        Me.aff_moy.TabIndex = 6
        Me.aff_moy.Text = "Label6"
        Me.aff_moy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = elli_design.gris2
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(3, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 19)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "% hors mini"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = elli_design.gris2
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "% hors maxi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = elli_design.gris2
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Cpk"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = elli_design.gris2
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Cp"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = elli_design.gris2
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font(design.Font, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "s"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = elli_design.gris2
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Moyenne"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 268)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.centrer)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Cp)
        Me.SplitContainer1.Size = New System.Drawing.Size(255, 22)
        Me.SplitContainer1.SplitterDistance = 133
        Me.SplitContainer1.TabIndex = 3
        '
        'Cp
        '
        Me.Cp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cp.Location = New System.Drawing.Point(0, 0)
        Me.Cp.Name = "Cp"
        Me.Cp.Size = New System.Drawing.Size(118, 22)
        Me.Cp.TabIndex = 0
        Me.Cp.Text = "Cp = 1"
        Me.Cp.UseVisualStyleBackColor = True
        '
        'centrer
        '
        Me.centrer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.centrer.Location = New System.Drawing.Point(0, 0)
        Me.centrer.Name = "centrer"
        Me.centrer.Size = New System.Drawing.Size(133, 22)
        Me.centrer.TabIndex = 0
        Me.centrer.Text = "Centrer"
        Me.centrer.UseVisualStyleBackColor = True
        '
        'scroll_moy
        '
        Me.scroll_moy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scroll_moy.Location = New System.Drawing.Point(0, 241)
        Me.scroll_moy.Name = "scroll_moy"
        Me.scroll_moy.Size = New System.Drawing.Size(261, 24)
        Me.scroll_moy.TabIndex = 2
        Me.scroll_moy.Value = 50
        '
        'Scroll_sig
        '
        Me.Scroll_sig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scroll_sig.Location = New System.Drawing.Point(261, 0)
        Me.Scroll_sig.Name = "Scroll_sig"
        Me.Scroll_sig.Size = New System.Drawing.Size(22, 241)
        Me.Scroll_sig.TabIndex = 1
        Me.Scroll_sig.Value = 50
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Scroll_sig, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.scroll_moy, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Histo1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(363, 293)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'courbe_gauss
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "courbe_gauss"
        Me.Size = New System.Drawing.Size(363, 293)
        CType(Me.Histo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Histo1 As PictureBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents CheckBox_gauss As CheckBox
    Friend WithEvents CheckBox_unif As CheckBox
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents aff_moy As Label
    Friend WithEvents aff_sig As Label
    Friend WithEvents aff_cp As Label
    Friend WithEvents aff_cpk As Label
    Friend WithEvents aff_Pmax As Label
    Friend WithEvents Aff_Pmin As Label
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents centrer As Button
    Friend WithEvents Cp As Button
    Friend WithEvents scroll_moy As HScrollBar
    Friend WithEvents Scroll_sig As VScrollBar
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
End Class
