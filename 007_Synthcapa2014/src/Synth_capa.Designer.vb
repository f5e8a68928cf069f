<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Synth_capa
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Synth_capa))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_parametres = New System.Windows.Forms.Label()
        Me.Button_transform = New System.Windows.Forms.Button()
        Me.RadioButtonRayleigt = New System.Windows.Forms.RadioButton()
        Me.RadioButtonForme = New System.Windows.Forms.RadioButton()
        Me.RadioButton5_Kernel = New System.Windows.Forms.RadioButton()
        Me.RadioButton_log3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3_Weibull3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Weibull2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_gauss = New System.Windows.Forms.RadioButton()
        Me.chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ToggleSwitch1 = New JCS.ToggleSwitch()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 332.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.chart1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToggleSwitch1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(790, 595)
        Me.TableLayoutPanel1.TabIndex = 9
        '
        'Panel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.Label_parametres)
        Me.Panel1.Controls.Add(Me.Button_transform)
        Me.Panel1.Controls.Add(Me.RadioButtonRayleigt)
        Me.Panel1.Controls.Add(Me.RadioButtonForme)
        Me.Panel1.Controls.Add(Me.RadioButton5_Kernel)
        Me.Panel1.Controls.Add(Me.RadioButton_log3)
        Me.Panel1.Controls.Add(Me.RadioButton3_Weibull3)
        Me.Panel1.Controls.Add(Me.RadioButton2_Weibull2)
        Me.Panel1.Controls.Add(Me.RadioButton1_gauss)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 567)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 25)
        Me.Panel1.TabIndex = 10
        '
        'Label_parametres
        '
        Me.Label_parametres.AutoSize = True
        Me.Label_parametres.Location = New System.Drawing.Point(594, 7)
        Me.Label_parametres.Name = "Label_parametres"
        Me.Label_parametres.Size = New System.Drawing.Size(19, 13)
        Me.Label_parametres.TabIndex = 8
        Me.Label_parametres.Text = "    "
        '
        'Button_transform
        '
        Me.Button_transform.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_transform.BackgroundImage = CType(resources.GetObject("Button_transform.BackgroundImage"), System.Drawing.Image)
        Me.Button_transform.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_transform.Location = New System.Drawing.Point(633, 2)
        Me.Button_transform.Name = "Button_transform"
        Me.Button_transform.Size = New System.Drawing.Size(151, 23)
        Me.Button_transform.TabIndex = 7
        Me.Button_transform.Text = "Other transformations "
        Me.Button_transform.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_transform.UseVisualStyleBackColor = True
        '
        'RadioButtonRayleigt
        '
        Me.RadioButtonRayleigt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonRayleigt.AutoSize = True
        Me.RadioButtonRayleigt.Location = New System.Drawing.Point(501, 5)
        Me.RadioButtonRayleigt.Name = "RadioButtonRayleigt"
        Me.RadioButtonRayleigt.Size = New System.Drawing.Size(66, 17)
        Me.RadioButtonRayleigt.TabIndex = 6
        Me.RadioButtonRayleigt.TabStop = True
        Me.RadioButtonRayleigt.Text = "Rayleigh"
        Me.RadioButtonRayleigt.UseVisualStyleBackColor = True
        '
        'RadioButtonForme
        '
        Me.RadioButtonForme.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButtonForme.AutoSize = True
        Me.RadioButtonForme.Location = New System.Drawing.Point(401, 5)
        Me.RadioButtonForme.Name = "RadioButtonForme"
        Me.RadioButtonForme.Size = New System.Drawing.Size(93, 17)
        Me.RadioButtonForme.TabIndex = 5
        Me.RadioButtonForme.TabStop = True
        Me.RadioButtonForme.Text = "Folded Normal"
        Me.RadioButtonForme.UseVisualStyleBackColor = True
        '
        'RadioButton5_Kernel
        '
        Me.RadioButton5_Kernel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton5_Kernel.AutoSize = True
        Me.RadioButton5_Kernel.Location = New System.Drawing.Point(69, 5)
        Me.RadioButton5_Kernel.Name = "RadioButton5_Kernel"
        Me.RadioButton5_Kernel.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton5_Kernel.TabIndex = 4
        Me.RadioButton5_Kernel.TabStop = True
        Me.RadioButton5_Kernel.Text = "Kernel"
        Me.RadioButton5_Kernel.UseVisualStyleBackColor = True
        '
        'RadioButton_log3
        '
        Me.RadioButton_log3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton_log3.AutoSize = True
        Me.RadioButton_log3.Location = New System.Drawing.Point(303, 5)
        Me.RadioButton_log3.Name = "RadioButton_log3"
        Me.RadioButton_log3.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton_log3.TabIndex = 3
        Me.RadioButton_log3.TabStop = True
        Me.RadioButton_log3.Text = "3 P logNormal"
        Me.RadioButton_log3.UseVisualStyleBackColor = True
        '
        'RadioButton3_Weibull3
        '
        Me.RadioButton3_Weibull3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton3_Weibull3.AutoSize = True
        Me.RadioButton3_Weibull3.Location = New System.Drawing.Point(217, 5)
        Me.RadioButton3_Weibull3.Name = "RadioButton3_Weibull3"
        Me.RadioButton3_Weibull3.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton3_Weibull3.TabIndex = 2
        Me.RadioButton3_Weibull3.TabStop = True
        Me.RadioButton3_Weibull3.Text = "3 P Weibull"
        Me.RadioButton3_Weibull3.UseVisualStyleBackColor = True
        '
        'RadioButton2_Weibull2
        '
        Me.RadioButton2_Weibull2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton2_Weibull2.AutoSize = True
        Me.RadioButton2_Weibull2.Location = New System.Drawing.Point(131, 5)
        Me.RadioButton2_Weibull2.Name = "RadioButton2_Weibull2"
        Me.RadioButton2_Weibull2.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton2_Weibull2.TabIndex = 1
        Me.RadioButton2_Weibull2.TabStop = True
        Me.RadioButton2_Weibull2.Tag = "res"
        Me.RadioButton2_Weibull2.Text = "2 P Weibull"
        Me.RadioButton2_Weibull2.UseVisualStyleBackColor = True
        '
        'RadioButton1_gauss
        '
        Me.RadioButton1_gauss.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1_gauss.AutoSize = True
        Me.RadioButton1_gauss.Location = New System.Drawing.Point(4, 5)
        Me.RadioButton1_gauss.Name = "RadioButton1_gauss"
        Me.RadioButton1_gauss.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton1_gauss.TabIndex = 0
        Me.RadioButton1_gauss.TabStop = True
        Me.RadioButton1_gauss.Text = "Normal"
        Me.RadioButton1_gauss.UseVisualStyleBackColor = True
        '
        'chart1
        '
        Me.chart1.BackSecondaryColor = System.Drawing.Color.White
        Me.chart1.BorderlineWidth = 0
        ChartArea1.AxisX.LabelAutoFitStyle = CType((((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.StaggeredLabels) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.LabelsAngleStep30) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelAutoFitStyle = CType((((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.StaggeredLabels) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.LabelsAngleStep30) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.Title = "Y Variable"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.BackColor = System.Drawing.Color.Gainsboro
        ChartArea1.Name = "ChartArea1"
        Me.chart1.ChartAreas.Add(ChartArea1)
        Me.chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.AutoFitMinFontSize = 5
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Enabled = False
        Legend1.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Bold)
        Legend1.InterlacedRows = True
        Legend1.IsDockedInsideChartArea = False
        Legend1.IsTextAutoFit = False
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend1.MaximumAutoSize = 10.0!
        Legend1.Name = "legend1"
        Legend1.Position.Auto = False
        Legend1.Position.Height = 8.118644!
        Legend1.Position.Width = 22.2338!
        Legend1.Position.X = 16.0!
        Legend1.Position.Y = 87.0!
        Legend1.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Me.chart1.Legends.Add(Legend1)
        Me.chart1.Location = New System.Drawing.Point(3, 3)
        Me.chart1.Name = "chart1"
        Me.TableLayoutPanel1.SetRowSpan(Me.chart1, 2)
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(10, Byte), Integer))
        Series1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.IsVisibleInLegend = False
        Series1.Legend = "legend1"
        Series1.LegendText = "Droite de régression"
        Series1.Name = "Result"
        Series1.ShadowOffset = 1
        Series2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(240, Byte), Integer))
        Series2.CustomProperties = "LabelStyle=Bottom"
        Series2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series2.IsVisibleInLegend = False
        Series2.Legend = "ChartArea1"
        Series2.LegendText = "Point"
        Series2.MarkerSize = 8
        Series2.Name = "FirstGroup"
        Series2.ShadowOffset = 2
        Series2.YValuesPerPoint = 3
        Me.chart1.Series.Add(Series1)
        Me.chart1.Series.Add(Series2)
        Me.chart1.Size = New System.Drawing.Size(452, 558)
        Me.chart1.TabIndex = 8
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToggleSwitch1.Location = New System.Drawing.Point(460, 2)
        Me.ToggleSwitch1.Margin = New System.Windows.Forms.Padding(2)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.OffFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.OffForeColor = System.Drawing.Color.White
        Me.ToggleSwitch1.OnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.OnForeColor = System.Drawing.Color.White
        Me.ToggleSwitch1.Size = New System.Drawing.Size(328, 15)
        Me.ToggleSwitch1.Style = JCS.ToggleSwitch.ToggleSwitchStyle.Carbon
        Me.ToggleSwitch1.TabIndex = 11
        '
        'Synth_capa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Synth_capa"
        Me.Size = New System.Drawing.Size(790, 595)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadioButton5_Kernel As RadioButton
    Friend WithEvents RadioButton_log3 As RadioButton
    Friend WithEvents RadioButton3_Weibull3 As RadioButton
    Friend WithEvents RadioButton2_Weibull2 As RadioButton
    Friend WithEvents RadioButton1_gauss As RadioButton
    Friend WithEvents RadioButtonForme As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents RadioButtonRayleigt As RadioButton
    Friend WithEvents Button_transform As Button
    Friend WithEvents Label_parametres As Label
    Private WithEvents chart1 As DataVisualization.Charting.Chart
    Friend WithEvents ToggleSwitch1 As JCS.ToggleSwitch
End Class
