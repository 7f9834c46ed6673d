''' <summary>
''' A database of the tests' own, loaded from db/Shopaid.sql with the tests' rows, and an ASP.NET
''' application at /shopaid whose web.config points at it, as the web application is set up.
''' </summary>
Public Class BillSite
    Implements IDisposable

    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "shopaid-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Host As BillHost

    Public Sub New()
        Dim Server As New NpgsqlConnectionStringBuilder(If(Environment.GetEnvironmentVariable("SHOPAID_TEST_DB"),
                                                            "Host=localhost;Username=postgres;Password=postgres"))
        Using Con As New NpgsqlConnection(Server.ConnectionString)
            Con.Open()
            Exec(Con, "DROP DATABASE IF EXISTS shopaid_test")
            Exec(Con, "CREATE DATABASE shopaid_test")
        End Using
        Server.Database = "shopaid_test"
        Using Con As New NpgsqlConnection(Server.ConnectionString)
            Con.Open()
            Exec(Con, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Shopaid.sql")))
            Exec(Con, "INSERT INTO Setup VALUES (1, @p0)", "Fennoren Retail")
            Exec(Con, "INSERT INTO Currency VALUES (1, @p0), (2, @p1)", "INR", "USD")
            Exec(Con, "INSERT INTO Store VALUES (1, @p0, @p1, @p2, NULL, @p3, @p4, @p5, 2), (2, @p6, @p7, NULL, NULL, @p8, NULL, NULL, NULL)",
                 "Fennoren Books", "Addr1", "Addr2", "City", "560001", "080-22223333", "Corner Shop", "Main Road", "Town")
            Exec(Con, "INSERT INTO Customer VALUES (7, @p0, @p1, @p2, NULL, @p3, @p4, @p5)",
                 "Ravi Kumar", "CAddr1", "CAddr2", "Mysore", "570001", "0821-2345")
            Exec(Con, "INSERT INTO BillHeader VALUES (1, '2026-12-01', 'A', 125, 7, 1188.50), (2, '2026-12-02', 'W', 7, 0, 50), " &
                      "(1, '2026-12-03', 'B', 1, 0, 0), (9, '2026-12-03', 'C', 1, 0, 10), (1, '2026-12-03', 'D', 1, 99, 10)")
            Exec(Con, "INSERT INTO BillDetail VALUES (1, '2026-12-01', 'A', 125, 1, @p0, 'Notebook', 'PCS', 2, 500, 1000, 10, 20), " &
                      "(1, '2026-12-01', 'A', 125, 2, 'PEN-01', 'Pen', 'BOX', 3, 70, 210, 0, 1.50), " &
                      "(2, '2026-12-02', 'W', 7, 1, 'SOAP', 'Soap', 'PCS', 1, 50, 50, 0, 0), " &
                      "(9, '2026-12-03', 'C', 1, 1, 'SOAP', 'Soap', 'PCS', 1, 10, 10, 0, 0), " &
                      "(1, '2026-12-03', 'D', 1, 1, 'SOAP', 'Soap', 'PCS', 1, 10, 10, 0, 0)", "ABCDEFGHIJKLMNOPQRST")
        End Using
        Directory.CreateDirectory(Path.Combine(Dir, "bin"))
        For Each Dll As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.dll")
            File.Copy(Dll, Path.Combine(Dir, "bin", Path.GetFileName(Dll)))
        Next
        File.WriteAllText(Path.Combine(Dir, "web.config"),
            New XElement("configuration", New XElement("connectionStrings", New XElement("add",
                New XAttribute("name", "Shopaid"), New XAttribute("connectionString", Server.ConnectionString)))).ToString)
        Host = ApplicationHost.CreateApplicationHost(GetType(BillHost), "/shopaid", Dir)
    End Sub

    ''' <summary>Runs the SQL with the values as parameters @p0, @p1, ….</summary>
    Private Shared Sub Exec(ByVal Con As NpgsqlConnection, ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using Cmd As New NpgsqlCommand(Sql, Con)
            For I As Integer = 0 To Values.Length - 1
                Cmd.Parameters.AddWithValue("p" & I, Values(I))
            Next
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub
End Class

''' <summary>The web application's part, run inside the ASP.NET application domain.</summary>
Public Class BillHost
    Inherits MarshalByRefObject

    ''' <summary>Prints the bill through IBillPrint as the web application does and returns the report as HTML.</summary>
    Public Function Print(ByVal StoreCode As Integer, ByVal TransactionDate As Date, ByVal Series As String, ByVal Number As Integer) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("x.aspx", "", New StringWriter))
        Dim Bill As IBillPrint = New Fennoren.Bill.Transaction.Alexandria
        Bill.StoreCode = StoreCode
        Bill.TransactionDate = TransactionDate
        Bill.TransactionSeries = Series
        Bill.TransactionNumber = Number
        Dim Report As XtraReport = Bill.CreatePrint()
        Using Html As New MemoryStream
            Report.ExportToHtml(Html)
            Return Encoding.UTF8.GetString(Html.ToArray)
        End Using
    End Function
End Class
