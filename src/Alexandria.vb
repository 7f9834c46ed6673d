' Builds a printable bill copy, as a report object, for one stored transaction. The caller first
' sets the store code, transaction date, series and number through the properties. CreatePrint
' then reads those fields, opens a connection, fetches the bill's header and detail XML, and looks
' up the store and customer details as XML. It fills the report's labels with addresses, the
' invoice number and totals, binds the product lines through a DataSet, and points the logo and
' terms at per-setup folders under the web root. A failure is rethrown carrying the last ErrChk
' stage reached, and the Finally block closes the connection whenever one was obtained.
Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Text
Imports System.Web
Imports System.Xml
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web
Imports Fennoren.Web.Help

''' <summary>
''' Bill-print implementation whose settings are plain fields that callers fill through the
''' properties before calling CreatePrint.
''' </summary>
Public Class Alexandria
    Implements IBillPrint

    ''' <summary>
    ''' Backing fields for the interface properties; CreatePrint reads the store code, date, series
    ''' and number from these fields, not from any arguments.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String

    Dim Print_FilePath As String
    Dim Print_Mode As String

    Dim Print_ImagePath As String
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim rdr As DbDataReader
    Dim ParamTable As Hashtable
    Dim BillMsg As String
    Dim SID As Shopaid.Data4Sql.Setup

    ''' <summary>
    ''' Collects every piece of the bill in a fixed order (header and detail, store, customer,
    ''' product rows, terms) and returns the filled report; the store and header XML must be loaded
    ''' before any label that reads them is set.
    ''' </summary>
    Function CreatePrint() As Object Implements IBillPrint.CreatePrint

        ' Stage marker raised as the method progresses, so the rethrown message shows where it
        ' stopped; for example, a failure while building the customer address reports "ErrChk :
        ' 9".
        Dim ErrChk As System.UInt16
        Dim BillCopyHeaderXSlt As New XmlDocument
        Dim da As DbDataAdapter = Nothing
        Dim Header As XmlNode
        Dim CustomerCode As String
        Dim BillCopySI As String
        Dim BillCopyHeader As String
        Dim BillCopyDetail As String
        Dim CustomerDetails As XmlNode
        Dim CurrencyCode As Integer
        Dim CurrencyDesc As String
        Dim Store As Shopaid.Data4Sql.Store
        Dim StoreResult As String
        Dim StoreXML As XmlDocument = Nothing
        Dim HeaderXML As XmlDocument
        Dim DR As DataRow
        Dim XR As RPrint4Alexandria
        Dim sb As StringBuilder = Nothing
        Dim reader As StringReader
        Dim CustomerResult As String
        Dim CustomerXML As XmlDocument
        Dim StoreDetails As XmlNode
        Dim DetailXML As XmlDocument
        Dim DiscAmount As Double = 0
        Dim bdiscamt As Double = 0
        Dim InvoiceValue As Double = 0

        Try

            ' These four keys are the parameter set passed to both the header and the detail
            ' helper calls, so both describe the same bill.
            ParamTable = New Hashtable
            ErrChk = 1
            Con = Helper.GetConnection()

            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            BillCopySI = Print_TransactionSeries & Print_TransactionNumber

            BillCopyHeader = Util4BillPrint.BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            BillCopyDetail = Util4BillPrint.BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)

            ' Setup record 1 supplies Information, whose text without spaces names the folder used
            ' for the logo and terms files below.
            SID = New Shopaid.Data4Sql.Setup("SetupID=1", Con)
            'Validate the output of header and details.
            'Header
            ErrChk = 2
            ' A helper result that lacks the BillInfo root is taken as error text, and it is
            ' rethrown with the procedure name appended so the two calls can be told apart.
            If BillCopyHeader.Contains("<BillInfo>") Then
                HeaderXML = New XmlDocument
                HeaderXML.LoadXml(BillCopyHeader)
            Else
                Throw New ApplicationException(BillCopyHeader & " - ssp_BillCopyHeader4Print")
            End If

            'Detail
            If BillCopyDetail.Contains("<BillInfo>") Then
                DetailXML = New XmlDocument
                DetailXML.LoadXml(BillCopyDetail)
            Else
                Throw New ApplicationException(BillCopyDetail & " - ssp_BillCopyDetail4Print")
            End If

            ErrChk = 3
            ' StoreCode reads the same Print_StoreCode field; store details are only fetched for a
            ' nonzero code.
            If StoreCode <> 0 Then
                StoreResult = Util4BillPrint.BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If StoreResult.Contains("<StoreDetails>") Then
                    StoreXML = New XmlDocument
                    StoreXML.LoadXml(StoreResult)
                Else
                    Throw New ApplicationException(StoreResult & " - ssp_GetStoreDetails4PrintOut")
                End If
            End If

            ErrChk = 4
            ' The leading "//" searches the whole document, so these picks return the first
            ' matching Store and BillHeader elements.
            StoreDetails = StoreXML.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            Header = HeaderXML.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            CustomerCode = Header.Attributes.ItemOf("CustomerCode").Value
            ' A blank code or "0" means the bill has no customer, so the placeholder branch
            ' supplies an all-empty customer instead of calling the lookup.
            If CustomerCode <> "" And CustomerCode <> "0" And CustomerCode IsNot Nothing Then
                CustomerResult = Util4BillPrint.BillPrintHelper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CustomerCode)
                If CustomerResult.Contains("<CustomerDetails>") Then
                    CustomerXML = New XmlDocument
                    CustomerXML.LoadXml(CustomerResult)
                Else
                    Throw New ApplicationException(CustomerResult & " - ssp_GetCustomerDetails4PrintOut")
                End If
                CustomerDetails = CustomerXML.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
            Else
                ' Every attribute read later in the address step is present here with an empty
                ' value. Without it, Attributes.ItemOf would return Nothing and reading .Value would
                ' throw.
                CustomerResult = "<CustomerDetails><Customer CustomerNameCode='' CustomerCode='' CustomerName='' " &
                                 "GenderName='' CustomerGroupName='' AlternateCode='' CAAddress1='' CAAddress2='' CAAddress3='' CAPinCode='' " &
                                 "CAAreaName='' CACityName='' CAStateName='' CountryName='' CALandLine='' CAMobile='' CAFax='' CAEmail='' CARemarks='' " &
                                 "DLNumber='' DLNumber2='' CSTNumber='' TINNumber='' BankName='' TransportName='' DocByName='' AgentName='' " &
                                 "BAAddress1='' BAAddress2='' BAAddress3='' BAPinCode='' BACity='' BAMobile='' DAAddressOption='' DAAddress1='' " &
                                 "DAAddress2='' DAAddress3='' DACity='' DAPinCode='' DALandLine='' DAMobile='' CreditDays='' PaymentTerms='' " &
                                 "ClosingBalance='' CACity='' BACityName='' DACityName=''/></CustomerDetails>"
                CustomerXML = New XmlDocument
                CustomerXML.LoadXml(CustomerResult)
            End If

            ErrChk = 5
            ' Selected again after either branch, so CustomerDetails always comes from whichever
            ' CustomerXML was loaded.
            CustomerDetails = CustomerXML.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")

            ' The detail XML is read a second time, this time into a DataSet; the code below
            ' expects ReadXml to produce a table named Product from the row elements.
            reader = New StringReader(BillCopyDetail)
            Dim ds As New DataSet("Product")
            ds.ReadXml(reader)

            Store = New Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
            CurrencyCode = Store.CurrencyCode
            ' A store with currency code 0 falls back to currency 1, so the currency lookup always
            ' gets a real key.
            If CurrencyCode = 0 Then CurrencyCode = 1
            ' The alternate code becomes the text prefix on every amount cell, e.g. a code "XY"
            ' with 120.5 shows "XY   120.50".
            CurrencyDesc = New Shopaid.Data4Sql.Currency("CurrencyCode=" & CurrencyCode, Con).AlternateCurrencyCode
            XR = New RPrint4Alexandria

            ErrChk = 6
            'Setup the logo
            If Not System.IO.Directory.Exists(HttpContext.Current.Request.MapPath("/shopaid/logo/" & Replace(SID.Information, " ", ""))) Then
                System.IO.Directory.CreateDirectory(HttpContext.Current.Request.MapPath("/shopaid/logo/" & Replace(SID.Information, " ", "")))
            End If
            XR.pbxClientLogo.ImageUrl = "/shopaid/logo/" & Replace(SID.Information, " ", "") & "/BillLogo.jpg"

            XR.lblStoreBrand.Text = StoreDetails.Attributes.ItemOf("StoreBrandName").Value

            ErrChk = 7
            sb = New StringBuilder

            ' Each non-empty store part is followed by a comma. For example Address1 "12 Hill Rd",
            ' the other lines empty, city "Ridgeton" and pincode "600001" give "12 Hill
            ' Rd,Ridgeton - 600001.".
            If StoreDetails.Attributes.ItemOf("Address1").Value <> "" Then
                sb.Append(StoreDetails.Attributes.ItemOf("Address1").Value & ",")
            End If

            If StoreDetails.Attributes.ItemOf("Address2").Value <> "" Then
                sb.Append(StoreDetails.Attributes.ItemOf("Address2").Value & ",")
            End If

            ErrChk = 8
            If StoreDetails.Attributes.ItemOf("Address3").Value <> "" Then
                sb.Append(StoreDetails.Attributes.ItemOf("Address3").Value & ",")
            End If

            ' City and pincode are joined only when both are present; otherwise the city alone is
            ' appended, with no separator after it.
            If StoreDetails.Attributes.ItemOf("CityName").Value <> "" And StoreDetails.Attributes.ItemOf("Pincode").Value <> "" Then

                sb.Append(StoreDetails.Attributes.ItemOf("CityName").Value & " - " & StoreDetails.Attributes.ItemOf("Pincode").Value & ".")
            Else
                sb.Append(StoreDetails.Attributes.ItemOf("CityName").Value)
            End If

            If StoreDetails.Attributes.ItemOf("LandLine").Value <> "" Then
                sb.Append(StoreDetails.Attributes.ItemOf("LandLine").Value & ",")
            End If

            ErrChk = 9
            XR.lblStoreDetails.Text = sb.ToString
            sb = New StringBuilder

            ' The customer block follows the same pattern as the store block, but no period
            ' follows the pincode, so a landline runs straight on after it.
            If CustomerDetails.Attributes.ItemOf("CustomerName").Value <> "" Then
                sb.Append(CustomerDetails.Attributes.ItemOf("CustomerName").Value & ",")
            End If

            If CustomerDetails.Attributes.ItemOf("CAAddress1").Value <> "" Then
                sb.Append(CustomerDetails.Attributes.ItemOf("CAAddress1").Value & ",")
            End If

            If CustomerDetails.Attributes.ItemOf("CAAddress2").Value <> "" Then
                sb.Append(CustomerDetails.Attributes.ItemOf("CAAddress2").Value & ",")
            End If
            If CustomerDetails.Attributes.ItemOf("CAAddress3").Value <> "" Then
                sb.Append(CustomerDetails.Attributes.ItemOf("CAAddress3").Value & ",")
            End If

            ErrChk = 10
            If CustomerDetails.Attributes.ItemOf("CACityName").Value <> "" And CustomerDetails.Attributes.ItemOf("CAPinCode").Value <> "" Then
                sb.Append(CustomerDetails.Attributes.ItemOf("CACityName").Value & " - " & CustomerDetails.Attributes.ItemOf("CAPinCode").Value)
            Else
                sb.Append(CustomerDetails.Attributes.ItemOf("CACityName").Value)
            End If

            If CustomerDetails.Attributes.ItemOf("CALandLine").Value <> "" Then
                sb.Append(CustomerDetails.Attributes.ItemOf("CALandLine").Value & ",")
            End If

            XR.lblCustomerDetails.Text = sb.ToString

            ErrChk = 12
            ' The invoice number is the series text followed by the number, e.g. series "B" and
            ' number 42 give "B42".
            XR.cellInvoiceNumber.Text = Print_TransactionSeries & Print_TransactionNumber
            XR.cellInvoiceDate.Text = Header.Attributes.ItemOf("BillDate").Value

            ' Three separate passes total the product columns; only the Discount and
            ' GrossWithoutBDiscount totals reach the report below.
            For Each DR In ds.Tables("Product").Rows
                DiscAmount = DiscAmount + CDbl(DR.Item("PdiscountAmt"))
            Next

            For Each DR In ds.Tables("Product").Rows
                bdiscamt = bdiscamt + CDbl(DR.Item("Discount"))
            Next

            For Each DR In ds.Tables("Product").Rows
                InvoiceValue = InvoiceValue + CDbl(DR.Item("GrossWithoutBDiscount"))
            Next

            ErrChk = 14
            ' The "Fixed" named format shows at least one integer digit and two decimals, so
            ' 1234.5 prints as "1234.50".
            XR.cellInvVal.Text = CurrencyDesc & "   " & Format(InvoiceValue, "FIXED")
            XR.cellTotDisc.Text = CurrencyDesc & "   " & Format(bdiscamt, "FIXED")
            ' The bill amount comes from the header attribute rather than from the row sums; Val
            ' turns "250.5" into 250.5 and an empty string into 0.
            XR.lblTotalAmt.Text = CurrencyDesc & "   " & Format(Val(Header.Attributes.ItemOf("BillAmount").Value), "FIXED")

            ErrChk = 15
            ' Codes are cut to their first 15 characters to fit the column, and each row's changes
            ' are accepted at once so the bound data carries no pending edits.
            For Each DR In ds.Tables("Product").Rows
                DR.BeginEdit()
                DR.Item("AlternateProductCodes") = Left(DR.Item("AlternateProductCodes"), 15)
                DR.EndEdit()
                DR.AcceptChanges()
            Next
            ds.Tables("Product").AcceptChanges()
            ds.AcceptChanges()

            ' The table is padded with blank rows up to 20, so the product grid always has at
            ' least 20 lines. For example, 12 real rows gain 8 empty ones, while 25 rows are left
            ' as they are.
            If ds.Tables("Product").Rows.Count < 20 Then
                Do While ds.Tables("Product").Rows.Count < 20
                    ds.Tables("Product").Rows.Add(ds.Tables("Product").NewRow)
                Loop
            End If
            ' The binding paths use the "Product.Column" form, which resolves against the DataSet
            ' set as DataSource and the Product member.
            XR.DataSource = ds
            XR.DataMember = "Product"
            XR.cellAltProdCode.DataBindings.Add("Text", ds, "Product.AlternateProductCodes")
            XR.cellQty.DataBindings.Add("Text", ds, "Product.Quantity")
            XR.cellDesc.DataBindings.Add("Text", ds, "Product.ProductName")

            ErrChk = 16
            XR.cellUM.DataBindings.Add("Text", ds, "Product.UDesc")
            XR.cellRate1.DataBindings.Add("Text", ds, "Product.PriceWithoutPDisc")
            XR.cellAmt.DataBindings.Add("Text", ds, "Product.GrossWithoutBDiscount")


            ErrChk = 18
            'Setup the Terms condition
            If Not System.IO.Directory.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/BankDetails")) Then
                System.IO.Directory.CreateDirectory(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/BankDetails"))
            End If
            'Terms
            If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/" & Print_StoreCode & ".rtf")) Then
                XR.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/" & Print_StoreCode & ".rtf"))
            Else
                If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/Terms.rtf")) Then
                    XR.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/Terms.rtf"))
                End If

            End If
            'BankDetailsTerms
            If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/BankDetails/" & Print_StoreCode & ".rtf")) Then
                XR.lblBDTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/BankDetails/" & Print_StoreCode & ".rtf"))
            Else
                If System.IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/BankDetails/Terms.rtf")) Then
                    XR.lblBDTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/" & Replace(SID.Information, " ", "") & "/Terms/BankDetails/Terms.rtf"))
                End If

            End If

            ErrChk = 65
            Return XR

        Catch ex As Exception
            ' Only the message text and stage number are kept in the new exception, e.g. "Object
            ' reference not set... ErrChk : 4".
            Throw New ApplicationException(ex.Message & " ErrChk : " & ErrChk)
        Finally
            ' Runs on success and on failure alike, so the connection opened at the start is
            ' closed before the report is returned or the error leaves.
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If Not Con Is Nothing Then
                Con.Close()
            End If
            If Not Cmd Is Nothing Then
                Cmd.Dispose()
            End If
            If Not da Is Nothing Then
                da.Dispose()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Besides setting the field, this getter is what CreatePrint itself uses to decide whether to
    ''' fetch store details.
    ''' </summary>
    Property StoreCode() As Integer Implements IBillPrint.StoreCode
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
        Get
            Return Print_StoreCode
        End Get
    End Property
    ''' <summary>
    ''' Stored for the interface only; CreatePrint never reads the terminal number.
    ''' </summary>
    Property TerminalNumber() As Integer Implements IBillPrint.TerminalNumber
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
        Get
            Return Print_TerminalNumber
        End Get
    End Property
    Property TransactionDate() As Date Implements IBillPrint.TransactionDate
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
        Get
            Return Print_TransactionDate
        End Get
    End Property
    Property TransactionNumber() As Integer Implements IBillPrint.TransactionNumber
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
        Get
            Return Print_TransactionNumber
        End Get
    End Property
    Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
        Get
            Return Print_TransactionSeries
        End Get
    End Property
    ''' <summary>
    ''' Stored for the interface only; CreatePrint does not branch on Type.
    ''' </summary>
    Property Type() As String Implements IBillPrint.Type
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
        Get
            Return Print_Type
        End Get
    End Property
    ''' <summary>
    ''' FilePath and Mode implement IPrint members, and CreatePrint reads neither of them.
    ''' </summary>
    Property FilePath() As String Implements IPrint.FilePath
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
        Get
            Return Print_FilePath
        End Get
    End Property
    Property Mode() As String Implements IPrint.Mode
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
        Get
            Return Print_Mode
        End Get
    End Property
End Class
