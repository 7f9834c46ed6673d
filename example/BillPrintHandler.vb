''' <summary>
''' The web application's part: prints the bill that the query string names (StoreCode, TransactionDate,
''' TransactionSeries, TransactionNumber) and writes the report as HTML.
''' </summary>
Public Class BillPrintHandler
    Implements IHttpHandler

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim Bill As IBillPrint = New Fennoren.Bill.Transaction.Alexandria
        Bill.StoreCode = context.Request.QueryString("StoreCode")
        Bill.TransactionDate = context.Request.QueryString("TransactionDate")
        Bill.TransactionSeries = context.Request.QueryString("TransactionSeries")
        Bill.TransactionNumber = context.Request.QueryString("TransactionNumber")
        Dim Report As XtraReport = Bill.CreatePrint()
        context.Response.ContentType = "text/html"
        Report.ExportToHtml(context.Response.OutputStream)
    End Sub

    Public ReadOnly Property IsReusable() As Boolean Implements IHttpHandler.IsReusable
        Get
            Return False
        End Get
    End Property
End Class
