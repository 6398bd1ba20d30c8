Namespace My.Resources

    ''' <summary>
    ''' The images that frmWatch's designer names, looked up in Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MGC100.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property L1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_Ulight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lx4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lx4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lx2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lx2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("c1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lx3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lx3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lx1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lx1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_断"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
