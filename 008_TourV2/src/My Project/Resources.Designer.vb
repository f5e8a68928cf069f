Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to My Project/Resources.resx. The art is not in the checkout: each property returns
    ''' Nothing (blank image or default icon) until it is added to the .resx under the same key.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TourV2.Resources", GetType(Resources).Assembly)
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

        ''' <summary>Handle of the clock switch (FenParametrageSimulateur).</summary>
        Friend ReadOnly Property handle() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("handle", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Icon of the statistics windows.</summary>
        Friend ReadOnly Property tour() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("tour", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property

        ''' <summary>Animation of the lathe; the code also reads it by its key "Tour Gif".</summary>
        Friend ReadOnly Property Tour_Gif() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tour Gif", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
