Option Strict On
Option Explicit On

Namespace My.Resources

    'The program's pictures; the art is missing, so each one is the blank placeholder Resources\blank.png.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("搞机工具箱.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property android() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("android", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cellphone_screenshot() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cellphone_screenshot", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property check() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("check", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property checkbox_blank_circle_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("checkbox_blank_circle_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clipboard_text_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clipboard_text_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cog() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cog", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coolapk21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("coolapk21", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property crop_square() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("crop_square", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property database_lock_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("database_lock_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eraser() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eraser", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eye_off_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eye_off_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eye_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eye_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flash", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_arrow_right_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_arrow_right_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gesture_tap_button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gesture_tap_button", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property inbox_arrow_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("inbox_arrow_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property information_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("information_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property keyboard_variant() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("keyboard_variant", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lock_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lock_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property open_in_new() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open_in_new", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property package_variant() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("package_variant", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property play() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("play", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property power() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("power", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property qqchat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("qqchat", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property restore() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("restore", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property script_text_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("script_text_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_circle_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_circle_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property swap_horizontal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("swap_horizontal", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property swap_vertical() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("swap_vertical", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trash_can_outline() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("trash_can_outline", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property triangle_outline2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("triangle_outline2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tv_UpPhoto__auto_scale__Level0__32x32_() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tv_UpPhoto__auto_scale__Level0__32x32_", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property volume_minus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volume_minus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property volume_off() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volume_off", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property volume_plus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("volume_plus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property web() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("web", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wifi_strength_3_alert() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wifi_strength_3_alert", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
