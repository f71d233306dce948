' Builds a printable bill for one transaction. The caller sets the IBillPrint properties and then
' calls CreatePrint, which opens a connection and fetches the bill header and detail XML through
' BillPrintHelper. It merges detail rows that share a product code into one line per product and
' loads those lines into a DataTable. It fills the RBill4ZaltaVan report's labels from store, city
' and customer records and binds its detail fields to that table. The filled report is returned,
' and the connection is closed whether the call succeeds or fails.
Imports Fennoren.Web.Help

Public Class ZaltaVan
    Implements Fennoren.Shopaid.Interfaces.IBillPrint
    ''' <summary>
    ''' These fields back the IBillPrint properties. The caller sets them before CreatePrint runs.
    ''' Store code, date, series and number choose which bill is fetched and printed.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As System.DateTime
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String


    ''' <summary>
    ''' CreatePrint opens this connection, shares it with the helper calls and every Data4Sql
    ''' lookup, and closes it in its Finally block.
    ''' </summary>
    Private Con As Data.Common.DbConnection

    ''' <summary>
    ''' Returns the filled RBill4ZaltaVan report as Object. Any failure is rethrown as
    ''' ApplicationException carrying the stage number, and the connection is closed either way.
    ''' </summary>
    Public Function CreatePrint() As Object
        Dim Header As String
        Dim xmlDoc4Header As System.Xml.XmlDocument
        Dim xmlDoc4Store As System.Xml.XmlDocument = Nothing
        Dim xmlNode4BillHeader As System.Xml.XmlNode
        Dim BillDetails As String
        Dim dsProducts As Data.DataSet, dtProper As Data.DataTable
        Dim NewRow As Data.DataRow
        Dim tProductRows() As Data.DataRow
        Dim TotalQty, TotalAmount, TaxAmount, tBillAmount, tPQty, tPGross, tPTotal As Decimal
        Dim CityName2, InvoiceNumber, CityName, StoreBrandName, StoreBrandName2 As String
        Dim stage, PNo As UShort
        Dim precision4Trans, precision4Reports As String
        Dim BatchDescriptions As String
        Dim Rb As RBill4ZaltaVan
        Dim OptionGroup As Fennoren.Shopaid.Data4Sql.OptionGroup
        Dim OptionParameter As Fennoren.Shopaid.Data4Sql.OptionParameter
        Dim NumberSeries As Fennoren.Shopaid.Data4Sql.NumberSeries
        Dim TotalGross, TotalTax As Decimal
        Dim r As IO.StringReader
        Dim Bill As Hashtable
        Dim Hdata As Fennoren.Shopaid.Data4Sql.Store
        Dim Wdata As Fennoren.Shopaid.Data4Sql.Store
        Dim Bdata As Fennoren.Shopaid.Data4Sql.Customer
        Try
            Bill = New Hashtable
            ' stage records how far the print got: 1 before fetching, 2 once the bill XML is
            ' fetched, 3 before store details. The catch appends it to the error message.
            stage = 1
            Con = Helper.GetConnection()
            If (Con.State <> Data.ConnectionState.Open) Then
                Con.Open()
            End If
            ' The helper calls below read these keys to find the bill: BDate, BSeries, BNumber and
            ' SCode.
            Bill.Add("BDate", Print_TransactionDate)
            Bill.Add("BSeries", Print_TransactionSeries)
            Bill.Add("BNumber", Print_TransactionNumber)
            Bill.Add("SCode", Print_StoreCode)

            ' The invoice number is the series with the number appended, with no separator. For
            ' example, series "A" and number 105 give "A105".
            InvoiceNumber = Print_TransactionSeries & Print_TransactionNumber
            Header = Web.Util4BillPrint.BillPrintHelper.GetBillCopyHeader4Print(Con, Bill, 2)
            BillDetails = Web.Util4BillPrint.BillPrintHelper.GetBillCopyDetail4Print(Con, Bill, 2)
            stage = 2
            TotalQty = 0
            TotalAmount = 0
            TotalTax = 0
            TotalGross = 0
            ' A helper result without "<BillInfo>" is not parsed. The whole returned text becomes
            ' the exception message, with the procedure name appended.
            If (Header.Contains("<BillInfo>")) Then
                xmlDoc4Header = New System.Xml.XmlDocument
                xmlDoc4Header.LoadXml(Header)
            Else
                Throw New ApplicationException(Header & " - ssp_BillCopyHeader4Print")
            End If

            ''to remove the percentage symbol before parsing the XML
            If (BillDetails.Contains("<BillInfo>")) Then
                BillDetails = BillDetails.Replace("%", "")

            Else
                Throw New ApplicationException(BillDetails & " - ssp_BillCopyDetail4Print")
            End If


            stage = 3
            ' StoreCode is an Integer, so comparing it with Nothing tests for zero. A store code
            ' of 0 skips the store-details fetch.
            If (StoreCode <> Nothing) Then
                Dim xmlStore As String = Web.Util4BillPrint.BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If xmlStore.Contains("<StoreDetails>") Then
                    xmlDoc4Store = New System.Xml.XmlDocument
                    xmlDoc4Store.LoadXml(xmlStore)
                Else
                    Throw New ApplicationException(xmlStore & " - ssp_GetStoreDetails4PrintOut")
                End If
            End If

            ' Every later read of a header attribute goes through this node. A missing node or
            ' attribute throws, and the catch reports it with stage 3, because stage is not
            ' advanced after this point.
            xmlNode4BillHeader = xmlDoc4Header.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            r = New IO.StringReader(BillDetails)
            dsProducts = New Data.DataSet("Products")
            ' ReadXml infers a schema from the detail XML. Tables(0) is the first table it
            ' creates, and the loop reads that table's rows.
            dsProducts.ReadXml(r)
            dtProper = New Data.DataTable("Proper")
            dtProper.Columns.Add(New Data.DataColumn("SNo", System.Type.GetType("System.Int32")))
            dtProper.Columns.Add(New Data.DataColumn("ProductFullName", System.Type.GetType("System.String")))
            dtProper.Columns.Add(New Data.DataColumn("Quantity", System.Type.GetType("System.Decimal")))
            dtProper.Columns.Add(New Data.DataColumn("MRP", System.Type.GetType("System.Decimal")))
            dtProper.Columns.Add(New Data.DataColumn("GrossAmount", System.Type.GetType("System.Decimal")))
            dtProper.Columns.Add(New Data.DataColumn("TAXApplied", System.Type.GetType("System.String")))
            dtProper.Columns.Add(New Data.DataColumn("TAX", System.Type.GetType("System.String")))
            dtProper.Columns.Add(New Data.DataColumn("AmountWithOutProductDisc", System.Type.GetType("System.Decimal")))
            dtProper.Columns.Add(New Data.DataColumn("BatchDescription", System.Type.GetType("System.String")))
            ' Each pass adds one line per product, so PNo counts products rather than source rows.
            ' For example, two batch rows of the same product produce a single serial number.
            For k As Integer = 0 To dsProducts.Tables(0).Rows.Count - 1
                NewRow = dtProper.NewRow
                PNo += 1
                NewRow.Item(0) = PNo
                ' This finds every row with the current product code, sorted by batch description.
                ' When there is more than one, their quantities, taxes and amounts are summed into
                ' one line.
                tProductRows = dsProducts.Tables(0).Select("ProductCode=" & dsProducts.Tables(0).Rows(k).Item("ProductCode"), "BatchDescription ASC")
                If (tProductRows.Length > 1) Then
                    For Each row In tProductRows
                        BatchDescriptions = BatchDescriptions + UCase(row("BatchDescription")) + ","
                        tPQty = tPQty + Val(row("Quantity"))
                        TaxAmount = TaxAmount + Val(row("TaxAmount"))
                        tPTotal = tPTotal + Val(row("AmountWithOutProductDisc"))
                        tPGross = tPGross + Val(row("GrossAmount"))
                    Next
                    ' Moving k past the rest of the group skips the rows just summed. This works
                    ' only if rows for one product sit next to each other in the detail table.
                    k += tProductRows.Length - 1
                Else
                    BatchDescriptions = BatchDescriptions + UCase(dsProducts.Tables(0).Rows(k).Item("BatchDescription")) + ","
                    tPQty = Val(dsProducts.Tables(0).Rows(k).Item("Quantity"))
                    TaxAmount = Val(dsProducts.Tables(0).Rows(k).Item("TaxAmount"))
                    tPTotal = Val(dsProducts.Tables(0).Rows(k).Item("AmountWithOutProductDisc"))
                    ' tPGross was reset to zero at the end of the previous pass, so adding here
                    ' gives the same result as assigning.
                    tPGross = tPGross + Val(dsProducts.Tables(0).Rows(k).Item("GrossAmount"))
                End If
                ' The line total is the amount without product discount plus tax. For example, two
                ' batches with amounts 10 and 15 and taxes 1.5 and 2.25 give a quantity of their
                ' summed quantities, tax 3.75 and total 28.75.
                tPTotal += TaxAmount

                ' When a group was merged, k already points at the group's last row. The name, MRP
                ' and Tax text are therefore read from that row.
                NewRow.Item(1) = dsProducts.Tables(0).Rows(k).Item("ProductFullName")
                ' Format with "FIXED" gives a string with two decimals. Assigning that string to a
                ' Decimal column converts it back, so stored values are rounded to two places.
                NewRow.Item(2) = Format(tPQty, "FIXED")
                NewRow.Item(3) = Format(Val(dsProducts.Tables(0).Rows(k).Item("MRP")), "FIXED")
                NewRow.Item(4) = Format(tPGross, "FIXED")
                NewRow.Item(5) = dsProducts.Tables(0).Rows(k).Item("Tax")
                NewRow.Item(6) = Format(TaxAmount, "FIXED")
                NewRow.Item(7) = Format(tPTotal, "FIXED")
                ' BatchDescriptions always ends with a comma at this point, so its length is at
                ' least 1 and Substring removes only that trailing comma.
                NewRow.Item(8) = BatchDescriptions.Substring(0, BatchDescriptions.Length - 1)


                dtProper.Rows.Add(NewRow)

                dtProper.AcceptChanges()

                ' The footer totals are sums of the per-product lines built above.
                TotalQty += tPQty
                TotalAmount += tPTotal
                TotalTax += TaxAmount
                TotalGross += tPGross
                ' Setting a Decimal to Nothing makes it 0. This clears the per-product sums so the
                ' next product starts fresh.
                tPQty = Nothing
                tPGross = Nothing
                TaxAmount = Nothing
                tPTotal = Nothing
                BatchDescriptions = ""
            Next


            ' An empty BillAmount leaves tBillAmount at 0. Otherwise the value is rounded to two
            ' decimals through a Format string. For example, "123.456" becomes 123.46.
            If xmlNode4BillHeader.Attributes("BillAmount").Value = String.Empty Then
                tBillAmount = Nothing
            Else
                tBillAmount = Format(Val(xmlNode4BillHeader.Attributes("BillAmount").Value), "FIXED")
            End If
            OptionGroup = New Fennoren.Shopaid.Data4Sql.OptionGroup("OptionGroupDescription = '" & "Bill" & "'", Me.Con)
            OptionParameter = New Fennoren.Shopaid.Data4Sql.OptionParameter("ParameterKey = '" & "BillFormat" & "'", Me.Con)
            NumberSeries = New Fennoren.Shopaid.Data4Sql.NumberSeries("SeriesName = '" & Replace(Print_TransactionSeries, "'", "''") & "'", Me.Con)
            ' Hdata is the bill's own store. Wdata is always the store with code 1.
            Hdata = New Fennoren.Shopaid.Data4Sql.Store("StoreCode = " & StoreCode, Me.Con)
            Wdata = New Fennoren.Shopaid.Data4Sql.Store("StoreCode=1", Me.Con)

            ' A brand name that is empty or Nothing falls back to the store name.
            If (Hdata.StoreBrandName <> "" And Hdata.StoreBrandName Is Nothing = False) Then
                StoreBrandName = Hdata.StoreBrandName
            Else
                StoreBrandName = Hdata.StoreName
            End If

            ' Comparing with String.Empty in VB also treats Nothing as empty. This check therefore
            ' falls back on the same cases as the one for Hdata.
            If (Wdata.StoreBrandName <> String.Empty) Then
                StoreBrandName2 = Wdata.StoreBrandName
            Else
                StoreBrandName2 = Wdata.StoreName
            End If

            Dim city As Fennoren.Shopaid.Data4Sql.City
            ' A failed city lookup leaves the city name blank instead of failing the whole print.
            Try
                city = New Fennoren.Shopaid.Data4Sql.City("CityCode=" & Hdata.City, Me.Con)
                CityName = city.CityName
            Catch ex As Exception
                CityName = ""
            End Try
            Try
                city = New Fennoren.Shopaid.Data4Sql.City("CityCode=" & Wdata.City, Me.Con)
                CityName2 = city.CityName
            Catch ex As Exception
                CityName2 = ""
            End Try

            Rb = New RBill4ZaltaVan()
            Rb.Haddress1.Text = StoreBrandName
            ' Left caps each address line at 50 characters.
            Rb.Haddress2.Text = Microsoft.VisualBasic.Left(Hdata.Address1 + ", " + Hdata.Address2, 50)
            Rb.Haddress3.Text = Microsoft.VisualBasic.Left(Hdata.Address3 + ", ", 50)
            Rb.Haddress4.Text = Microsoft.VisualBasic.Left(CityName + " - " + Hdata.Pincode, 50)
            ' The phone line is written when either the landline or the fax is present. Otherwise
            ' the label keeps its designed text.
            If (Hdata.LandLine <> String.Empty Or Hdata.Fax <> String.Empty) Then
                Rb.HTel.Text = "Phone : " & Hdata.LandLine & "  Fax : " & Hdata.Fax
            End If
            If (Hdata.Email <> String.Empty) Then
                Rb.HMail.Text = "EMail  :" & Hdata.Email
            End If
            Rb.lblStoreName.Text = StoreBrandName
            Rb.lblSign.Text = StoreBrandName


            Rb.Waddress1.Text = StoreBrandName2
            Rb.Waddress2.Text = Microsoft.VisualBasic.Left(Wdata.Address1 + ", " + Wdata.Address2, 50)
            Rb.Waddress3.Text = Microsoft.VisualBasic.Left(Wdata.Address3 + ", " + CityName2 + " - " + Wdata.Pincode, 50)
            If (Wdata.Email <> String.Empty) Then
                Rb.WMail.Text = "EMail  :" & Wdata.Email
            End If

            Bdata = Nothing
            ' Val of an empty or zero customer code is 0. Only a non-zero code loads a customer
            ' record.
            If (Val(xmlNode4BillHeader.Attributes("CustomerCode").Value) <> Nothing) Then
                Bdata = New Fennoren.Shopaid.Data4Sql.Customer("CustomerCode=" & xmlNode4BillHeader.Attributes("CustomerCode").Value, Me.Con)
                Try
                    city = New Fennoren.Shopaid.Data4Sql.City("CityCode=" & Bdata.CACity, Me.Con)
                    ' CityName is reused here for the customer's billing city. The store's city
                    ' has already been written to Haddress4, so this line must stay after the
                    ' store labels are filled.
                    CityName = city.CityName
                Catch ex As Exception
                    CityName = ""
                End Try
            End If
            ' This lookup runs even when no customer was loaded. In that case reading Bdata throws
            ' inside the Try, and CityName2 becomes blank.
            Try
                city = New Fennoren.Shopaid.Data4Sql.City("CityCode=" & Bdata.DACity, Me.Con)
                CityName2 = city.CityName
            Catch ex As Exception
                CityName2 = ""
            End Try

            If (Val(xmlNode4BillHeader.Attributes("CustomerCode").Value) <> Nothing) Then
                Rb.BName.Text = Bdata.CustomerName
                Rb.Baddress1.Text = Microsoft.VisualBasic.Left(Bdata.CAAddress1, 50)
                Rb.Baddress2.Text = Microsoft.VisualBasic.Left(Bdata.CAAddress2, 50)
                Rb.Baddress3.Text = Microsoft.VisualBasic.Left(Bdata.CAAddress3, 50)
                Rb.Baddress4.Text = Microsoft.VisualBasic.Left(CityName + " - " + Bdata.CAPincode, 50)
                ' An empty first delivery-address line makes the delivery block repeat the billing
                ' address and billing city.
                If (Bdata.DAAddress1 = String.Empty) Then
                    Rb.DAddress1.Text = Microsoft.VisualBasic.Left(Bdata.CAAddress1, 50)
                    Rb.DAddress2.Text = Microsoft.VisualBasic.Left(Bdata.CAAddress2, 50)
                    Rb.DAddress3.Text = Microsoft.VisualBasic.Left(Bdata.CAAddress3, 50)
                    Rb.DAddress4.Text = Microsoft.VisualBasic.Left(CityName + " - " + Bdata.CAPincode, 50)
                Else
                    Rb.DAddress1.Text = Microsoft.VisualBasic.Left(Bdata.DAAddress1, 50)
                    Rb.DAddress2.Text = Microsoft.VisualBasic.Left(Bdata.DAAddress2, 50)
                    Rb.DAddress3.Text = Microsoft.VisualBasic.Left(Bdata.DAAddress3, 50)
                    Rb.DAddress4.Text = Microsoft.VisualBasic.Left(CityName2 + " - " + Bdata.DAPincode, 50)
                End If

                Rb.CPerson.Text = Bdata.CARemarks
                ' The contact phone prefers the delivery mobile, then the delivery landline, and
                ' otherwise is left blank.
                If (Bdata.DAMobile <> String.Empty) Then
                    Rb.CTel.Text = Bdata.DAMobile
                ElseIf (Bdata.DALandLine <> String.Empty) Then
                    Rb.CTel.Text = Bdata.DALandLine
                Else
                    Rb.CTel.Text = ""
                End If
                ' The order number is prefixed with the order series when the series is present.
                ' For example, "PO" and "17" give "PO17". An empty number blanks the field even if
                ' a series exists.
                If (xmlNode4BillHeader.Attributes("OrderNumber").Value = String.Empty) Then
                    Rb.PONo.Text = ""
                ElseIf (xmlNode4BillHeader.Attributes("OrderSeries").Value = String.Empty) Then
                    Rb.PONo.Text = xmlNode4BillHeader.Attributes("OrderNumber").Value
                Else
                    Rb.PONo.Text = xmlNode4BillHeader.Attributes("OrderSeries").Value & xmlNode4BillHeader.Attributes("OrderNumber").Value
                End If
                If (xmlNode4BillHeader.Attributes("OrderDate").Value = String.Empty) Then
                    Rb.PODate.Text = ""
                Else
                    Rb.PODate.Text = xmlNode4BillHeader.Attributes("OrderDate").Value
                End If
                If (xmlNode4BillHeader.Attributes("LRNumber").Value = String.Empty) Then
                    Rb.DDoc.Text = ""
                Else
                    Rb.DDoc.Text = xmlNode4BillHeader.Attributes("LRNumber").Value
                End If
                If (xmlNode4BillHeader.Attributes("DeliveryDate").Value = String.Empty) Then
                    Rb.DDate.Text = ""
                Else
                    Rb.DDate.Text = xmlNode4BillHeader.Attributes("DeliveryDate").Value
                End If
                If (xmlNode4BillHeader.Attributes("Transport").Value = String.Empty) Then
                    Rb.DThrough.Text = ""
                Else
                    Rb.DThrough.Text = xmlNode4BillHeader.Attributes("Transport").Value
                End If
                If (xmlNode4BillHeader.Attributes("AdditionalInformation").Value = String.Empty) Then
                    Rb.remarks.Text = ""
                Else
                    Rb.remarks.Text = xmlNode4BillHeader.Attributes("AdditionalInformation").Value
                End If

                ' The billing contact block uses the same order: billing mobile first, then
                ' billing landline.
                Rb.CPPerson.Text = Bdata.CARemarks
                If (Bdata.CAMobile <> String.Empty) Then
                    Rb.CCTel.Text = Bdata.CAMobile
                ElseIf (Bdata.CALandLine <> String.Empty) Then
                    Rb.CCTel.Text = Bdata.CALandLine
                Else
                    Rb.CCTel.Text = ""
                End If

                If (Bdata.TINNumber <> "") Then
                    Rb.VatNo.Text = Bdata.TINNumber
                Else
                    Rb.VatNo.Text = ""
                End If
                If (Bdata.CSTNumber <> "") Then
                    Rb.CSTNo.Text = Bdata.CSTNumber
                Else
                    Rb.CSTNo.Text = ""
                End If
            Else
                ' A bill without a customer code prints only the CustomerName attribute from the
                ' header and clears the billing address lines.
                Rb.BName.Text = xmlNode4BillHeader.Attributes("CustomerName").Value
                Rb.Baddress1.Text = ""
                Rb.Baddress2.Text = ""
                Rb.Baddress3.Text = ""
                Rb.Baddress4.Text = ""
            End If

            precision4Trans = Web.Help.Helper.GetPrecision4Trans()
            precision4Reports = Web.Help.Helper.GetPrecision4Reports()
            ' The attribute string is converted for comparison with the number. A TransId of 2
            ' relabels the invoice fields and the title for a return.
            If (xmlNode4BillHeader.Attributes("TransId").Value = 2) Then
                Rb.lblInvoice.Text = "Return No"
                Rb.lblInvoicedate.Text = "Return Date"
                Rb.cellTitle.Text = "Tax Return"
            End If

            Rb.InvoiceNo.Text = InvoiceNumber
            Rb.Dated.Text = Format(Print_TransactionDate, "dd-MMM-yyyy")


            ' Each detail field binds through the "Proper." path to a column of dtProper. The
            ' report repeats its detail band once per product line.
            Rb.DataSource = dtProper
            Rb.DataMember = "Proper"
            Rb.sno.DataBindings.Add("Text", dtProper, "Proper.SNo")
            Rb.PName.DataBindings.Add("Text", dtProper, "Proper.ProductFullName")
            Rb.lblSerialNumber.DataBindings.Add("Text", dtProper, "Proper.BatchDescription")
            Rb.PQty.DataBindings.Add("Text", dtProper, "Proper.Quantity")
            ' The money columns use the report precision format string. Quantity, serial number
            ' and the tax text bind without a format.
            Rb.PRate.DataBindings.Add("Text", dtProper, "Proper.MRP", precision4Reports)
            Rb.PGross.DataBindings.Add("Text", dtProper, "Proper.GrossAmount", precision4Reports)
            Rb.PTax.DataBindings.Add("Text", dtProper, "Proper.TAXApplied")
            Rb.PTaxAmt.DataBindings.Add("Text", dtProper, "Proper.TAX", precision4Reports)
            Rb.PTotal.DataBindings.Add("Text", dtProper, "Proper.AmountWithOutProductDisc", precision4Reports)
            ' An empty round-off or discount attribute prints as 0.00.
            If (xmlNode4BillHeader.Attributes("ROD").Value = String.Empty) Then
                Rb.roundof.Text = Format(0, "FIXED")
            Else
                Rb.roundof.Text = Format(Val(xmlNode4BillHeader.Attributes("ROD").Value), "FIXED")
            End If
            If (xmlNode4BillHeader.Attributes("DiscountAmount").Value = String.Empty) Then
                Rb.lblDisAmt.Text = Format(0, "FIXED")
            Else
                Rb.lblDisAmt.Text = Format(Val(xmlNode4BillHeader.Attributes("DiscountAmount").Value), "FIXED")
            End If
            ' The bill amount and its words both come from the header's BillAmount, not from the
            ' line totals. An empty BillAmount prints 0.00.
            Rb.billAmt.Text = Format(tBillAmount, "FIXED")
            Rb.totAmount.Text = Format(TotalAmount, "FIXED")
            Rb.TotGross.Text = Format(TotalGross, "FIXED")
            Rb.TotQty.Text = Format(TotalQty, "FIXED")
            Rb.totTax.Text = Format(TotalTax, "FIXED")
            Rb.AmtWord.Text = UCase(Web.Help.Helper.AmountInWords(tBillAmount))
            Rb.VatTin.Text = Hdata.TINNumber
            Rb.CCSTNo.Text = Hdata.CSTNumber
            Return Rb
        Catch ex As Exception
            ' The message is the original message, a space and the stage reached. For example, a
            ' failure while filling labels ends with " 3".
            Throw New ApplicationException(ex.Message & " " & stage)
        Finally
            ' The report keeps dtProper in memory, so closing the connection here does not empty
            ' the returned report.
            If (Con Is Nothing = False) Then
                Con.Close()
            End If
        End Try
    End Function

#Region "IBillPrint Members"

    ''' <summary>
    ''' CreatePrint uses this code for the bill lookup key, the store-details fetch and the Hdata
    ''' store record.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    ''' <summary>
    ''' The number and series together select the bill and form the printed invoice number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' CreatePrint doubles any single quote in the series before placing it in the NumberSeries
    ''' filter.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

#End Region

End Class
