Namespace My.Resources

    'Immagini del progetto, lette da My Project\Resources.resx
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Anticollisione_Client.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property UWB_ZONE() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UWB_ZONE"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IMG_20200820_095130() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IMG_20200820_095130"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
