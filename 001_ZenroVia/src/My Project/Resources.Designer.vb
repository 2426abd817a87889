Namespace My.Resources

    ''' <summary>
    ''' The project's strongly typed resources (My Project/Resources.resx).
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZenroVia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Warning1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Warning1"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
