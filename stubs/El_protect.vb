' Stand-in for the licence library El_protect / CFRCompliance / CFRClient (a licence server client): no server is
' reachable here, so it always refuses the licence and every program stays in its demonstration mode.
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text

Namespace El_protect

    ''' <summary>
    ''' Base of each program's class_Protect: shown while the licence is checked. The check always refuses:
    ''' LicenceRecognized is never called; the program's own licenceMissing is called when it has one.
    ''' </summary>
    Public Class EllipseProtect
        Inherits Form

        Public software As String = ""
        Public licenceName As String = ""
        Public cause As String = ""
        Public expiration_date As String = ""
        Public licenceLocale As Boolean = False
        Public licenceLocaleFast As Boolean = False
        Public daysLeft As Integer = 0
        Public hoursLeft As Integer = 0
        Public licence_left As Integer = -1

        Public Sub New()
            MyBase.New()
            Me.Text = "Licence"
            Me.ShowInTaskbar = False
            Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.Size = New Size(260, 60)
        End Sub

        ''' <summary>Refuses the licence of f (no server): demo state, then f.licenceMissing() if f has it.</summary>
        Public Sub CheckLicence(ByVal f As Form)
            licenceName = ""
            expiration_date = ""
            licenceLocale = False
            licenceLocaleFast = False
            daysLeft = 0
            hoursLeft = 0
            licence_left = -1
            cause = "(serveur de licence absent)"
            If f Is Nothing Then Return
            Dim m As MethodInfo = f.GetType().GetMethod("licenceMissing", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, Type.EmptyTypes, Nothing)
            If m Is Nothing Then Return
            Try
                m.Invoke(f, Nothing)
            Catch ex As TargetInvocationException
                Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            End Try
        End Sub

        ''' <summary>Called by the library when a licence is accepted; this stand-in never calls it.</summary>
        Public Overridable Sub LicenceRecognized()
        End Sub

        ''' <summary>No licence is ever installed here: nothing to remove.</summary>
        Public Sub DesinstallLicence()
        End Sub

        ''' <summary>No server to save the credentials for: nothing is kept.</summary>
        Public Shared Sub SaveLocalUserAuths(ByVal user As String, ByVal encPwd As String, ByVal url As String)
        End Sub

        Public Class Crypt
            ''' <summary>One-way digest (SHA-256, Base64) of the text; "" for Nothing.</summary>
            Public Shared Function EncryptString(ByVal s As String) As String
                If s Is Nothing Then Return ""
                Using h As SHA256 = SHA256.Create()
                    Return Convert.ToBase64String(h.ComputeHash(Encoding.UTF8.GetBytes(s)))
                End Using
            End Function
        End Class
    End Class

    ''' <summary>Asks for a licence: here it can only tell that there is no licence server.</summary>
    Public Class askLicence
        Inherits Form

        Private ReadOnly protect As EllipseProtect
        Private ReadOnly langue As New ComboBox()

        Public Sub New(ByVal p As EllipseProtect, ByVal owner As Form)
            MyBase.New()
            protect = p
            Me.Owner = owner
            Me.Text = "Licence"
            Me.StartPosition = FormStartPosition.CenterParent
            Me.Size = New Size(360, 140)
            Dim lbl As New Label()
            lbl.Dock = DockStyle.Fill
            lbl.Text = "Serveur de licence absent : version de démonstration."
            langue.Dock = DockStyle.Top
            langue.DropDownStyle = ComboBoxStyle.DropDownList
            langue.Items.AddRange(New Object() {"Français", "English"})
            langue.SelectedIndex = 0
            Dim ok As New Button()
            ok.Text = "OK"
            ok.Dock = DockStyle.Bottom
            ok.DialogResult = DialogResult.OK
            Me.Controls.Add(lbl)
            Me.Controls.Add(langue)
            Me.Controls.Add(ok)
            Me.AcceptButton = ok
        End Sub

        Public Sub Hide_langage()
            langue.Visible = False
        End Sub
    End Class

End Namespace

Namespace CFRCompliance

    ''' <summary>Keeps the licence settings of the session (in memory).</summary>
    Public NotInheritable Class LoggedWatcher
        Private Shared ReadOnly _instance As New LoggedWatcher()
        Private settings As New Dictionary(Of String, String)()

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As LoggedWatcher
            Get
                Return _instance
            End Get
        End Property

        Public Function GetLicenceSettings() As Dictionary(Of String, String)
            Return New Dictionary(Of String, String)(settings)
        End Function

        Public Sub SetLicenceSettings(ByVal d As Dictionary(Of String, String))
            settings = If(d Is Nothing, New Dictionary(Of String, String)(), New Dictionary(Of String, String)(d))
        End Sub
    End Class

End Namespace

Namespace CFRClient

    ''' <summary>The programs only import this namespace; nothing in it is used.</summary>
    Public NotInheritable Class ClientLicence
        Private Sub New()
        End Sub
    End Class

End Namespace
