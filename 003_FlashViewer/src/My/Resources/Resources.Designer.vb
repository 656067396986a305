Namespace My.Resources

    '''<summary>
    '''  The images flash/Form1 reads; they share the "flash.Resources" file with ResourceHelper.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("flash.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property button_refresh_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_refresh_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_refresh_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_refresh_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_refresh_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_refresh_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property down_lan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("down_lan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property down_lan_l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("down_lan_l", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property down_lan_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("down_lan_r", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_exit_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_exit_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_exit_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_exit_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_exit_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_exit_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_lan_f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_lan_f", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_line() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_line", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_min_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_min_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_min_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_min_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_min_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_min_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_topmost_f_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_topmost_f_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_topmost_f_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_topmost_f_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_topmost_f_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_topmost_f_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_topmost_t_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_topmost_t_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_topmost_t_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_topmost_t_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top_topmost_t_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("top_topmost_t_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
