Namespace My.Resources

    ''' <summary>
    ''' The project's resources, from My Project/Resources.resx. navaserv is a blank placeholder
    ''' image (src/Resources/navaserv.png): the art is missing.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZenvoNor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property navaserv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("navaserv"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
