Namespace My.Resources

    'Clase de recursos fuertemente tipados para buscar cadenas traducidas, etc.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Bitmap1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bitmap1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bomba() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bomba"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
