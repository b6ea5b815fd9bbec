Imports Microsoft.VisualBasic.ApplicationServices

Namespace App.Launcher

    Friend Class MainApplication
        Inherits WindowsFormsApplicationBase

        <DebuggerStepThrough()>
        Public Sub New()
            MyBase.New(AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            ' The process ends when the main form closes, even if other forms stay open.
            Me.ShutdownStyle = ShutdownMode.AfterMainFormCloses
        End Sub

        <STAThread()>
        Friend Shared Sub Main(ByVal args As String())
            Try
                ' Must run before any window is created, so it comes before the application
                ' starts.
                System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(UseCompatibleTextRendering)
            Finally
            End Try
            ApplicationLauncher.Application.Run(args)
        End Sub

        <DebuggerStepThrough()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = ApplicationLauncher.Forms.MainForm
        End Sub

    End Class

End Namespace
