' Stand-in for the form framework's list population settings and its business-object base class,
' which fills a DataTable by running SQL on the database of the "Database" connection string.
Imports MySqlConnector

Namespace Global.MicroFour.StrataFrame.UI

    Public Enum ListPopulationType
        Method
    End Enum

    Public Class ListPopulationSettings
        Public Property BusinessObjectType As String
        Public ReadOnly Property DisplayFieldNames As New List(Of String)
        Public Property DropDownFormatString As String
        Public Property FormatString As String
        Public Property MethodToExecute As String
        Public Property ValueMember As String
    End Class

    Public MustInherit Class BusinessObject
        Public ReadOnly Property CurrentDataTable As New DataTable

        Protected Sub FillDataTable(ByVal sql As String)
            Using adapter As New MySqlDataAdapter(sql, ConfigurationManager.ConnectionStrings("Database").ConnectionString)
                adapter.Fill(CurrentDataTable)
            End Using
        End Sub
    End Class
End Namespace
