Namespace My.Resources

    'Strongly-typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Fly_Hesap_Makine.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property asdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("asdf"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Screenshot_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Screenshot_1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
