Namespace My.Resources

    'The project's own resources, from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("JackPot.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property game_bonus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("game_bonus"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
