Namespace My.Resources

    'Strongly typed access to the images in My Project/Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Any_File_Remover_10__Update_.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property banner() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("banner"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property File_Application() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("File_Application"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property round_red_close_button_5095() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("round_red_close_button_5095"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
