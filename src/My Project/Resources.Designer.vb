Namespace My.Resources
    ''' <summary>
    ''' Strongly typed access to the images in Resources.resx.
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Obvivo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property pdf() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pdf"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nopdf() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nopdf"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
