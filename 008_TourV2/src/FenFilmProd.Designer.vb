<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenFilmProd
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Film_production1 = New film_production.film_production()
        Me.PanelBas = New System.Windows.Forms.Panel()
        Me.OptionDiam = New System.Windows.Forms.RadioButton()
        Me.OptionLong = New System.Windows.Forms.RadioButton()
        Me.OptionCirc = New System.Windows.Forms.RadioButton()
        Me.OK = New System.Windows.Forms.Button()
        Me.PanelBas.SuspendLayout()
        Me.SuspendLayout()
        '
        'Film_production1
        '
        Me.Film_production1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Film_production1.Location = New System.Drawing.Point(0, 0)
        Me.Film_production1.Name = "Film_production1"
        Me.Film_production1.Size = New System.Drawing.Size(900, 450)
        Me.Film_production1.TabIndex = 0
        '
        'PanelBas
        '
        Me.PanelBas.Controls.Add(Me.OptionDiam)
        Me.PanelBas.Controls.Add(Me.OptionLong)
        Me.PanelBas.Controls.Add(Me.OptionCirc)
        Me.PanelBas.Controls.Add(Me.OK)
        Me.PanelBas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBas.Location = New System.Drawing.Point(0, 450)
        Me.PanelBas.Name = "PanelBas"
        Me.PanelBas.Size = New System.Drawing.Size(900, 50)
        Me.PanelBas.TabIndex = 1
        '
        'OptionDiam
        '
        Me.OptionDiam.Checked = True
        Me.OptionDiam.Location = New System.Drawing.Point(16, 14)
        Me.OptionDiam.Name = "OptionDiam"
        Me.OptionDiam.Size = New System.Drawing.Size(121, 22)
        Me.OptionDiam.TabIndex = 0
        Me.OptionDiam.TabStop = True
        Me.OptionDiam.Text = "Diamètre"
        '
        'OptionLong
        '
        Me.OptionLong.Location = New System.Drawing.Point(143, 14)
        Me.OptionLong.Name = "OptionLong"
        Me.OptionLong.Size = New System.Drawing.Size(113, 22)
        Me.OptionLong.TabIndex = 1
        Me.OptionLong.Text = "Longueur"
        '
        'OptionCirc
        '
        Me.OptionCirc.Location = New System.Drawing.Point(262, 14)
        Me.OptionCirc.Name = "OptionCirc"
        Me.OptionCirc.Size = New System.Drawing.Size(121, 22)
        Me.OptionCirc.TabIndex = 2
        Me.OptionCirc.Text = "Concentricité"
        '
        'OK
        '
        Me.OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK.Location = New System.Drawing.Point(812, 10)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 30)
        Me.OK.TabIndex = 3
        Me.OK.Text = "Quitter"
        Me.OK.UseVisualStyleBackColor = True
        '
        'FenFilmProd
        '
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.Film_production1)
        Me.Controls.Add(Me.PanelBas)
        Me.Name = "FenFilmProd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Film de la production"
        Me.PanelBas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Film_production1 As film_production.film_production
    Friend WithEvents PanelBas As Panel
    Friend WithEvents OptionDiam As RadioButton
    Friend WithEvents OptionLong As RadioButton
    Friend WithEvents OptionCirc As RadioButton
    Friend WithEvents OK As Button
End Class
