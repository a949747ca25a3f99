Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the images in Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ucadlogo4_transparent() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ucadlogo4_transparent"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SeriesRLC() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SeriesRLC"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SeriesZ() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SeriesZ"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ParallelRLC() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ParallelRLC"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ParallelZ() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ParallelZ"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
