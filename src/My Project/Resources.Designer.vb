Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the project's resources.
    '''</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this module.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SMR.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property banner() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("banner"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
