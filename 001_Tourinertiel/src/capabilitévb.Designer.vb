<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class capabilitévb
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Choix_cote = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Choix_cote
        '
        Me.Choix_cote.Dock = System.Windows.Forms.DockStyle.Top
        Me.Choix_cote.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Choix_cote.Name = "Choix_cote"
        '
        'capabilitévb
        '
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.Choix_cote)
        Me.Name = "capabilitévb"
        Me.Text = "Capabilités des pièces produites"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Choix_cote As System.Windows.Forms.ComboBox
End Class
