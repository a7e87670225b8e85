Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mivovel.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property klein4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("klein4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Titelbild_Vollversion_hintergrund() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Titelbild_Vollversion_hintergrund"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
