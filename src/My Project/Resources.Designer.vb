Namespace My.Resources
    ' The strongly typed access to Resources.resx.
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("소녀전선.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property I1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("I1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("I2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property report() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("report"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
