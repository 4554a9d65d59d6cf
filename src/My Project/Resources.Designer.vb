Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the images in Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Quiz.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property banner() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("banner"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Banner3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Banner3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BannerLow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BannerLow"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property testTime() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("testTime"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
