Namespace My.Resources
    ' 程序图片资源 (Resources.resx)
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NorleNix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DataContainer_MoveFirstHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataContainer_MoveFirstHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataContainer_MoveLastHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataContainer_MoveLastHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataContainer_MoveNextHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataContainer_MoveNextHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DataContainer_MovePreviousHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DataContainer_MovePreviousHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_Ulight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HGM715() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HGM715"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED暗() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED暗"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NEW0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NEW0"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property norlenixEn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("norlenixEn"), System.Drawing.Bitmap)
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

        Friend ReadOnly Property 通讯故障() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("通讯故障"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 通讯正常() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("通讯正常"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 通讯连接() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("通讯连接"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
