' Stand-in for the MicroFour.StrataFrame data layer's connection set-up: it keeps the data source
' items that the application requires and makes them its data sources. No database is opened.
Namespace MicroFour.StrataFrame.Data

    Public Enum DataSourceTypeOptions
        Database
    End Enum

    Public Module DataLayer
        ''' <summary>The connection set-up of this application.</summary>
        Public ReadOnly ConnectionManager As New ConnectionSettings()
    End Module

    Public Class DataSourceItem
        Public Key, Title, Database, Description As String
        Public SourceType As DataSourceTypeOptions
    End Class

    Public Class ConnectionSettings
        Public Property ApplicationKey As String
        Public Property ApplicationDefaultTitle As String
        Public Property ApplicationDefaultDescription As String

        ''' <summary>The application's data sources by their key, filled by SetConnections.</summary>
        Public ReadOnly Property DataSources As New Dictionary(Of String, DataSourceItem)

        Private ReadOnly requiredItems As New List(Of DataSourceItem)

        Public Sub AddRequiredDataSourceItem(ByVal key As String, ByVal title As String, ByVal type As DataSourceTypeOptions, _
                                             ByVal database As String, ByVal description As String)
            requiredItems.Add(New DataSourceItem With {.Key = key, .Title = title, .SourceType = type, _
                                                       .Database = database, .Description = description})
        End Sub

        Public Sub SetConnections()
            For Each item As DataSourceItem In requiredItems
                DataSources(item.Key) = item
            Next
        End Sub
    End Class

End Namespace
