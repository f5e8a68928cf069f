<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cond_de_coupe1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cond_de_coupe1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ivitesse = New System.Windows.Forms.TextBox()
        Me.Iprof = New System.Windows.Forms.TextBox()
        Me.IAvance = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.ImOutil1 = New System.Windows.Forms.PictureBox()
        Me.Imoutil2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImOutil1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imoutil2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ivitesse
        '
        Me.Ivitesse.BackColor = System.Drawing.Color.Aquamarine
        Me.Ivitesse.Location = New System.Drawing.Point(154, 83)
        Me.Ivitesse.Name = "Ivitesse"
        Me.Ivitesse.ReadOnly = True
        Me.Ivitesse.Size = New System.Drawing.Size(95, 20)
        Me.Ivitesse.TabIndex = 25
        Me.Ivitesse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Iprof
        '
        Me.Iprof.BackColor = System.Drawing.Color.Aquamarine
        Me.Iprof.Location = New System.Drawing.Point(283, 83)
        Me.Iprof.Name = "Iprof"
        Me.Iprof.ReadOnly = True
        Me.Iprof.Size = New System.Drawing.Size(95, 20)
        Me.Iprof.TabIndex = 26
        Me.Iprof.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IAvance
        '
        Me.IAvance.BackColor = System.Drawing.Color.Aquamarine
        Me.IAvance.Location = New System.Drawing.Point(411, 83)
        Me.IAvance.Name = "IAvance"
        Me.IAvance.ReadOnly = True
        Me.IAvance.Size = New System.Drawing.Size(95, 20)
        Me.IAvance.TabIndex = 27
        Me.IAvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(431, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 15)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Avance "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(280, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Profondeur de passe"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(174, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 15)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = " (m/min)"
        '
        'TrackBar4
        '
        Me.TrackBar4.Location = New System.Drawing.Point(392, 130)
        Me.TrackBar4.Minimum = 1
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(119, 45)
        Me.TrackBar4.TabIndex = 21
        Me.TrackBar4.Value = 1
        '
        'TrackBar3
        '
        Me.TrackBar3.Location = New System.Drawing.Point(260, 130)
        Me.TrackBar3.Maximum = 20
        Me.TrackBar3.Minimum = 5
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(118, 45)
        Me.TrackBar3.TabIndex = 20
        Me.TrackBar3.Value = 5
        '
        'TrackBar2
        '
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(137, 130)
        Me.TrackBar2.Maximum = 6
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(117, 45)
        Me.TrackBar2.TabIndex = 19
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(20, 130)
        Me.TrackBar1.Maximum = 2
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(88, 45)
        Me.TrackBar1.TabIndex = 15
        Me.TrackBar1.Value = 1
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Image = CType(resources.GetObject("Command1.Image"), System.Drawing.Image)
        Me.Command1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command1.Location = New System.Drawing.Point(434, 176)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(73, 59)
        Me.Command1.TabIndex = 16
        Me.Command1.Text = "OK"
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command1.UseVisualStyleBackColor = False
        '
        'ImOutil1
        '
        Me.ImOutil1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImOutil1.Image = CType(resources.GetObject("ImOutil1.Image"), System.Drawing.Image)
        Me.ImOutil1.Location = New System.Drawing.Point(12, 3)
        Me.ImOutil1.Name = "ImOutil1"
        Me.ImOutil1.Size = New System.Drawing.Size(96, 88)
        Me.ImOutil1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImOutil1.TabIndex = 17
        Me.ImOutil1.TabStop = False
        Me.ImOutil1.Visible = False
        '
        'Imoutil2
        '
        Me.Imoutil2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imoutil2.Image = CType(resources.GetObject("Imoutil2.Image"), System.Drawing.Image)
        Me.Imoutil2.Location = New System.Drawing.Point(12, 3)
        Me.Imoutil2.Name = "Imoutil2"
        Me.Imoutil2.Size = New System.Drawing.Size(96, 88)
        Me.Imoutil2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Imoutil2.TabIndex = 18
        Me.Imoutil2.TabStop = False
        Me.Imoutil2.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(154, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 15)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Vitesse de coupe"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(305, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 15)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = " (mm)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(423, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "(mm par tour)"
        '
        'Cond_de_coupe1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 236)
        Me.Controls.Add(Me.Ivitesse)
        Me.Controls.Add(Me.Iprof)
        Me.Controls.Add(Me.IAvance)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TrackBar4)
        Me.Controls.Add(Me.TrackBar3)
        Me.Controls.Add(Me.TrackBar2)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.ImOutil1)
        Me.Controls.Add(Me.Imoutil2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Cond_de_coupe1"
        Me.Text = "Paramétrage des conditions de coupe"
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImOutil1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imoutil2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Ivitesse As System.Windows.Forms.TextBox
    Friend WithEvents Iprof As System.Windows.Forms.TextBox
    Friend WithEvents IAvance As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents ImOutil1 As System.Windows.Forms.PictureBox
    Public WithEvents Imoutil2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
