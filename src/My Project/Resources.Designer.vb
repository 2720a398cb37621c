Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("appControler.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property BlackCyrcle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlackCyrcle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Check"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GreenCyrcle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GreenCyrcle"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Phone26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Phone26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Serial26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Serial26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Trial60_60() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Trial60_60"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backspace26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("backspace26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cellphone26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cellphone26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property computer64() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("computer64"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_message26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_message26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property doctor26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("doctor26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("email26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property error48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("error48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gps_device26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gps_device26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property key261() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("key261"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property keys6060() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("keys6060"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loading() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loading"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property name26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("name26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property network48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("network48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property network_cable_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("network_cable_48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new_post26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("new_post26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh26() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh26"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("search_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property topic32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("topic32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property warning_shield32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("warning_shield32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zip_code512() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zip_code512"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
