''' <summary>The rules the bill print's jobs rest on.</summary>
Public Class RuleTests

    Public Sub New()
        AddStoresAndCustomer()
    End Sub

    <Fact>
    Public Sub BillDiscountByPercentageOrAmountLessProductDiscounts()
        AddBill(1, 111, billAmount:=1000, discountAmount:=150, discountPercentage:=10)
        AddLine(1, 111, 1, True, "Guitar", 1000, discount:=50)
        AddBill(1, 112, billAmount:=1000, discountAmount:=150)
        AddLine(1, 112, 1, True, "Guitar", 1000, discount:=50)

        Dim byPercentage() As String = Export(Print(1, 111))
        Dim byAmount() As String = Export(Print(1, 112))

        Assert.Contains("Discount 10.00% | 100.0000", byPercentage)
        Assert.Contains("Net Amount               | 900.0000", byPercentage)
        Assert.Contains("Discount  | 100.0000", byAmount)
        Assert.Contains("Net Amount               | 900.0000", byAmount)
        ' The discount line takes a line of the item grid: 1 product + 1 + 15 blank rows.
        Assert.Equal(15, byAmount.Count(Function(line) line = BlankRow))
    End Sub

    <Fact>
    Public Sub TaxBreakupHasFourFixedRowsAndOneMorePerRate()
        Dim rates() As Decimal = {5, 12.5D, 18, 28, 40, 50}
        AddBill(1, 113, billAmount:=163.5D)
        AddBill(1, 114, billAmount:=253.5D)
        For i As Integer = 0 To 5
            If i < 4 Then AddLine(1, 113, i + 1, True, "Item " & i, 100, rates(i), "ABCDEF"(i))
            AddLine(1, 114, i + 1, True, "Item " & i, 100, rates(i), "ABCDEF"(i))
        Next

        Dim fourRates() As String = Export(Print(1, 113))
        Dim sixRates() As String = Export(Print(1, 114))

        Assert.Contains("D 28.00 | 100.0000 | 0.0000 | 0.0000 | 28.0000", fourRates)
        Assert.Contains("D 28.00 | 100.0000 | 0.0000 | 0.0000 | 28.0000", sixRates)
        Assert.Contains("E 40.00 | 100.00 | 40.00", sixRates)
        Assert.Contains("F 50.00 | 100.00 | 50.00", sixRates)
        ' Each rate past the fourth takes a line of the item grid: 6 products + 2 + 9 blank rows.
        Assert.Equal(9, sixRates.Count(Function(line) line = BlankRow))
    End Sub

    <Fact>
    Public Sub UseTaxSymbolOnePrintsSymbolOtherwiseRate()
        AddBill(1, 115, billAmount:=105)
        AddLine(1, 115, 1, True, "Capo", 100, 5, "A")
        AddBill(2, 115, billAmount:=105)
        AddLine(2, 115, 1, True, "Capo", 100, 5, "A")

        Assert.Contains("1 | Capo |  | 1 | 100.00 | 5.00 | 5.00 | 0.00 | 105.00", Export(Print(1, 115)))
        Assert.Contains("1 | Capo |  | 1 | 100.00 | A | 5.00 | 0.00 | 105.00", Export(Print(2, 115)))
    End Sub

    <Fact>
    Public Sub MissingDetailStoreOrCustomerRaisesItsOwnReply()
        AddBill(1, 116)
        AddBill(9, 117)
        AddLine(9, 117, 1, True, "Capo", 100)
        AddBill(1, 118, customerCode:=8)
        AddLine(1, 118, 1, True, "Capo", 100)

        Assert.Equal("No such bill - ssp_BillCopyDetail4Print", Assert.Throws(Of ApplicationException)(Function() Print(1, 116)).Message)
        Assert.Equal("No such store - ssp_GetStoreDetails4PrintOut", Assert.Throws(Of ApplicationException)(Function() Print(9, 117)).Message)
        Assert.Equal("No such customer - ssp_GetCustomerDetails4PrintOut", Assert.Throws(Of ApplicationException)(Function() Print(1, 118)).Message)
    End Sub

End Class
