Namespace My.Resources

    'The images of the game, read from Resources.resx; the art in src/Resources is blank placeholders.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("AlriLio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property b1fv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("b1fv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property multiple() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("multiple"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
