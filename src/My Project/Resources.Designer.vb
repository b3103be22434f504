Namespace My.Resources

    ''' <summary>
    ''' The project's own resources, read from ObdeTro.Resources.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' The resource manager for ObdeTro.Resources, made on first use.
        ''' </summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ObdeTro.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The picture beside the Cloud choices.
        ''' </summary>
        Friend ReadOnly Property ADPCcloud() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ADPCcloud"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
