' Strongly typed access to the images in Resources.resx, in the form that the resource designer writes.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("VALRARA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property pause() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pause", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property [resume]() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("resume", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coildim1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("coildim1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CyvaLorlimited_logoS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CyvaLorlimited_logoS", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rightarrow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rightarrow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property leftarrow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("leftarrow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property padlock1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("padlock1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
