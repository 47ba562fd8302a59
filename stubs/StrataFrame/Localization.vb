' Stand-in for the MicroFour.StrataFrame message localization settings.
Namespace MicroFour.StrataFrame.Messaging

    Public Enum MessageKeyDataType
        TextKey
    End Enum

End Namespace

Namespace MicroFour.StrataFrame.UI

    Public NotInheritable Class Localization

        Public Shared Property MessageKeyType As MicroFour.StrataFrame.Messaging.MessageKeyDataType
        Public Shared Property MessageLocaleID As Integer

        ''' <summary>The locale id of the current UI culture.</summary>
        Public Shared Function GetActiveLanguage(ByVal applicationKey As String) As Integer
            Return Globalization.CultureInfo.CurrentUICulture.LCID
        End Function

    End Class

End Namespace
