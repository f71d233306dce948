Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>
''' Prints bills through ZaltaVan.CreatePrint as the host does, each test on a database file of its own. The tests
''' point the host's setting FENNOREN_DB at their file, so they share one collection and never run in parallel.
''' </summary>
<Collection("FENNOREN_DB")>
Public Class ZaltaVanTests
    ''' <summary>
    ''' Seed rows appended to the schema script. Store 1 supplies the warehouse block. Store 3's
    ''' city 99 has no City row. Customer 7 has only buyer address columns, while customer 8 also
    ''' has delivery columns. Bill A127 has no detail rows, and store 9 has a bill but no Store row.
    ''' The walk-in bills leave their header columns NULL.
    ''' </summary>
    Private Const Rows As String = "
        INSERT INTO City VALUES (1, 'Chennai'), (2, 'Coimbatore');
        INSERT INTO Store VALUES (1, 'Central Warehouse', 'Traders HO', '14 Harbour Road', 'Royapuram', 'Near Harbour', 1, '600013', '044-1', '044-2', 'ho@x.example', 'TIN-1', 'CST-1'),
            (2, 'Race Course Shop', 'Traders', '3 Race Course Road', 'Gopalapuram', 'Opposite Park', 2, '641018', '0422-1', '0422-2', 'shop@x.example', 'TIN-2', 'CST-2'),
            (3, 'Corner Shop', NULL, '5 Hill Street', 'Town Hall', 'Near Clock', 99, '641001', NULL, NULL, NULL, NULL, NULL);
        INSERT INTO Customer (CustomerCode, CustomerName, CAAddress1, CAAddress2, CAAddress3, CACity, CAPincode, CAMobile, CALandLine, CARemarks, TINNumber, CSTNumber)
            VALUES (7, 'Lotus Clinic', '22 Lake View Street', 'Saibaba Colony', 'First Floor', 2, '641011', '98400', '0422-9', 'Dr. Meena', 'TIN-7', 'CST-7');
        INSERT INTO Customer (CustomerCode, CustomerName, CAAddress1, CACity, CAPincode, DAAddress1, DAAddress2, DAAddress3, DACity, DAPincode, DAMobile)
            VALUES (8, 'Rose Pharmacy', '1 Main Road', 2, '641002', 'Godown 4', 'Port Trust Yard', 'Gate 2', 1, '600001', '99400');
        INSERT INTO OptionGroup VALUES (1, 'Bill');
        INSERT INTO OptionParameter VALUES (1, 1, 'BillFormat', 'ZaltaVan'), (2, 1, 'DecimalPlaces4Trans', '2'), (3, 1, 'DecimalPlaces4Reports', '2');
        INSERT INTO NumberSeries VALUES (1, 'A'), (2, 'R');
        INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, TransId, CustomerCode, CustomerName, OrderSeries, OrderNumber, OrderDate, LRNumber, DeliveryDate, Transport, AdditionalInformation, ROD, DiscountAmount, BillAmount)
            VALUES (2, '2026-12-01', 'A', 125, 1, 7, 'Lotus Clinic', 'PO/', '4471', '28-11-2026', 'LR-5521', '02-12-2026', 'Parcel Service', 'Festival offer', -0.25, 34.25, 1234.567),
            (2, '2026-12-01', 'A', 126, 1, 8, 'Rose Pharmacy', '', '88', '', '', '', '', '', 0, 0, 100),
            (3, '2026-12-01', 'A', 7, 1, NULL, 'Walk-in Buyer', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
            (2, '2026-12-01', 'R', 12, 2, NULL, 'Walk-in Buyer', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100),
            (2, '2026-12-01', 'A', 127, 1, NULL, 'No Lines', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100),
            (9, '2026-12-01', 'A', 1, 1, NULL, 'No Store', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100);
        INSERT INTO BillDetail VALUES (2, '2026-12-01', 'A', 125, 1, 101, 'Digital Thermometer', 'dt-1002', 2, 250, 500, 500, '12.5%', 62.5),
            (2, '2026-12-01', 'A', 125, 2, 101, 'Digital Thermometer', 'dt-1001', 1, 250, 250, 250, '12.5%', 31.25),
            (2, '2026-12-01', 'A', 125, 3, 205, 'Blood Pressure Monitor', 'bp-77', 1, 1800, 1800, 1800, '5%', 90),
            (2, '2026-12-01', 'A', 126, 1, 205, 'Blood Pressure Monitor', 'bp-78', 1, 100, 100, 100, '5%', 5),
            (3, '2026-12-01', 'A', 7, 1, 205, 'Blood Pressure Monitor', 'bp-79', 1, 100, 100, 100, '5%', 5),
            (2, '2026-12-01', 'R', 12, 1, 205, 'Blood Pressure Monitor', 'bp-77', 1, 100, 100, 100, '5%', 5),
            (9, '2026-12-01', 'A', 1, 1, 205, 'Blood Pressure Monitor', 'bp-80', 1, 100, 100, 100, '5%', 5);"

    ''' <summary>
    ''' Builds a fresh database, points the host at it and returns the report from CreatePrint, so
    ''' each test checks one printed bill from a known state.
    ''' </summary>
    Private Shared Function Print(ByVal storeCode As Integer, ByVal series As String, ByVal number As Integer) As RBill4ZaltaVan
        ' A new GUID name per call keeps every test's database separate, even though they all use
        ' the same temp directory.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
        Using con As New SqliteConnection("Data Source=" & file)
            con.Open()
            Using cmd As SqliteCommand = con.CreateCommand()
                ' schema.sql is read from the test output directory, and the schema plus seed rows
                ' run as a single batch through one ExecuteNonQuery.
                cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")) & Rows
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The variable is process-wide and is set only after the seeding connection is disposed.
        ' This is why the class sits in the FENNOREN_DB collection and its tests run one at a
        ' time.
        Environment.SetEnvironmentVariable("FENNOREN_DB", "Data Source=" & file)
        Try
            Dim bill As New ZaltaVan
            bill.StoreCode = storeCode
            ' The date must match the BillDate of the seed rows. It is printed back as
            ' "01-Dec-2026".
            bill.TransactionDate = New Date(2026, 12, 1)
            bill.TransactionSeries = series
            bill.TransactionNumber = number
            Return bill.CreatePrint()
        Finally
            ' Runs whether CreatePrint returns or throws, so the failing theory cases also remove
            ' their file.
            IO.File.Delete(file)
        End Try
    End Function

    <Fact>
    Public Sub CustomersSale_PrintsStoresBuyerFoldedLinesAndTotals()
        Dim report As RBill4ZaltaVan = Print(2, "A", 125)

        Assert.Equal("A125", report.InvoiceNo.Text)
        Assert.Equal("01-Dec-2026", report.Dated.Text)
        Assert.Equal("TAX INVOICE", report.cellTitle.Text)
        ' Store 2 has a brand name, "Traders", which is used for the first header line, the store
        ' label and the signature.
        Assert.Equal({"Traders", "3 Race Course Road, Gopalapuram", "Opposite Park, ", "Coimbatore - 641018", "Phone : 0422-1  Fax : 0422-2", "EMail  :shop@x.example", "Traders", "Traders"},
                     {report.Haddress1.Text, report.Haddress2.Text, report.Haddress3.Text, report.Haddress4.Text, report.HTel.Text, report.HMail.Text, report.lblStoreName.Text, report.lblSign.Text})
        ' The warehouse block comes from store 1. Its landmark, city and pincode share one line:
        ' "Near Harbour, Chennai - 600013".
        Assert.Equal({"Traders HO", "14 Harbour Road, Royapuram", "Near Harbour, Chennai - 600013", "EMail  :ho@x.example"},
                     {report.Waddress1.Text, report.Waddress2.Text, report.Waddress3.Text, report.WMail.Text})
        ' The customer has no delivery address: the buyer's address is printed there too.
        Dim buyer As String() = {"22 Lake View Street", "Saibaba Colony", "First Floor", "Coimbatore - 641011"}
        Assert.Equal("Lotus Clinic", report.BName.Text)
        Assert.Equal(buyer, {report.Baddress1.Text, report.Baddress2.Text, report.Baddress3.Text, report.Baddress4.Text})
        Assert.Equal(buyer, {report.DAddress1.Text, report.DAddress2.Text, report.DAddress3.Text, report.DAddress4.Text})
        Assert.Equal({"PO/4471", "28-11-2026", "LR-5521", "02-12-2026", "Parcel Service", "Festival offer"},
                     {report.PONo.Text, report.PODate.Text, report.DDoc.Text, report.DDate.Text, report.DThrough.Text, report.remarks.Text})
        ' The contact person comes from CARemarks and the telephone from CAMobile. The first TIN
        ' and CST pair belongs to the customer, the second to store 2.
        Assert.Equal({"Dr. Meena", "98400", "TIN-7", "CST-7", "TIN-2", "CST-2"},
                     {report.CPPerson.Text, report.CCTel.Text, report.VatNo.Text, report.CSTNo.Text, report.VatTin.Text, report.CCSTNo.Text})

        Dim lines As Data.DataTable = report.DataSource
        Assert.Equal(2, lines.Rows.Count)
        ' The two Digital Thermometer rows fold into one line. Quantity is 2+1=3, gross
        ' 500+250=750 and tax 62.5+31.25=93.75, giving 750+93.75=843.75. The serials are
        ' uppercased and sorted as "DT-1001,DT-1002", and the rate "12.5%" is shown without its
        ' sign.
        Assert.Equal({1, "Digital Thermometer", 3D, 250D, 750D, "12.5", "93.75", 843.75D, "DT-1001,DT-1002"}, lines.Rows(0).ItemArray)
        Assert.Equal({2, "Blood Pressure Monitor", 1D, 1800D, 1800D, "5", "90.00", 1890D, "BP-77"}, lines.Rows(1).ItemArray)
        ' Quantity is 3+1=4 and gross is 750+1800=2550. Tax is 93.75+90=183.75, making 2733.75.
        ' BillAmount 1234.567 is rounded to two places, matching DecimalPlaces4Reports, and prints
        ' as 1234.57.
        Assert.Equal({"4.00", "2550.00", "183.75", "2733.75", "-0.25", "34.25", "1234.57"},
                     {report.TotQty.Text, report.TotGross.Text, report.totTax.Text, report.totAmount.Text, report.roundof.Text, report.lblDisAmt.Text, report.billAmt.Text})
        ' The words read the rounded 1234.57, with the 57 after the decimal point given as paise.
        Assert.Equal("ONE THOUSAND TWO HUNDRED THIRTY FOUR AND FIFTY SEVEN PAISE ONLY", report.AmtWord.Text)

        ' Written out, each line is bound to its row through the report's money format, and the declaration prints.
        Dim output As New IO.MemoryStream
        ' Rendering the report to a stream checks the bound output, not just the DataTable values.
        report.ExportToText(output)
        Dim printed As String = System.Text.Encoding.UTF8.GetString(output.ToArray())
        ' The row holds 3D and 250D, yet the export shows 3.00 and 250.00, so the money format is
        ' applied at binding. The tax strings print as stored, and the serials follow on the next
        ' output line.
        Assert.Contains("1 | Digital Thermometer | 3.00 | 250.00 | 750.00 | 12.5 | 93.75 | 843.75" & Environment.NewLine & " | DT-1001,DT-1002 |", printed)
        Assert.Contains(report.XrLabel1.Text, printed)
        Assert.StartsWith("We declare", report.XrLabel1.Text)
    End Sub

    <Fact>
    Public Sub CustomerWithDeliveryAddress_PrintsItsOwnDeliveryBlock()
        Dim report As RBill4ZaltaVan = Print(2, "A", 126)

        ' Customer 8 has its own delivery columns. DACity 1 resolves to Chennai, and the delivery
        ' telephone comes from DAMobile 99400.
        Assert.Equal({"Godown 4", "Port Trust Yard", "Gate 2", "Chennai - 600001", "99400"},
                     {report.DAddress1.Text, report.DAddress2.Text, report.DAddress3.Text, report.DAddress4.Text, report.CTel.Text})
        ' The buyer block still uses the customer's own address columns, with CACity 2,
        ' Coimbatore.
        Assert.Equal("Coimbatore - 641002", report.Baddress4.Text)
        ' An order number without a series is printed alone.
        Assert.Equal({"88", "", ""}, {report.PONo.Text, report.PODate.Text, report.CCTel.Text})
    End Sub

    <Fact>
    Public Sub WalkInBillWithBlanks_PrintsBuyersNameStoreNameAndZeros()
        Dim report As RBill4ZaltaVan = Print(3, "A", 7)

        Assert.Equal({"Walk-in Buyer", "", "", "", ""},
                     {report.BName.Text, report.Baddress1.Text, report.Baddress2.Text, report.Baddress3.Text, report.Baddress4.Text})
        ' No brand name: the store's name. A city that is not there: blank.
        Assert.Equal({"Corner Shop", " - 641001"}, {report.Haddress1.Text, report.Haddress4.Text})
        ' The NULL ROD, DiscountAmount and BillAmount print as 0.00, and the words read "ZERO
        ' ONLY".
        Assert.Equal({"0.00", "0.00", "0.00", "ZERO ONLY"}, {report.roundof.Text, report.lblDisAmt.Text, report.billAmt.Text, report.AmtWord.Text})
    End Sub

    <Fact>
    Public Sub Return_IsCaptionedAsReturn()
        Dim report As RBill4ZaltaVan = Print(2, "R", 12)

        ' Series R gives the return captions in place of the invoice captions, while the number
        ' keeps its series prefix.
        Assert.Equal({"R12", "Return No", "Return Date", "Tax Return"},
                     {report.InvoiceNo.Text, report.lblInvoice.Text, report.lblInvoicedate.Text, report.cellTitle.Text})
    End Sub

    ''' <summary>
    ''' Each case stops at a different stage. A999 has no header row, A127 has a header but no
    ''' lines, and store 9 has a bill but no Store row. The message names the bill or store, then
    ''' the procedure and number as reported.
    ''' </summary>
    <Theory>
    <InlineData(2, 999, "Bill A999 of store 2 not found - ssp_BillCopyHeader4Print 2")>
    <InlineData(2, 127, "Bill A127 of store 2 has no lines - ssp_BillCopyDetail4Print 2")>
    <InlineData(9, 1, "Store 9 not found - ssp_GetStoreDetails4PrintOut 3")>
    Public Sub FailedProcedure_IsReportedWithItsMessageAndStage(ByVal storeCode As Integer, ByVal number As Integer, ByVal message As String)
        ' Assert.Throws matches the exact type, so a subclass of ApplicationException would fail
        ' this test.
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(storeCode, "A", number))

        Assert.Equal(message, ex.Message)
    End Sub
End Class
