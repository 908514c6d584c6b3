Namespace My.Resources
    Friend Module Resources
        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("btEpochTimeConversion.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property pi() As System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("pi"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
