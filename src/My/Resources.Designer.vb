Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ViKing_1._00.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property splashbackground() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splashbackground"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property symbollogoicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("symbollogoicon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
