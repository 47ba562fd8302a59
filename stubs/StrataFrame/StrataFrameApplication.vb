' Stand-in for the MicroFour.StrataFrame application host: it raises the startup events and runs
' the main form. There is no gateway screen and no login.
Namespace MicroFour.StrataFrame.Application

    Public NotInheritable Class StrataFrameApplication

        Public Shared Event SetDataSources()
        Public Shared Event InitializingApplication(ByVal e As InitializingApplicationEventArgs)
        Public Shared Event ShowLoginAndInitializeForm(ByVal e As ShowLoginAndInitFormEventArgs)
        Public Shared Event ShowGateway(ByVal e As ShowGatewayEventArgs)
        Public Shared Event UnhandledExceptionFound(ByVal e As UnhandledExceptionFoundEventArgs)

        ''' <summary>
        ''' Raises the startup events, then runs the first form of InitializingApplication's Forms as
        ''' the main form until it closes.
        ''' </summary>
        Public Shared Sub RunApplication()
            RaiseEvent SetDataSources()
            Dim init As New InitializingApplicationEventArgs()
            RaiseEvent InitializingApplication(init)
            Dim mainForm As Form = CType(Activator.CreateInstance(init.Forms(0)), Form)
            RaiseEvent ShowLoginAndInitializeForm(New ShowLoginAndInitFormEventArgs())
            RaiseEvent ShowGateway(New ShowGatewayEventArgs())
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf OnThreadException
            System.Windows.Forms.Application.Run(mainForm)
        End Sub

        Private Shared Sub OnThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
            RaiseEvent UnhandledExceptionFound(New UnhandledExceptionFoundEventArgs())
        End Sub

    End Class

    Public Class InitializingApplicationEventArgs
        Inherits EventArgs

        ''' <summary>The form types to open; the first one is the main form.</summary>
        Public ReadOnly Property Forms As New List(Of Type)
    End Class

    Public Class ShowGatewayEventArgs
        Inherits EventArgs

        Public Property ShowGatewayAfterMainFormClose As Boolean
    End Class

    Public Class ShowLoginAndInitFormEventArgs
        Inherits EventArgs
    End Class

    Public Class UnhandledExceptionFoundEventArgs
        Inherits EventArgs
    End Class

End Namespace
