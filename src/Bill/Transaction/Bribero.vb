' Builds a printable tax invoice or tax return report for one bill and hands it back through the
' IBillPrint interface. A caller sets the store code, date, series and number properties, then
' calls CreatePrint. CreatePrint opens a connection and fetches the bill header and detail XML,
' store details and, when needed, customer details. It loads the detail lines into a DataSet bound
' to an RBill4Bribero report, computes totals, discount and a per-rate tax breakup, and pads the
' line table. It returns the filled report and closes the connection whatever the outcome.
Imports System
Imports System.Collections
Imports System.IO.Path
Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Fennoren.Shopaid.Data4Sql
Imports System.Xml
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4BillPrint
Imports Fennoren.Shopaid.Interfaces
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Namespace Bill.Transaction

''' <summary>
''' Builds the printable tax invoice or return for one bill. It fills an RBill4Bribero report from
''' the bill header, bill detail, store and customer XML.
''' </summary>
Public Class Bribero
    Implements IBillPrint

#Region "IBillPrint implementation"
    ''' <summary>
    ''' Backing fields for the IBillPrint properties. CreatePrint reads the store code, transaction
    ''' date, number and series from here, so these must be set before it is called.
    ''' </summary>
    Private Print_StoreCode As Int32
    Private Print_TerminalNumber As Int32
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Int32
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String

    Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' A zero store code skips the store-details lookup in CreatePrint.
    ''' </summary>
    Property StoreCode() As Int32 Implements IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Int32)
            Print_StoreCode = Value
        End Set
    End Property

    Property TerminalNumber() As Int32 Implements IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TerminalNumber = Value
        End Set
    End Property

    Property TransactionDate() As DateTime Implements IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As DateTime)
            Print_TransactionDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Joined after the series to form the invoice text; for example, series "SC" and number 105
    ''' give "SC105".
    ''' </summary>
    Property TransactionNumber() As Int32 Implements IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TransactionNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Used in the bill queries and in a NumberSeries filter. A trimmed value of "SC" also swaps
    ''' "Credit" for "Cash" in the report title.
    ''' </summary>
    Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Property Type() As String Implements IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property


#End Region


#Region "Form Variables"
    Private PrintResult As String = "1"
    ''' <summary>
    ''' Opened at the start of each CreatePrint call and closed in its Finally block, so the
    ''' returned report never depends on an open connection.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private ParentFolderName As String
    ''' <summary>
    ''' Rebuilt on every CreatePrint call with the keys BDate, BSeries, BNumber and SCode, and
    ''' passed to both bill-copy helper calls.
    ''' </summary>
    Private ParamTable As Hashtable
#End Region

#Region " Print Methods "

    ''' <summary>
    ''' Assembles the report in a fixed order: fetch and validate XML, load and renumber lines,
    ''' total them, fill store and customer headers, apply the discount, build the tax breakup,
    ''' adjust layout, pad rows and set footers. Any failure propagates to the caller after the
    ''' connection is closed.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IBillPrint.CreatePrint

        Dim GrossAmt As Decimal = 0
        Dim invText As String
        Dim ProdDiscAmt As Decimal = 0
        Dim Result As String = ""
        Dim CustReadTextErrString As String = ""
        Dim strPrecision As String
        Dim ReportPrecision As String
        Dim detailNodes As XmlNodeList
        Dim detailNode As Object
        Dim custNode As XmlNode
        Dim dv As DataRow
        Dim ds As DataSet
        Dim billNode As XmlNode
        Dim ItemCount As Double
        Dim i As Integer
        Dim storeName As String
        Dim storeCity As String
        Dim StoreDetailsNode As XmlNode
        Dim StoreDetailsObj As XmlDocument
        Dim StoreDetailsXml As String
        Dim custDetailsXml As String
        Dim custDetailsObj As XmlDocument
        Dim TotalTax As Decimal = 0
        Dim TotalGross As Decimal = 0
        Dim rno As Integer = 65
        Dim billDetailXMLObj As New XmlDocument
        Dim useTaxSymbol As String
        Dim billCopyDetailXML As String
        Dim billCopyHeaderXML As String
        Dim billCopyHeaderXMLObj As XmlDocument
        Dim billCopyDetailXMLObj As XmlDocument
        Dim temptotal As Double = 0

        Try
            ' The helper may hand back a connection that is already open, so Open is only called
            ' when it is not.
            Con = Helper.GetConnection()
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            Dim BillObj As New RBill4Bribero
            ParamTable = New Hashtable
            StoreCode = Print_StoreCode
            ' These four values identify the bill for the header and detail queries that follow.
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)
            ' Shown as the invoice or return number and repeated in the footer remark.
            invText = Print_TransactionSeries & Print_TransactionNumber
            ' Each helper returns XML text on success. Any result lacking a BillInfo element is
            ' treated as an error message and thrown with the procedure name appended, so the
            ' failing query can be told apart.
            billCopyHeaderXML = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            billCopyDetailXML = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)
            If billCopyHeaderXML.Contains("<BillInfo>") Then
                billCopyHeaderXMLObj = New XmlDocument
                billCopyHeaderXMLObj.LoadXml(billCopyHeaderXML)
            Else
                Throw New ApplicationException(billCopyHeaderXML + " - ssp_BillCopyHeader4Print")
            End If
            If billCopyDetailXML.Contains("<BillInfo>") Then
                billCopyDetailXMLObj = New XmlDocument
                billCopyDetailXMLObj.LoadXml(billCopyDetailXML)
            Else
                Throw New ApplicationException(billCopyDetailXML + " - ssp_BillCopyDetail4Print")
            End If
            ' Store details are fetched only for a nonzero store code; the same marker-element
            ' check guards the result.
            If StoreCode <> 0 Then
                StoreDetailsXml = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If StoreDetailsXml.Contains("<StoreDetails>") Then
                    StoreDetailsObj = New XmlDocument
                    StoreDetailsObj.LoadXml(StoreDetailsXml)
                Else
                    Throw New ApplicationException(StoreDetailsXml + " - ssp_GetStoreDetails4PrintOut")
                End If
            End If
            ' The first Store element supplies the store header. The first BillHeader element
            ' supplies the customer code, remarks, discounts, TransId and store city.
            StoreDetailsNode = StoreDetailsObj.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            billNode = billCopyHeaderXMLObj.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            Dim customerCode As String = billNode.Attributes("CustomerCode").Value
            ' Customer details are fetched only for a nonblank code that does not read as zero.
            ' Otherwise custNode stays unset, and the customer block later falls back to the
            ' header's CustomerName.
            If customerCode <> "" AndAlso customerCode <> 0 AndAlso customerCode IsNot Nothing Then
                custDetailsXml = Helper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", customerCode)
                If custDetailsXml.Contains("<CustomerDetails>") Then
                    custDetailsObj = New XmlDocument
                    custDetailsObj.LoadXml(custDetailsXml)
                Else
                    Throw New ApplicationException(custDetailsXml + " - ssp_GetCustomerDetails4PrintOut")
                End If
                custNode = custDetailsObj.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")

            End If

            ' The detail XML is parsed again, this time into a DataSet, so it can be data-bound.
            ' Rows are read through both Tables(0) and Tables("Product"), so the Product table is
            ' expected to be the first one inferred.
            Dim detailTextReader As New System.IO.StringReader(billCopyDetailXML)
            ds = New DataSet("Products")
            ds.ReadXml(detailTextReader)


            ' Starts as the number of product lines. Each extra summary line added later raises it
            ' by one, and the total decides how many blank rows pad the table to 17.
            ItemCount = ds.Tables(0).Rows.Count 'No of Products
            Dim RealserialNo_new As Integer
            Dim CountProd As Integer
            ' Billed items keep their SNo, and each non-billed row after them gets a sub-number.
            ' For example, billed item 3 followed by two non-billed rows gives "3", "3.1", "3.2".
            ' The result depends on row order, and a non-billed row before any billed item gets
            ' "0.1".
            For Each dv In ds.Tables(0).Rows
                If dv("IsBilledItem") Then
                    RealserialNo_new = dv("SNo")
                    CountProd = 0
                Else
                    CountProd = CountProd + 1
                    dv("SNo") = RealserialNo_new & "." & CountProd
                End If
            Next

            ' Tax and gross totals come from the XML attributes rather than the DataSet. Val
            ' yields 0 for blank text, and F4 prints four decimals; for example, tax amounts 12.5
            ' and 7.5 show as "20.0000".
            detailNodes = billCopyDetailXMLObj.DocumentElement.SelectNodes("//BillInfo/Product")


            Dim dt As DataTable
            For Each detailNode In detailNodes
                TotalTax += Val(detailNode.Attributes("TaxAmount").value)
                TotalGross += Val(detailNode.Attributes("GrossAmount").value)
            Next
            BillObj.cellTotVat.Text = String.Format("{0:F4}", TotalTax)
            BillObj.cellTotAmount.Text = String.Format("{0:F4}", TotalGross)
            Dim BillSettings As New OptionGroup("OptionGroupDescription = 'Bill'", Con)
            Dim BillFormatSettings As New OptionParameter("ParameterKey = 'BillFormat'", Con)
            ' Quotes in the series are doubled so the value stays a valid literal inside the
            ' filter text, and a Nothing series becomes an empty string.
            Dim NumberSeries As New NumberSeries("SeriesName = '" & If(Print_TransactionSeries, String.Empty).Replace("'", "''") & "'", Con)
            ' A nonblank brand name is preferred over the plain store name for the heading.
            If StoreDetailsNode.Attributes("StoreBrandName").Value <> "" Then
                storeName = StoreDetailsNode.Attributes("StoreBrandName").Value
            Else
                storeName = StoreDetailsNode.Attributes("StoreName").Value
            End If
            ' Logo paths are built per client under /shopaid/logo/, using the client name read
            ' through the open connection.
            BillObj.picLeft.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con) & "/BRIBERO2.jpg"
            BillObj.picMiddle.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con) & "/Music Square Logo1.jpg"
            BillObj.picRight.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con) & "/Yamaha4.jpg"
            ' The summary row is shrunk by 25 here; the discount branch adds the 25 back only when
            ' the discount and ROD rows are shown.
            BillObj.rowTotalSummary.Height = BillObj.rowTotalSummary.Height - 25
            BillObj.cellRemarks.Text = "Remarks:- " & billNode.Attributes("AdditionalInformation").Value
            BillObj.cellStoreBrandName.Text = storeName
            ' Left caps each address line at 46 characters to fit its cell; shorter text is
            ' unchanged.
            BillObj.cellStoreAddress1.Text = Left(StoreDetailsNode.Attributes("Address1").Value & ", " & StoreDetailsNode.Attributes("Address2").Value, 46)
            BillObj.cellStoreAddress2.Text = Left(StoreDetailsNode.Attributes("Address3").Value & ", " & StoreDetailsNode.Attributes("CityName").Value & " - " & StoreDetailsNode.Attributes("Pincode").Value, 46)
            BillObj.cellStorePhoneNo.Text = "Phone : " & StoreDetailsNode.Attributes("LandLine").Value & "  Fax : " & StoreDetailsNode.Attributes("Fax").Value
            BillObj.cellStoreEMail.Text = "EMail  :" & StoreDetailsNode.Attributes("Email").Value

            ' With a CST number, lblPANNo keeps its designer text. Without one, the CST label
            ' shows the fixed PAN text instead and the PAN label is blanked.
            If StoreDetailsNode.Attributes("CSTNumber").Value <> "" Then
                BillObj.lblCSTNo.Text = "CSTNumber : " & StoreDetailsNode.Attributes("CSTNumber").Value
            Else
                BillObj.lblCSTNo.Text = "PAN : XXXXX0000X"
                BillObj.lblPANNo.Text = ""
            End If
            If StoreDetailsNode.Attributes("TINNumber").Value <> "" Then
                BillObj.lblTINNo.Text = "TIN Number: " & StoreDetailsNode.Attributes("TINNumber").Value
            Else
                BillObj.lblTINNo.Text = ""
            End If
            ' The title swap relies on the designer title containing "Credit". A return (TransId
            ' 2) later overwrites the title entirely.
            If Trim(Print_TransactionSeries) = "SC" Then
                BillObj.cellTitle.Text = BillObj.cellTitle.Text.Replace("Credit", "Cash")
            End If

            ' storeCity stays Nothing when the header has no StoreCity. Joined with &, it then adds
            ' nothing to the signatory and jurisdiction lines.
            If billNode.Attributes.GetNamedItem("StoreCity") IsNot Nothing Then
                storeCity = billNode.Attributes("StoreCity").Value
            End If
            ' The same test that gated the customer lookup, so custNode is set whenever this
            ' branch runs.
            If customerCode <> "" AndAlso customerCode <> 0 Then
                BillObj.cellCustomerName.Text = custNode.Attributes("CustomerName").Value
                BillObj.cellCustAddress1.Text = Left(custNode.Attributes("CAAddress1").Value, 46)
                BillObj.cellCustAddress2.Text = Left(custNode.Attributes("CAAddress2").Value, 46)
                BillObj.cellCustAddress3.Text = Left(custNode.Attributes("CAAddress3").Value, 46)
                BillObj.cellCustCityPincode.Text = Left(custNode.Attributes("CACityName").Value & " - " & custNode.Attributes("CAPinCode").Value, 46)
                BillObj.lblCustPhoneNo.Text = "Phone : " & custNode.Attributes("CALandLine").Value
                BillObj.lblCustMobileNo.Text = "Mobile : " & custNode.Attributes("CAMobile").Value

                If custNode.Attributes("TINNumber").Value <> "" Then
                    BillObj.lblCustTINNo.Text = "TIN : " & custNode.Attributes("TINNumber").Value
                Else
                    BillObj.lblCustTINNo.Text = ""
                End If
                If custNode.Attributes("CSTNumber").Value <> "" Then
                    BillObj.lblCustCSTNo.Text = "CST : " & custNode.Attributes("CSTNumber").Value
                Else
                    BillObj.lblCustCSTNo.Text = ""
                End If

                If custNode.Attributes("DLNumber").Value <> "" Then
                    BillObj.lblDLNo.Text = "DL  : " & custNode.Attributes("DLNumber").Value
                Else
                    BillObj.lblDLNo.Text = ""
                End If


            Else
                ' Walk-in bills take the name from the bill header, and the phone labels keep only
                ' their prefixes. The customer TIN and CST labels are not touched here and keep
                ' their designer text.
                BillObj.cellCustomerName.Text = billNode.Attributes("CustomerName").Value
                BillObj.cellCustAddress1.Text = ""
                BillObj.cellCustAddress2.Text = ""
                BillObj.cellCustAddress3.Text = ""
                BillObj.lblDLNo.Text = ""
                BillObj.lblCustPhoneNo.Text = "Phone : "
                BillObj.lblCustMobileNo.Text = "Mobile : "
            End If


            ' strPrecision is the format string for the tax-breakup totals. ReportPrecision is the
            ' binding format for rate, discount and tax columns.
            strPrecision = Helper.GetPrecision4Trans()
            ReportPrecision = Helper.GetPrecision4Reports()
            ' TransId 2 relabels the document as a return, replacing any earlier title change.
            If billNode.Attributes("TransId").Value = 2 Then
                BillObj.lblInvoiceNo.Text = "Return No"
                BillObj.lblInvoiceDate.Text = "Return Date"
                BillObj.cellTitle.Text = "Tax Return"
            End If
            BillObj.cellInvoiceNo.Text = invText
            BillObj.cellInvoiceDate.Text = Format(Print_TransactionDate, "dd-MM-yyyy")

            ' Line-level discounts are summed so they can be taken out of the header discount. The
            ' discount line then shows only the bill-level part.
            For Each dv In ds.Tables("Product").Rows
                ProdDiscAmt = ProdDiscAmt + Val(dv("PDiscountAmt"))
            Next

            ' DataMember "Product" makes the detail band repeat once per Product row. Each binding
            ' path is written as "Product.Column".
            BillObj.DataSource = ds
            BillObj.DataMember = "Product"


            BillObj.cellNo.DataBindings.Add("Text", ds, "Product.SNo")
            BillObj.cellProductName.DataBindings.Add("Text", ds, "Product.ProductName")
            BillObj.cellBatchDesc.DataBindings.Add("Text", ds, "Product.BatchDescription")
            BillObj.cellQty.DataBindings.Add("Text", ds, "Product.Quantity")
            BillObj.cellRate.DataBindings.Add("Text", ds, "Product.Price", ReportPrecision)
            BillObj.cellProdDisc.DataBindings.Add("Text", ds, "Product.PDiscountAmt", ReportPrecision)

            ' A per-store option value of "1" shows each line's tax symbol. Any other value shows
            ' the tax rate formatted with ReportPrecision.
            useTaxSymbol = Helper.GetOptionValue4ParamKey("UseTaxSymbol", StoreCode, Con, Nothing)
            If useTaxSymbol = "1" Then
                BillObj.cellVATDesc.DataBindings.Add("Text", ds, "Product.TaxSymbol")
            Else
                BillObj.cellVATDesc.DataBindings.Add("Text", ds, "Product.Tax", ReportPrecision)
            End If
            BillObj.cellVATAmt.DataBindings.Add("Text", ds, "Product.TaxAmount")
            BillObj.cellAmount.DataBindings.Add("Text", ds, "Product.GrossAmount")

            For Each dv In ds.Tables(0).Rows
                GrossAmt = GrossAmt + Val(dv("AmountWithOutProductDisc"))
            Next
            ' ROD and BillAmount come from the header and print with four decimals. The net amount
            ' may be reduced by the discount branch below.
            BillObj.cellROD.Text = String.Format("{0:F4}", Val(billNode.Attributes("ROD").Value))
            BillObj.cellNetAmt.Text = String.Format("{0:F4}", Val(billNode.Attributes("BillAmount").Value))
            ' The discount block runs when either the amount or the percentage is positive. For
            ' example, BillAmount 1000, DiscountAmount 150 and product discounts 50 give a
            ' discount of "100.0000" and a net amount of "900.0000". The label includes the
            ' percentage only when it is positive.
            If Val(billNode.Attributes("DiscountAmount").Value) > 0 Or Val(billNode.Attributes("DiscountPercentage").Value) > 0 Then
                If Val(billNode.Attributes("DiscountPercentage").Value) > 0 Then
                    BillObj.lblDiscPer.Text = "Discount " & billNode.Attributes("DiscountPercentage").Value & "%"
                    BillObj.cellNetAmt.Text = String.Format("{0:F4}", Val(BillObj.cellNetAmt.Text) - Val(billNode.Attributes("DiscountAmount").Value - ProdDiscAmt))
                    BillObj.cellDiscAmt.Text = String.Format("{0:F4}", Val(billNode.Attributes("DiscountAmount").Value) - ProdDiscAmt)
                Else
                    BillObj.cellNetAmt.Text = String.Format("{0:F4}", Val(BillObj.cellNetAmt.Text) - Val(billNode.Attributes("DiscountAmount").Value - ProdDiscAmt))
                    BillObj.lblDiscPer.Text = "Discount "
                    BillObj.cellDiscAmt.Text = String.Format("{0:F4}", Val(billNode.Attributes("DiscountAmount").Value) - ProdDiscAmt)
                End If
                ' Showing the ROD row restores the 25 taken from the summary height. The extra
                ' printed line is counted in ItemCount so one fewer padding row is added.
                BillObj.rowROD.Visible = True
                BillObj.rowTotalSummary.Height = BillObj.rowTotalSummary.Height + 25

                ItemCount = ItemCount + 1
            Else
                ' With no bill discount, the fourth tax-breakup row and the discount row are
                ' hidden; the layout code further down moves labels up to close the gap.
                BillObj.rowTaxBreakup4.Visible = False
                BillObj.rowDiscount.Visible = False
            End If
            'Fix to print right-hand side (tax break up) correctly for upto 4 taxes
            '================================================================================
            BillObj.lblheadamt.Text &= Helper.AmountInWords(Val(BillObj.cellNetAmt.Text))

            ' Each row of this table summarises one tax value. TaxDesc is the primary key so
            ' Rows.Find can merge lines that share a tax value.
            Dim dcol(1) As DataColumn
            dt = New DataTable("TaxTable")
            With dt

                .Columns.Add(New DataColumn("TaxDesc", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("TaxAmt", System.Type.GetType("System.Decimal")))
                .Columns.Add(New DataColumn("GrossAmount1", System.Type.GetType("System.Decimal")))
                .Columns.Add(New DataColumn("TotalAmount", System.Type.GetType("System.Decimal")))
                .Columns.Add(New DataColumn("TaxSymbol", System.Type.GetType("System.String")))
                .Columns.Add(New DataColumn("CESS", System.Type.GetType("System.Decimal")))
                .Columns.Add(New DataColumn("TNGSTAmount", System.Type.GetType("System.Decimal")))

            End With
            Dim dr As DataRow
            dcol(0) = dt.Columns("TaxDesc")
            dt.PrimaryKey = dcol
            For Each dv In ds.Tables(0).Rows
                ' Only lines with a positive price and positive tax amount enter the breakup. For
                ' example, two lines at tax 5 with tax amounts 10 and 15 and gross 200 and 300
                ' merge into one row with TaxAmt 25, GrossAmount1 500 and TotalAmount 525
                ' formatted with strPrecision.
                If Val(dv("Price")) > 0 And Val(dv("TaxAmount")) > 0 Then

                    dr = dt.Rows.Find(dv("Tax"))
                    If Not dr Is Nothing Then
                        dr("TaxAmt") = Val(dr("TaxAmt")) + Val(dv("TaxAmount"))
                        dr("GrossAmount1") = Val(dr("GrossAmount1")) + Val(dv("GrossAmount1"))
                        dr("TotalAmount") = Format(Val(dr("TaxAmt")) + Val(dr("GrossAmount1")), strPrecision)
                        dr("CESS") = Val(dr("CESS")) + dv("CESS")
                        dr("TNGSTAmount") = Val(dr("TNGSTAmount")) + dv("TNGSTAmount")
                    Else
                        dr = dt.NewRow
                        dr(0) = dv("Tax")
                        dr(1) = dv("TaxAmount")
                        dr(2) = dv("GrossAmount1")
                        dr(3) = Format(Val(dr(1)) + Val(dr(2)), strPrecision)
                        ' The symbol comes from the first line seen for each tax value. The
                        ' trailing space separates it from the description when the two are joined
                        ' for display.
                        dr(4) = dv("TaxSymbol") & " "
                        dr(5) = dv("CESS")
                        dr(6) = dv("TNGSTAmount")
                        dt.Rows.Add(dr)
                    End If
                    dt.AcceptChanges()

                End If
            Next
            ' Without taxed lines the tax description cell is cleared, and it still gets borders
            ' on all sides.
            If dt.Rows.Count = 0 Then
                BillObj.cellTaxDesc.Text = ""

            End If
            BillObj.cellTaxDesc.Borders = BorderSide.All

            Dim TaxBrdr As BorderSide = Nothing
            TaxBrdr = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom


            ' The first four tax values fill the designer's fixed cells 1 to 4. Each further value
            ' builds a new row inserted at index j+1 in both tblTaxBreakup and tblTotal.
            For j As Integer = 0 To dt.Rows.Count - 1
                dv = dt.Rows(j)

                Select Case j + 1
                    Case 1
                        BillObj.cellVatAmt1.Text = String.Format("{0:F4}", Val(dv("TaxAmt")))
                        BillObj.cellVatDesc1.Text = dv("TaxSymbol") & dv("TaxDesc")
                        BillObj.cellGrossAmt1.Text = String.Format("{0:F4}", dv("GrossAmount1"))
                        BillObj.cellGrossAmt1.Borders = TaxBrdr
                        BillObj.cellVatAmount1.Text = String.Format("{0:F4}", Val(dv("TNGSTAmount")))
                        BillObj.cellCessAmt1.Text = String.Format("{0:F4}", Val(dv("CESS")))

                    Case 2
                        BillObj.cellVatAmt2.Text = String.Format("{0:F4}", Val(dv("TaxAmt")))
                        BillObj.cellVatDesc2.Text = dv("TaxSymbol") & dv("TaxDesc")
                        BillObj.cellGrossAmt2.Text = String.Format("{0:F4}", dv("GrossAmount1"))
                        BillObj.cellGrossAmt2.Borders = TaxBrdr
                        BillObj.cellVatAmount2.Text = String.Format("{0:F4}", Val(dv("TNGSTAmount")))
                        BillObj.cellCessAmt2.Text = String.Format("{0:F4}", Val(dv("CESS")))

                    Case 3
                        BillObj.cellVatAmt3.Text = String.Format("{0:F4}", Val(dv("TaxAmt")))
                        BillObj.cellVatDesc3.Text = dv("TaxSymbol") & dv("TaxDesc")
                        BillObj.cellGrossAmt3.Text = String.Format("{0:F4}", dv("GrossAmount1"))
                        BillObj.cellGrossAmt3.Borders = TaxBrdr
                        BillObj.cellVatAmount3.Text = String.Format("{0:F4}", Val(dv("TNGSTAmount")))
                        BillObj.cellCessAmt3.Text = String.Format("{0:F4}", Val(dv("CESS")))

                    Case 4
                        BillObj.cellVatAmt4.Text = String.Format("{0:F4}", Val(dv("TaxAmt")))
                        BillObj.cellVatDesc4.Text = dv("TaxSymbol") & dv("TaxDesc")
                        BillObj.cellGrossAmt4.Text = String.Format("{0:F4}", dv("GrossAmount1"))
                        BillObj.cellGrossAmt4.Borders = TaxBrdr
                        BillObj.cellVatAmount4.Text = String.Format("{0:F4}", Val(dv("TNGSTAmount")))
                        BillObj.cellCessAmt4.Text = String.Format("{0:F4}", Val(dv("CESS")))
                        ' A fourth tax value fixes the summary height at 125 and shows the fourth
                        ' breakup row. If the ROD row is hidden, a blank three-cell row is added
                        ' to tblTotal so it gains a line beside the extra breakup row.
                        BillObj.rowTotalSummary.Height = 125
                        BillObj.rowTaxBreakup4.Visible = True
                        If Not BillObj.rowROD.Visible Then
                            Dim row As New XRTableRow
                            row.Height = 25
                            Dim cell As New XRTableCell
                            cell.Width = 90
                            cell.Borders = BorderSide.Bottom
                            row.Cells.Add(cell)
                            cell = New XRTableCell
                            cell.Width = 84
                            cell.Borders = BorderSide.Bottom
                            row.Cells.Add(cell)
                            cell = New XRTableCell
                            cell.Width = 90
                            cell.Borders = BorderSide.Right Or BorderSide.Bottom
                            row.Cells.Add(cell)
                            BillObj.tblTotal.Rows.Add(row)
                        End If


                    ' From the fifth tax value on, a breakup row (description, gross, tax) goes
                    ' into tblTaxBreakup and a blank three-cell row into tblTotal at the same
                    ' index. Each pair counts as one more printed line in ItemCount. The tax
                    ' amount here uses the named Fixed format rather than F4.
                    Case Else
                        Dim row As New XRTableRow
                        row.Height = 25
                        Dim cell As New XRTableCell
                        cell.Text = dv("TaxSymbol") & dv("TaxDesc")
                        cell.Width = 85
                        cell.Borders = BorderSide.Bottom
                        row.Cells.Add(cell)

                        cell = New XRTableCell
                        cell.Text = dv("GrossAmount1")
                        cell.Width = 70
                        cell.TextAlignment = TextAlignment.MiddleRight
                        cell.Borders = BorderSide.Bottom
                        row.Cells.Add(cell)

                        cell = New XRTableCell
                        cell.Text = Format(Val(dv("TaxAmt")), "FIXED")
                        cell.Width = 65
                        cell.TextAlignment = TextAlignment.MiddleRight
                        cell.Borders = BorderSide.Bottom
                        row.Cells.Add(cell)
                        BillObj.tblTaxBreakup.Rows.Insert(j + 1, row)
                        row = New XRTableRow
                        row.Height = 25
                        cell = New XRTableCell
                        cell.Width = 90
                        cell.Borders = BorderSide.Bottom
                        row.Cells.Add(cell)
                        cell = New XRTableCell
                        cell.Width = 84
                        cell.TextAlignment = TextAlignment.MiddleRight
                        cell.Borders = BorderSide.Bottom
                        row.Cells.Add(cell)
                        cell = New XRTableCell
                        cell.Width = 90
                        cell.TextAlignment = TextAlignment.MiddleRight
                        cell.Borders = BorderSide.Right Or BorderSide.Bottom
                        row.Cells.Add(cell)
                        BillObj.tblTotal.Rows.Insert(j + 1, row)
                        ItemCount = ItemCount + 1
                End Select

            Next
            ' These shifts close gaps left by hidden rows. A hidden ROD row moves the
            ' amount-in-words label up 25 and makes it 25 taller. A hidden discount row moves that
            ' label and every footer label up another 25.
            If BillObj.rowROD.Visible = False Then
                BillObj.lblheadamt.Top = BillObj.lblheadamt.Top - 25
                BillObj.lblheadamt.Height = BillObj.lblheadamt.Height + 25
            End If
            If BillObj.rowDiscount.Visible = False Then
                BillObj.lblheadamt.Top = BillObj.lblheadamt.Top - 25
                BillObj.lblFooter1.Top = BillObj.lblFooter1.Top - 25
                BillObj.lblFooter2.Top = BillObj.lblFooter2.Top - 25
                BillObj.lblDecl.Top = BillObj.lblDecl.Top - 25
                BillObj.lblJur.Top = BillObj.lblJur.Top - 25
                BillObj.lblRegdOffice.Top = BillObj.lblRegdOffice.Top - 25
            End If

            ' Blank rows pad the bound table to 17 printed lines, counting the extra summary lines
            ' in ItemCount. For example, 10 products with a discount and five tax values give an
            ' ItemCount of 12, so 5 blank rows are added. Adding rows after binding still works
            ' because the report reads the DataSet when it renders.
            If ItemCount < 17 Then
                For i = 1 To 17 - ItemCount
                    dr = ds.Tables(0).NewRow
                    ds.Tables(0).Rows.Add(dr)
                Next


            End If

            BillObj.lblFooter1.Text = "Remarks:" & vbCrLf
            BillObj.lblFooter1.Text &= "Being sales made against invoice no : " & invText
            BillObj.lblFooter2.Text = "TERMS & CONDITIONS" & vbCrLf
            BillObj.lblFooter2.Text &= "1, Goods once sold will not be taken back or exchanged" & vbCrLf
            BillObj.lblFooter2.Text &= "2, In case goods are returned with authorisation, such goods will be taken back only if they have not been removed from the original packing" & vbCrLf
            BillObj.lblFooter2.Text &= "3, Bill along with waranty card is required for servicing" & vbCrLf
            BillObj.lblFooter2.Text &= "4, Terms & conditions of waranty or as per waranty card" & vbCrLf
            Dim signatoryFirm As String
            ' storeCity comes from the bill header. PadLeft(182) right-aligns the signatory line
            ' within 182 characters after "Declaration", while a longer string is left unchanged.
            signatoryFirm = String.Concat(" for Bribero Music House - ", storeCity)

            BillObj.lblDecl.Text = String.Concat("Declaration", signatoryFirm.PadLeft(182), vbCrLf)
            BillObj.lblDecl.Text &= "We declare that this invoice shows the actual price of the "
            BillObj.lblDecl.Text &= vbCrLf & "goods described and that all particulars are true and correct"
            BillObj.lblDecl.Text &= vbCrLf & "Authorised Signatory".PadLeft(209)

            ' The jurisdiction line also uses storeCity, so a header without StoreCity leaves a
            ' gap in the text.
            BillObj.lblJur.Text = "SUBJECT TO " & storeCity & " JURISDICTION"
            BillObj.lblRegdOffice.Text = "Regd Office : "
            BillObj.lblRegdOffice.Text &= "Bribero music House, 1st Floor, Example Plaza, Sample Road, Example City 000000 Ph : +00 000 0000000, Fax : +00 000 0000000"
            BillObj.lblRegdOffice.TextAlignment = TextAlignment.MiddleCenter

            ' The returned report holds the DataSet and all text, and needs nothing from the
            ' connection closed below.
            Return BillObj


        Catch ex As Exception
            ' Failures are passed back to the caller, while the Finally block still closes the
            ' connection on both success and failure.
            Throw ex
        Finally
            If Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try
    End Function
#End Region

End Class
End Namespace
