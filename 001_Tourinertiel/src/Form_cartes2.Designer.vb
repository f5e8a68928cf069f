<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_cartes2
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Choix_cote = New System.Windows.Forms.ComboBox()
        Me.Carte = New carte_inertielle.cart_inertielle()
        Me.SuspendLayout()
        '
        'Choix_cote
        '
        Me.Choix_cote.Dock = System.Windows.Forms.DockStyle.Top
        Me.Choix_cote.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Choix_cote.Name = "Choix_cote"
        '
        'Carte
        '
        Me.Carte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Carte.Name = "Carte"
        '
        'Form_cartes2
        '
        Me.ClientSize = New System.Drawing.Size(900, 700)
        Me.Controls.Add(Me.Carte)
        Me.Controls.Add(Me.Choix_cote)
        Me.Name = "Form_cartes2"
        Me.Text = "Cartes de contrôle"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Choix_cote As System.Windows.Forms.ComboBox
    Friend WithEvents Carte As carte_inertielle.cart_inertielle
End Class
