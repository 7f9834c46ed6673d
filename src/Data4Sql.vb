Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>The first Setup row that the filter selects. No row, or NULL, leaves Information as Nothing.</summary>
    Public Class Setup
        Public Information As String

        ''' <param name="Filter">A WHERE condition written by the caller, e.g. "SetupID=1".</param>
        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Information = FirstRow.Value(Con, "SELECT Information FROM Setup WHERE " & Filter)
        End Sub
    End Class

    ''' <summary>The first Store row that the filter selects. No row, or NULL, leaves CurrencyCode 0.</summary>
    Public Class Store
        Public CurrencyCode As Integer

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            CurrencyCode = FirstRow.Value(Con, "SELECT CurrencyCode FROM Store WHERE " & Filter)
        End Sub
    End Class

    ''' <summary>The first Currency row that the filter selects. No row, or NULL, leaves AlternateCurrencyCode as Nothing.</summary>
    Public Class Currency
        Public AlternateCurrencyCode As String

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            AlternateCurrencyCode = FirstRow.Value(Con, "SELECT AlternateCurrencyCode FROM Currency WHERE " & Filter)
        End Sub
    End Class

    Friend Module FirstRow
        ''' <summary>The first column of the first row on the open connection; Nothing for no row or NULL.</summary>
        Function Value(ByVal Con As DbConnection, ByVal Sql As String) As Object
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = Sql
                Value = Cmd.ExecuteScalar()
            End Using
            If IsDBNull(Value) Then Value = Nothing
        End Function
    End Module

End Namespace
