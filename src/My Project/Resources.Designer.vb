Namespace My.Resources

    ''' <summary>
    ''' The program's own images, read from Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BZ2GameRangerModSelector.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property saveHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("saveHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clipboard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clipboard"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
