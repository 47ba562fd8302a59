' Boots a StrataFrame Windows application: Main attaches static handlers to the
' StrataFrameApplication events and then calls RunApplication, which raises those events to
' collect data source settings, the forms to run and localization settings. SetDataSources and
' InitApplication share the key RadioButtonTest, which serves as the connection application key
' and also to look up the active language. After RunApplication returns, End stops the process.
Imports System.Windows.Forms
Imports MicroFour.StrataFrame.Application
Imports MicroFour.StrataFrame.Data
Imports MicroFour.StrataFrame.UI
Imports MicroFour.StrataFrame.Conversion

Namespace RadioButtonTest
Public NotInheritable Class AppMain

    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>
    '''   The main entry point for the application.
    ''' </summary>
    ''' ---------------------------------------------------------------------------------------------
    <STAThread()>
    Public Shared Sub Main()

        ' This is called before any form is created, so that controls are drawn with visual
        ' styles.
        Application.EnableVisualStyles()

        ' Every handler is attached before RunApplication, so each one is in place when the
        ' framework raises its event.
        AddHandler StrataFrameApplication.ShowGateway, _
                                        AddressOf ShowGateway
        AddHandler StrataFrameApplication.InitializingApplication, _
                                        AddressOf InitApplication
        AddHandler StrataFrameApplication.SetDataSources, _
                                        AddressOf SetDataSources
        AddHandler StrataFrameApplication.UnhandledExceptionFound, _
                                        AddressOf UnhandledExceptionFound
        AddHandler StrataFrameApplication.ShowLoginAndInitializeForm, _
                                        AddressOf ShowLoginAndInitMainForm

        'start the application
        StrataFrameApplication.RunApplication()
        End
    End Sub


    ''' ---------------------------------------------------------------------------------------------
    ''' <summary>Event handler to set all the data sources.</summary>
    ''' ---------------------------------------------------------------------------------------------
    Private Shared Sub SetDataSources()
        With ConnectionManager
            .ApplicationKey = "RadioButtonTest"
            .ApplicationDefaultTitle = "RadioButtonTest Connection"
            .ApplicationDefaultDescription = "This application connection is used " & _
                                                    "by RadioButtonTest"

            ' This registers one required database connection named SQL Connection. It must be
            ' added before SetConnections so that it is part of the set that call applies.
            .AddRequiredDataSourceItem("", _
                  "SQL Connection", DataSourceTypeOptions.Database, "MyDatabase", _
                  "This connection is used by WindowsApplication1.")

            .SetConnections()
        End With
    End Sub

    Private Shared Sub ShowGateway(ByVal e As ShowGatewayEventArgs)
        'set the flag in the end args to signal whether the gateway should be 
        'shown after the main form is closed.
        e.ShowGatewayAfterMainFormClose = False
    End Sub


    Private Shared Sub ShowLoginAndInitMainForm(ByVal e As ShowLoginAndInitFormEventArgs)
    End Sub


    Private Shared Sub InitApplication(ByVal e As InitializingApplicationEventArgs)
        ' Form1 is the only form type this handler adds to e.Forms.
        e.Forms.Add(GetType(Form1))

        'set message localization info
        Localization.MessageKeyType = MicroFour.StrataFrame.Messaging.MessageKeyDataType.TextKey
        ' This uses the same key as ConnectionManager.ApplicationKey to find the active language,
        ' which becomes the locale for message lookups by text key.
        Localization.MessageLocaleID = Localization.GetActiveLanguage("RadioButtonTest")
    End Sub

    Private Shared Sub UnhandledExceptionFound(ByVal e As UnhandledExceptionFoundEventArgs)

    End Sub


End Class
End Namespace
