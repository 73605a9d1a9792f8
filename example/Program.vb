''' <summary>
''' The host's part: prints one bill through the Bribero plug-in and exports it as text.
''' Arguments: store code, series, number, date (yyyy-MM-dd), output file.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        Try
            Dim billPrint As IBillPrint = New Bill.Transaction.Bribero()
            billPrint.StoreCode = CInt(args(0))
            billPrint.TransactionSeries = args(1)
            billPrint.TransactionNumber = CInt(args(2))
            billPrint.TransactionDate = DateTime.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
            billPrint.FilePath = args(4)
            Dim report As XtraReport = CType(billPrint.CreatePrint(), XtraReport)
            report.ExportToText(billPrint.FilePath)
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module
