''' <summary>The bill print's jobs, each through Bribero.CreatePrint and the exported text.</summary>
Public Class BriberoTests

    Public Sub New()
        AddStoresAndCustomer()
    End Sub

    <Fact>
    Public Sub PrintsTaxInvoiceForRegisteredCustomer()
        AddBill(1, 101, customerCode:=7, billAmount:=125180.5D)
        AddLine(1, 101, 1, True, "Guitar", 119000, 5, "A")
        AddLine(1, 101, 2, False, "Strings", 200, 12.5D, "B")
        AddLine(1, 101, 3, False, "Picks", 4.89D, 12.5D, "B")

        Dim lines() As String = Export(Print(1, 101))

        Assert.Contains("Bribero Music", lines)
        Assert.Contains("12 Sample Road, Example Plaza", lines)
        Assert.Contains("Block B, Example City - 600001", lines)
        Assert.Contains("Asha Rao", lines)
        Assert.Contains("5 Lake View", lines)
        Assert.Contains("Example City - 600002 | DL  : DL-7", lines)
        Assert.Contains("Invoice No | SC101", lines)
        Assert.Contains("Invoice Date | 01-12-2026", lines)
        Assert.Contains("1 | Guitar |  | 1 | 119000.00 | 5.00 | 5950.00 | 0.00 | 124950.00", lines)
        Assert.Contains("1.1 | Strings |  | 1 | 200.00 | 12.50 | 25.00 | 0.00 | 225.00", lines)
        Assert.Contains("1.2 | Picks |  | 1 | 4.89 | 12.50 | 0.61 | 0.00 | 5.50", lines)
        Assert.Contains("Net Amount               | 125180.5000", lines)
        Assert.Contains("Amount Chargeable (in words) : -Rupees One Lakh Twenty Five Thousand One Hundred Eighty and Paise Fifty Only", lines)
        Assert.Contains("TERMS & CONDITIONS", lines)
        Assert.Equal(14, lines.Count(Function(line) line = BlankRow))
    End Sub

    <Fact>
    Public Sub PrintsWalkInBillWithHeadersNameAndNoAddress()
        ' Bill 102 has customer code 0; bill 105 has none, so its header gives an empty code.
        For Each number As Integer In {102, 105}
            AddBill(1, number, customerName:="Walk-in Buyer", billAmount:=105)
            AddLine(1, number, 1, True, "Capo", 100, 5, "A")
        Next
        Execute("UPDATE BillHeader SET CustomerCode = NULL WHERE StoreCode = @p0 AND TransactionNumber = @p1", 1, 105)

        For Each number As Integer In {102, 105}
            Dim lines() As String = Export(Print(1, number))

            Assert.Equal({"Walk-in Buyer", "", "", ""}, lines.SkipWhile(Function(line) line <> "Walk-in Buyer").Take(4))
        Next
    End Sub

    <Fact>
    Public Sub PrintsTaxReturn()
        AddBill(1, 103, transId:=2, billAmount:=105)
        AddLine(1, 103, 1, True, "Capo", 100, 5, "A")

        Dim lines() As String = Export(Print(1, 103))

        Assert.Contains("Tax Return", lines)
        Assert.Contains("Return No | SC103", lines)
        Assert.Contains("Return Date | 01-12-2026", lines)
    End Sub

    <Fact>
    Public Sub PrintsZeroRateAndAmountBlankAndSubLineSerialRight()
        AddBill(1, 104, billAmount:=105)
        AddLine(1, 104, 1, True, "Capo", 100, 5, "A")
        AddLine(1, 104, 2, False, "Free Picks", 0)

        Dim report As RBill4Bribero = Print(1, 104)
        Dim lines() As String = Export(report)

        Assert.Contains("1.1 | Free Picks |  | 1 |  | 0.00 | 0.00 | 0.00 | ", lines)
        Assert.Equal(TextAlignment.MiddleRight, report.cellNo.TextAlignment)
    End Sub

    <Fact>
    Public Sub MissingBillRaisesApplicationException()
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(1, 999))

        Assert.Equal("No such bill - ssp_BillCopyHeader4Print", ex.Message)
    End Sub

End Class
