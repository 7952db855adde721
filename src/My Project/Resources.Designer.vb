Namespace My.Resources

    'The strongly typed resources of Resources.resx: the splash screen's images and the main window's icon.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As New Global.System.Resources.ResourceManager("RGB_Hex_Calculator.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property Bottom_Left() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Bottom_Left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bottom_Right() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Bottom_Right"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property galnolor_logo_pos() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("galnolor_logo_pos"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RGB2Hex() As System.Drawing.Icon
            Get
                Return CType(resourceMan.GetObject("RGB2Hex"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Top_Left() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Top_Left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Top_Right() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Top_Right"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
