<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class affiche_matrice
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Grille = New System.Windows.Forms.DataGridView()
        CType(Me.Grille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grille
        '
        Me.Grille.AllowUserToAddRows = False
        Me.Grille.AllowUserToDeleteRows = False
        Me.Grille.ReadOnly = True
        Me.Grille.RowHeadersWidth = 70
        Me.Grille.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grille.Name = "Grille"
        '
        'affiche_matrice
        '
        Me.ClientSize = New System.Drawing.Size(820, 290)
        Me.Controls.Add(Me.Grille)
        Me.Name = "affiche_matrice"
        Me.Text = "Matrice de pilotage"
        CType(Me.Grille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Grille As System.Windows.Forms.DataGridView
End Class
