Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>A print that the web application can ask for.</summary>
    Public Interface IPrint
        Property FilePath() As String
        Property Mode() As String
    End Interface

    ''' <summary>
    ''' The print of one bill. The web application sets the store code, transaction date, series and
    ''' number, then calls CreatePrint for the report.
    ''' </summary>
    Public Interface IBillPrint
        Inherits IPrint
        Function CreatePrint() As Object
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface

End Namespace
