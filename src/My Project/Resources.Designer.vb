Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ARGUMENT() As String
            Get
                Return ResourceManager.GetString("ARGUMENT")
            End Get
        End Property

        Friend ReadOnly Property PICKER_NAMESPACE() As String
            Get
                Return ResourceManager.GetString("PICKER_NAMESPACE")
            End Get
        End Property

        Friend ReadOnly Property PICKER_TYPE_NAME() As String
            Get
                Return ResourceManager.GetString("PICKER_TYPE_NAME")
            End Get
        End Property
    End Module
End Namespace
