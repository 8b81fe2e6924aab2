Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Telmeren.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property yuvarlak() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yuvarlak"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dolu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dolu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kare() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kare"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dikdörtgen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dikdörtgen"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property altıgen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("altıgen"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
