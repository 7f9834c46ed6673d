Namespace Global.Fennoren.Web.Help

    Public Class Helper
        ''' <summary>A new, closed connection to the database named by the connection string "Shopaid" in web.config.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function
    End Class

End Namespace
