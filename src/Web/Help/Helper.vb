Namespace Web.Help
''' <summary>
''' Reads the hosting web application's settings from its Web.config: the connection string
''' "Fennoren" and the appSettings QuantityDecimals, AmountDecimals and ParentFolderName.
''' </summary>
Public Class Helper

    ''' <summary>A new connection to the database, not yet opened.</summary>
    Public Shared Function GetConnection() As Data.Common.DbConnection
        Return New Npgsql.NpgsqlConnection(Configuration.ConfigurationManager.ConnectionStrings("Fennoren").ConnectionString)
    End Function

    ''' <summary>The binding format string for quantities, e.g. "{0:F3}" for three decimals.</summary>
    Public Shared Function GetPrecision4Trans() As String
        Return "{0:F" & CInt(Configuration.ConfigurationManager.AppSettings("QuantityDecimals")) & "}"
    End Function

    ''' <summary>The binding format string for rates and amounts, e.g. "{0:F2}" for two decimals.</summary>
    Public Shared Function GetPrecision4Reports() As String
        Return "{0:F" & CInt(Configuration.ConfigurationManager.AppSettings("AmountDecimals")) & "}"
    End Function

    ''' <summary>The client's folder under /shopaid/billpages/bills/.</summary>
    Public Shared Function GetParentFolderName() As String
        Return Configuration.ConfigurationManager.AppSettings("ParentFolderName")
    End Function

End Class
End Namespace
