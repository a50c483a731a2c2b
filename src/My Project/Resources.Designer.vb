Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the project's own resources in My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' The ResourceManager that this module reads from.
        ''' </summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("PowersOf2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The picture shown at the top of the form.
        ''' </summary>
        Friend ReadOnly Property powersOf2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("powersOf2"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
