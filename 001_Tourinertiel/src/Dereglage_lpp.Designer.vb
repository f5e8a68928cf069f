<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Dereglage_lpp
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Liste = New System.Windows.Forms.DataGridView()
        Me.Nb_correcteurs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Capabilite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Correcteurs_gardes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Appliquer = New System.Windows.Forms.Button()
        CType(Me.Liste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Liste
        '
        Me.Liste.AllowUserToAddRows = False
        Me.Liste.AllowUserToDeleteRows = False
        Me.Liste.ReadOnly = True
        Me.Liste.RowHeadersVisible = False
        Me.Liste.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Liste.MultiSelect = False
        Me.Liste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nb_correcteurs, Me.Capabilite, Me.Correcteurs_gardes})
        Me.Liste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Liste.Name = "Liste"
        '
        'Nb_correcteurs
        '
        Me.Nb_correcteurs.HeaderText = "Nb correcteurs"
        Me.Nb_correcteurs.Name = "Nb_correcteurs"
        Me.Nb_correcteurs.Width = 90
        '
        'Capabilite
        '
        Me.Capabilite.HeaderText = "Capabilité moyenne"
        Me.Capabilite.Name = "Capabilite"
        Me.Capabilite.Width = 130
        '
        'Correcteurs_gardes
        '
        Me.Correcteurs_gardes.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Correcteurs_gardes.HeaderText = "Correcteurs"
        Me.Correcteurs_gardes.Name = "Correcteurs_gardes"
        '
        'Appliquer
        '
        Me.Appliquer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Appliquer.Name = "Appliquer"
        Me.Appliquer.Text = "Appliquer la configuration choisie"
        '
        'Dereglage_lpp
        '
        Me.ClientSize = New System.Drawing.Size(620, 330)
        Me.Controls.Add(Me.Liste)
        Me.Controls.Add(Me.Appliquer)
        Me.Name = "Dereglage_lpp"
        Me.Text = "Réglage le plus probable"
        CType(Me.Liste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Liste As System.Windows.Forms.DataGridView
    Friend WithEvents Nb_correcteurs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Capabilite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Correcteurs_gardes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Appliquer As System.Windows.Forms.Button
End Class
