<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APropos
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me._Line1_0 = New System.Windows.Forms.Label()
        Me.lblDisclaimer = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(366, 32)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "SUITE BRIRENEX MSP Tour"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(12, 45)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(366, 18)
        Me.lblVersion.TabIndex = 1
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(12, 70)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(366, 48)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Simulation d'un tour à commande numérique : production, mesures, cartes de contrôle, capabilité du procédé et du moyen de mesure"
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.Color.Gray
        Me._Line1_0.Location = New System.Drawing.Point(12, 126)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(366, 1)
        Me._Line1_0.TabIndex = 3
        '
        'lblDisclaimer
        '
        Me.lblDisclaimer.Location = New System.Drawing.Point(12, 136)
        Me.lblDisclaimer.Name = "lblDisclaimer"
        Me.lblDisclaimer.Size = New System.Drawing.Size(366, 20)
        Me.lblDisclaimer.TabIndex = 4
        Me.lblDisclaimer.Text = "Développement : Jean DUPONT"
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(303, 164)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 28)
        Me.OK.TabIndex = 5
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'APropos
        '
        Me.AcceptButton = Me.OK
        Me.ClientSize = New System.Drawing.Size(390, 204)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me.lblDisclaimer)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "APropos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A Propos de BRIRENEX Tour"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Label
    Friend WithEvents lblVersion As Label
    Friend WithEvents lblDescription As Label
    Friend WithEvents _Line1_0 As Label
    Friend WithEvents lblDisclaimer As Label
    Friend WithEvents OK As Button
End Class
