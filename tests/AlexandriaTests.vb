Public Class AlexandriaTests
    Implements IClassFixture(Of BillSite)

    Private ReadOnly Site As BillSite

    Public Sub New(ByVal Site As BillSite)
        Me.Site = Site
    End Sub

    <Fact>
    Public Sub PrintsTheBillWithItsCustomerLinesAndTotals()
        Dim Html As String = Site.Host.Print(1, #12/1/2026#, "A", 125)

        Assert.Contains("<td>Invoice No:</td><td>A125</td>", Html)
        Assert.Contains("<td>Invoice Date:</td><td>01/12/2026</td>", Html)
        Assert.Contains("<img src=""/shopaid/logo/FennorenRetail/BillLogo.jpg"">", Html)
        Assert.Contains("<div>Fennoren Books</div><div>Addr1,Addr2,City - 560001.080-22223333,</div>", Html)
        Assert.Contains("<div>BILL TO:</div><div>Ravi Kumar,CAddr1,CAddr2,Mysore - 5700010821-2345,</div>", Html)
        Assert.Contains("<tr><td>ABCDEFGHIJKLMNO</td><td>Notebook</td><td>2.000</td><td>PCS</td><td>500.00</td><td>1000.00</td></tr>", Html)
        Assert.Contains("<tr><td>PEN-01</td><td>Pen</td><td>3.000</td><td>BOX</td><td>70.00</td><td>210.00</td></tr>", Html)
        Assert.Equal(18, Count(Html, "<tr><td></td><td></td><td></td><td></td><td></td><td></td></tr>"))
        Assert.Contains("<td>TOTAL AMOUNT DUE</td><td>USD   1210.00</td>", Html)
        Assert.Contains("<td>Discount/Credits</td><td>USD   21.50</td>", Html)
        Assert.Contains("<td>BALANCE DUE</td><td>USD   1188.50</td>", Html)
        Assert.True(Directory.Exists(Path.Combine(Site.Dir, "logo", "FennorenRetail")))
    End Sub

    <Fact>
    Public Sub WalkInBillHasNoCustomerAndTakesCurrencyOne()
        Dim Html As String = Site.Host.Print(2, #12/2/2026#, "W", 7)

        Assert.Contains("<div>BILL TO:</div><div></div>", Html)
        Assert.Contains("<div>Corner Shop</div><div>Main Road,Town</div>", Html)
        Assert.Contains("<td>BALANCE DUE</td><td>INR   50.00</td>", Html)
    End Sub

    <Fact>
    Public Sub StoreTermsWinOverTheGeneralTerms()
        Dim Terms As String = Path.Combine(Site.Dir, "billpages", "bills", "FennorenRetail", "Terms")
        Directory.CreateDirectory(Path.Combine(Terms, "BankDetails"))
        File.WriteAllText(Path.Combine(Terms, "1.rtf"), "{\rtf1 Store one terms}")
        File.WriteAllText(Path.Combine(Terms, "Terms.rtf"), "{\rtf1 General terms}")
        File.WriteAllText(Path.Combine(Terms, "BankDetails", "1.rtf"), "{\rtf1 Store one bank}")
        File.WriteAllText(Path.Combine(Terms, "BankDetails", "Terms.rtf"), "{\rtf1 General bank}")

        Dim StoreOne As String = Site.Host.Print(1, #12/1/2026#, "A", 125)
        Dim StoreTwo As String = Site.Host.Print(2, #12/2/2026#, "W", 7)

        Assert.Contains("<div>{\rtf1 Store one bank}</div><div>{\rtf1 Store one terms}</div>", StoreOne)
        Assert.Contains("<div>{\rtf1 General bank}</div><div>{\rtf1 General terms}</div>", StoreTwo)
    End Sub

    <Theory>
    <InlineData(1, "Z", "Bill not found - ssp_BillCopyHeader4Print ErrChk : 2")>
    <InlineData(1, "B", "Bill lines not found - ssp_BillCopyDetail4Print ErrChk : 2")>
    <InlineData(9, "C", "Store not found - ssp_GetStoreDetails4PrintOut ErrChk : 3")>
    <InlineData(1, "D", "Customer not found - ssp_GetCustomerDetails4PrintOut ErrChk : 4")>
    Public Sub AFailedStepThrowsItsOwnResultAndStage(ByVal StoreCode As Integer, ByVal Series As String, ByVal Message As String)
        Dim Failure = Assert.Throws(Of ApplicationException)(Function() Site.Host.Print(StoreCode, #12/3/2026#, Series, 1))
        Assert.Equal(Message, Failure.Message)
    End Sub

    Private Shared Function Count(ByVal Text As String, ByVal Part As String) As Integer
        Return (Text.Length - Text.Replace(Part, "").Length) \ Part.Length
    End Function
End Class
