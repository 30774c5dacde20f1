Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the pictures in Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SBP.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Arrrow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Arrrow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
