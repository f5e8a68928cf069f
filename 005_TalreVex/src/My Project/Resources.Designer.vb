Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to My Project/Resources.resx. The art is not in the checkout: Bain returns Nothing
    ''' (default icon) until it is added to the .resx under the same key.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TalreVex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>Icon of the capability window (Fen_simulation_capabilité).</summary>
        Friend ReadOnly Property Bain() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Bain", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
