Partial Class Aide
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Public WithEvents Quitter As System.Windows.Forms.MenuItem
    Public WithEvents fichier1 As System.Windows.Forms.MenuItem
    Public WithEvents fichier2 As System.Windows.Forms.MenuItem
    Public WithEvents fichier3 As System.Windows.Forms.MenuItem
    Public WithEvents rub As System.Windows.Forms.MenuItem
    Public MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Texte As System.Windows.Forms.RichTextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aide))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.Quitter = New System.Windows.Forms.MenuItem()
        Me.rub = New System.Windows.Forms.MenuItem()
        Me.fichier1 = New System.Windows.Forms.MenuItem()
        Me.fichier2 = New System.Windows.Forms.MenuItem()
        Me.fichier3 = New System.Windows.Forms.MenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Texte = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Quitter, Me.rub})
        '
        'Quitter
        '
        Me.Quitter.Index = 0
        Me.Quitter.Text = "Quitter"
        '
        'rub
        '
        Me.rub.Index = 1
        Me.rub.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.fichier1, Me.fichier2, Me.fichier3})
        Me.rub.Text = "Rubrique"
        '
        'fichier1
        '
        Me.fichier1.Index = 0
        Me.fichier1.Text = "Présentation générale"
        '
        'fichier2
        '
        Me.fichier2.Index = 1
        Me.fichier2.Text = "Description de l'installation"
        '
        'fichier3
        '
        Me.fichier3.Index = 2
        Me.fichier3.Text = "Votre mission"
        '
        'Texte
        '
        Me.Texte.Location = New System.Drawing.Point(4, 7)
        Me.Texte.Name = "Texte"
        Me.Texte.Size = New System.Drawing.Size(602, 396)
        Me.Texte.TabIndex = 0
        Me.Texte.Text = "RichTextBox1"
        '
        'Aide
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(610, 407)
        Me.Controls.Add(Me.Texte)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(16, 41)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "Aide"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Description de BRIRENEX Suite MSP - Tour à CN"
        Me.ResumeLayout(False)

    End Sub
#End Region
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As Aide
    Private Shared m_InitializingDefInstance As Boolean
    'This class contains the methods and properties to support the Def Instance property for Upgrade
    Public Shared Property DefInstance() As Aide
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Aide()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Aide)
            m_vb6FormDefInstance = Value

        End Set
    End Property
#End Region

End Class
