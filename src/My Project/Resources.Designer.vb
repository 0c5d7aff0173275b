Namespace My.Resources

    ''' <summary>
    ''' The program's images (My Project\Resources.resx).
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("Tavit64.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user5_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("user5_16x16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cmdOk_Image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cmdOk_Image"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xls_24X24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("xls_24X24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SaveImg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SaveImg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Calener() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Calener"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eraserSmall() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eraserSmall"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XImage"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy_20_20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy_20_20"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
