<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Gamme_de_Fabrication
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gamme_de_Fabrication))
        Me.Image_gamme = New System.Windows.Forms.PictureBox()
        CType(Me.Image_gamme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image_gamme
        '
        Me.Image_gamme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Image_gamme.Image = CType(resources.GetObject("Image_gamme.Image"), System.Drawing.Image)
        Me.Image_gamme.Name = "Image_gamme"
        Me.Image_gamme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Gamme_de_Fabrication
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Image_gamme)
        Me.Name = "Gamme_de_Fabrication"
        Me.Text = "Gamme de fabrication"
        CType(Me.Image_gamme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Image_gamme As System.Windows.Forms.PictureBox
End Class
