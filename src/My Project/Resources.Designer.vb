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

        Friend ReadOnly Property NAMESPACE_ATTRIBUTE() As String
            Get
                Return ResourceManager.GetString("NAMESPACE_ATTRIBUTE")
            End Get
        End Property

        Friend ReadOnly Property TABLE_TYPE_NAME_ATTRIBUTE() As String
            Get
                Return ResourceManager.GetString("TABLE_TYPE_NAME_ATTRIBUTE")
            End Get
        End Property
    End Module
End Namespace
