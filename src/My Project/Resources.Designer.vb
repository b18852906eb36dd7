Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DesktopSecretary.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Mouse() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mouse"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property None() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("None"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pencil() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pencil"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
