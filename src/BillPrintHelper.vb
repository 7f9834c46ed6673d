Namespace Util4BillPrint

    ''' <summary>
    ''' Calls the bill procedures. Each returns the procedure's text, or the message of a database
    ''' error, which the caller throws with the procedure's name.
    ''' </summary>
    Public Class BillPrintHelper

        ''' <param name="Params">BDate, BSeries, BNumber and SCode of the bill.</param>
        ''' <param name="Flag">Handed to the procedure as one more parameter.</param>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Flag As Integer) As String
            Return Execute(Con, "ssp_BillCopyHeader4Print", Params, Flag)
        End Function

        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal Flag As Integer) As String
            Return Execute(Con, "ssp_BillCopyDetail4Print", Params, Flag)
        End Function

        ''' <summary>Calls the named procedure with the one code on a connection of its own.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal Name As String, ByVal Code As Object) As String
            Using Con As DbConnection = Fennoren.Web.Help.Helper.GetConnection()
                Con.Open()
                Return Execute(Con, Name, New Hashtable From {{"Code", Code}})
            End Using
        End Function

        ''' <summary>Calls the procedure with each entry as a named parameter, and Flag as one more where it is given.</summary>
        Private Shared Function Execute(ByVal Con As DbConnection, ByVal Name As String, ByVal Params As Hashtable, Optional ByVal Flag As Object = Nothing) As String
            Dim Args As Hashtable = Params.Clone()
            If Flag IsNot Nothing Then Args("Flag") = Flag
            Try
                Using Cmd As DbCommand = Con.CreateCommand()
                    Dim Names As New List(Of String)
                    For Each Arg As DictionaryEntry In Args
                        Dim Param As DbParameter = Cmd.CreateParameter()
                        Param.ParameterName = Arg.Key
                        Param.Value = Arg.Value
                        Cmd.Parameters.Add(Param)
                        Names.Add(Arg.Key & " => @" & Arg.Key)
                    Next
                    Cmd.CommandText = "SELECT " & Name & "(" & String.Join(", ", Names) & ")"
                    Return Cmd.ExecuteScalar()
                End Using
            Catch ex As DbException
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
