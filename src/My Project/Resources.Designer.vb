Namespace My.Resources

    ''' <summary>
    ''' The pictures that the forms' designers read from My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Deflection_Calculator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Def_LoadC1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Def_LoadC1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Def_LoadC2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Def_LoadC2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Def_LoadU1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Def_LoadU1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Def_LoadU2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Def_LoadU2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DC_TN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DC_TN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blk_parkerlogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blk_parkerlogo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property New_Help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New_Help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Symbols_Warning_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Symbols_Warning_icon"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
