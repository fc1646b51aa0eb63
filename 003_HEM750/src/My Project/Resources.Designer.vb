Namespace My.Resources

    ''' <summary>The images in Resources.resx, by the names the pages use.</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("HEM750.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property


        Friend ReadOnly Property 曲线() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("曲线", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RedBtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RedBtn", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RedBtn_Down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RedBtn_Down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroD", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroDD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroDD", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroDD_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroDD_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroD_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroD_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroU() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroU", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroUU() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroUU", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroUU_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroUU_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ThroU_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ThroU_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _stop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_stop", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _stop_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_stop_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property [open]() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property open_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logic2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logic2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 闭锁() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("闭锁", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED_Gray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED_Gray", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gray_ULight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gray_ULight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_合() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_合", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_断", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 急停_合() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("急停_合", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 急停_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("急停_断", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
