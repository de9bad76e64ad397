Namespace My.Resources

    '图片资源（Resources.resx）
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("HGM8100.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property 开关_合() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_合"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_断"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ULight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ULight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 急停_合() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("急停_合"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 急停_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("急停_断"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 曲线() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("曲线"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logic2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logic2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logic0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logic0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SamllMain1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SamllMain1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Read() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Read"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property frmMain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("frmMain"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
