Namespace My.Resources

    'Stark typisierte Ressourcenklasse für die Bilder aus Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("eshot.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property bytehost() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bytehost"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
