' Does the host's part for one bill: sets the bill on a ZaltaVan, calls CreatePrint and writes the report as text.
' Usage: Example.exe storeCode transactionDate(yyyy-MM-dd) series number [outputPath]
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("Usage: Example.exe storeCode transactionDate(yyyy-MM-dd) series number [outputPath]")
            Return 2
        End If
        Dim plugIn As New Fennoren.Bill.Transaction.ZaltaVan
        Dim bill As Fennoren.Shopaid.Interfaces.IBillPrint = plugIn
        bill.StoreCode = CInt(args(0))
        bill.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        bill.TransactionSeries = args(2)
        bill.TransactionNumber = CInt(args(3))
        If args.Length > 4 Then
            bill.FilePath = args(4)
        End If

        Dim report As DevExpress.XtraReports.UI.XtraReport
        Try
            report = plugIn.CreatePrint()
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        Using output As IO.Stream = If(bill.FilePath Is Nothing, Console.OpenStandardOutput(), IO.File.Create(bill.FilePath))
            report.ExportToText(output)
        End Using
        Return 0
    End Function

End Module
