''' <summary>Puts bills into the test database and prints them as the host program does.</summary>
Friend Module Bills

    Friend ReadOnly BillDate As New DateTime(2026, 12, 1)

    ' A padding row of the 17-line item grid: nine empty cells.
    Friend Const BlankRow As String = " |  |  |  |  |  |  |  | "

    ' Runs one statement whose values are @p0, @p1, ...
    Friend Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As DbConnection = Helper.GetConnection()
            con.Open()
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim param As DbParameter = cmd.CreateParameter()
                param.ParameterName = "p" & i
                param.Value = values(i)
                cmd.Parameters.Add(param)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Stores 1 and 2 (2 prints tax symbols), customer 7 and the client's name.
    Friend Sub AddStoresAndCustomer()
        Execute("INSERT INTO Store VALUES (@p0, 'Main Store', 'Bribero Music', '12 Sample Road', 'Example Plaza', 'Block B', 'Example City', '600001', '044 1234567', '044 7654321', 'store@example.com', '', 'TIN-1'), (@p1, 'Second Store', '', '', '', '', 'Example Town', '', '', '', '', '', '') ON CONFLICT DO NOTHING", 1, 2)
        Execute("INSERT INTO Customer VALUES (@p0, 'Asha Rao', '5 Lake View', 'Second Street', 'Near Park', 'Example City', '600002', '044 1111111', '90000 00000', 'CTIN-7', '', 'DL-7') ON CONFLICT DO NOTHING", 7)
        Execute("INSERT INTO OptionParameter VALUES (1, @p0, '0'), (2, @p0, '1') ON CONFLICT DO NOTHING", "UseTaxSymbol")
        Execute("INSERT INTO Setup SELECT @p0 WHERE NOT EXISTS (SELECT 1 FROM Setup)", "Demo")
    End Sub

    ' A bill of series SC on BillDate, replacing any earlier one with the same number.
    Friend Sub AddBill(ByVal store As Integer, ByVal number As Integer, Optional ByVal customerCode As Integer = 0, Optional ByVal customerName As String = "", Optional ByVal transId As Integer = 1, Optional ByVal billAmount As Decimal = 0, Optional ByVal discountAmount As Decimal = 0, Optional ByVal discountPercentage As Decimal = 0)
        Execute("DELETE FROM BillDetail WHERE StoreCode = @p0 AND TransactionNumber = @p1", store, number)
        Execute("DELETE FROM BillHeader WHERE StoreCode = @p0 AND TransactionNumber = @p1", store, number)
        Execute("INSERT INTO BillHeader (StoreCode, TransactionSeries, TransactionNumber, TransactionDate, CustomerCode, CustomerName, TransId, BillAmount, DiscountAmount, DiscountPercentage) VALUES (@p0, 'SC', @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                store, number, BillDate, customerCode, customerName, transId, billAmount, discountAmount, discountPercentage)
    End Sub

    ' One bill line; a line that is not billed is a sub-line of the billed line above it.
    Friend Sub AddLine(ByVal store As Integer, ByVal number As Integer, ByVal sNo As Integer, ByVal billed As Boolean, ByVal name As String, ByVal price As Decimal, Optional ByVal tax As Decimal = 0, Optional ByVal symbol As String = "", Optional ByVal discount As Decimal = 0)
        Dim taxAmount As Decimal = Math.Round(price * tax / 100, 2)
        Execute("INSERT INTO BillDetail (StoreCode, TransactionSeries, TransactionNumber, TransactionDate, SNo, IsBilledItem, ProductName, Quantity, Price, PDiscountAmt, Tax, TaxSymbol, TaxAmount, GrossAmount, GrossAmount1, AmountWithOutProductDisc) VALUES (@p0, 'SC', @p1, @p2, @p3, @p4, @p5, 1, @p6, @p7, @p8, @p9, @p10, @p11, @p6, @p11)",
                store, number, BillDate, sNo, billed, name, price, discount, tax, symbol, taxAmount, price + taxAmount)
    End Sub

    ' The filled report for a bill of series SC on BillDate.
    Friend Function Print(ByVal store As Integer, ByVal number As Integer) As RBill4Bribero
        Dim billPrint As Shopaid.Interfaces.IBillPrint = New Bill.Transaction.Bribero()
        billPrint.StoreCode = store
        billPrint.TransactionSeries = "SC"
        billPrint.TransactionNumber = number
        billPrint.TransactionDate = BillDate
        Return CType(billPrint.CreatePrint(), RBill4Bribero)
    End Function

    ' The report's lines as ExportToText writes them.
    Friend Function Export(ByVal report As RBill4Bribero) As String()
        Dim path As String = System.IO.Path.GetTempFileName()
        report.ExportToText(path)
        Dim lines() As String = File.ReadAllLines(path)
        File.Delete(path)
        Return lines
    End Function

End Module
