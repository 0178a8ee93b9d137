Namespace My.Resources

    ''' <summary>
    ''' The pictures the form shows, read from Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Modern_Tile_Maker.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property donate() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("donate"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property No() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("No"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SELREFEN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SELREFEN"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
