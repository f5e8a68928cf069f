<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cart_inertielle
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cart_Moy = New System.Windows.Forms.PictureBox()
        Me.Titre = New System.Windows.Forms.Label()
        Me.Carte_inert = New System.Windows.Forms.PictureBox()
        Me.Cart_sigma = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Cart_Moy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carte_inert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cart_sigma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cart_Moy, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Titre, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Carte_inert, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Cart_sigma, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(754, 471)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cart_Moy
        '
        Me.Cart_Moy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cart_Moy.Location = New System.Drawing.Point(3, 175)
        Me.Cart_Moy.Name = "Cart_Moy"
        Me.Cart_Moy.Size = New System.Drawing.Size(748, 141)
        Me.Cart_Moy.TabIndex = 1
        Me.Cart_Moy.TabStop = False
        '
        'Titre
        '
        Me.Titre.AutoSize = True
        Me.Titre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre.Location = New System.Drawing.Point(3, 0)
        Me.Titre.Name = "Titre"
        Me.Titre.Size = New System.Drawing.Size(748, 25)
        Me.Titre.TabIndex = 3
        Me.Titre.Text = "Carte de contrôle"
        Me.Titre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Carte_inert
        '
        Me.Carte_inert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Carte_inert.Location = New System.Drawing.Point(3, 28)
        Me.Carte_inert.Name = "Carte_inert"
        Me.Carte_inert.Size = New System.Drawing.Size(748, 141)
        Me.Carte_inert.TabIndex = 0
        Me.Carte_inert.TabStop = False
        '
        'Cart_sigma
        '
        Me.Cart_sigma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cart_sigma.Location = New System.Drawing.Point(3, 322)
        Me.Cart_sigma.Name = "Cart_sigma"
        Me.Cart_sigma.Size = New System.Drawing.Size(748, 146)
        Me.Cart_sigma.TabIndex = 2
        Me.Cart_sigma.TabStop = False
        '
        'cart_inertielle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "cart_inertielle"
        Me.Size = New System.Drawing.Size(754, 471)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Cart_Moy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carte_inert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cart_sigma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Carte_inert As PictureBox
    Friend WithEvents Cart_Moy As PictureBox
    Friend WithEvents Cart_sigma As PictureBox
    Friend WithEvents Titre As Label
End Class
