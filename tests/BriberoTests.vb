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
    End Sub

End Class
