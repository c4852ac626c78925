Namespace My.Resources

    ''' <summary>The strongly typed resources of My Project\Resources.resx (blank placeholder images).</summary>
    Friend Module Resources

        Private resourceMan As System.Resources.ResourceManager

        Friend Property Culture As System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New System.Resources.ResourceManager("TelreDor.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property save_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_16x16", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_32x32", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_16x16", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_32x32", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_16x162() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_16x162", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_32x322() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_32x322", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chartsshowlegend_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chartsshowlegend_16x16", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chartsshowlegend_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chartsshowlegend_32x32", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property convert_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("convert_16x16", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property convert_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("convert_32x32", Culture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filter_16x16", Culture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
