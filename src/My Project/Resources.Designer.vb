Namespace My.Resources
    Friend Module Resources
        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("FOSC_Updater.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property FlogICON() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("FlogICON"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IMG_0844() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("IMG_0844"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
