Namespace App.Launcher

    ''' <summary>
    ''' The program's one application object and its forms, where the My module usually gives them.
    ''' </summary>
    Friend Module ApplicationLauncher

        Private ReadOnly m_Application As New MainApplication

        Friend ReadOnly Property Application() As MainApplication
            Get
                Return m_Application
            End Get
        End Property

        Friend ReadOnly Property Forms() As My.MyProject.MyForms
            Get
                Return My.MyProject.Forms
            End Get
        End Property

    End Module

End Namespace
