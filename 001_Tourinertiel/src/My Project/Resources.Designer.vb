Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to My Project/Resources.resx. The art is not in the checkout: each image returns
    ''' Nothing (blank) until it is added to the .resx under the same key. "cartes.gif", read by key (Mesure_inert2),
    ''' holds a plain placeholder picture (My Project/cartes.gif).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Tour_inertiel.Resources", GetType(Resources).Assembly)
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

        ''' <summary>Animation of the lathe (main window).</summary>
        Friend ReadOnly Property Tour_GIF() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tour_GIF", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Picture of the correctionT² button (Mesure_inert2).</summary>
        Friend ReadOnly Property T2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("T2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Picture of the "Réglage le plus probable" button (Mesure_inert2).</summary>
        Friend ReadOnly Property réglagelpp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("réglagelpp", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
