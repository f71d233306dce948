Partial Class RBill4ZaltaVan
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Modifications to this procedure using the code editor 
    'may affect the Component Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RBill4ZaltaVan))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.sno = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PGross = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTaxAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow43 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSerialNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.WAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable15 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Waddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Waddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Waddress3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.WMail = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStoreName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HOAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable14 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Haddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Haddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Haddress3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Haddress4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.HTel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.HMail = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable18 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PONo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PODate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow44 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DDoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DThrough = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblInvoice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblInvoicedate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.InvoiceNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dated = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.SupplierRef = New DevExpress.XtraReports.UI.XRTableCell()
        Me.OtherRef = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTable16 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.BName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow39 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Baddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow40 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Baddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow41 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Baddress3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow42 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Baddress4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BuyerDetails = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.VatNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CSTNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CPPerson = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CCTel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTable21 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow48 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.DAddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow50 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.DAddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow49 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.DAddress3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow51 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.DAddress4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CPerson = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CTel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellTitle = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable19 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow47 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSign = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable20 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow46 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.EmNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.VatTin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CCSTNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable22 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow52 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.remarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable17 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TotQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TotGross = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.totTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.totAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.roundof = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.AmtWord = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.billAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblDisAmt = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Detail.Height = 34
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTable4.Location = New System.Drawing.Point(7, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow43})
        Me.XrTable4.Size = New System.Drawing.Size(789, 34)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.sno, Me.PName, Me.PQty, Me.PRate, Me.PGross, Me.PTax, Me.PTaxAmt, Me.PTotal})
        Me.XrTableRow4.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(789, 17)
        Me.XrTableRow4.StylePriority.UseFont = False
        '
        'sno
        '
        Me.sno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.sno.Location = New System.Drawing.Point(0, 0)
        Me.sno.Name = "sno"
        Me.sno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sno.Size = New System.Drawing.Size(44, 17)
        Me.sno.StylePriority.UseBorders = False
        Me.sno.StylePriority.UseTextAlignment = False
        Me.sno.Text = "SINo"
        Me.sno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PName
        '
        Me.PName.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PName.Location = New System.Drawing.Point(44, 0)
        Me.PName.Name = "PName"
        Me.PName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PName.Size = New System.Drawing.Size(295, 17)
        Me.PName.StylePriority.UseBorders = False
        Me.PName.StylePriority.UseFont = False
        Me.PName.StylePriority.UseTextAlignment = False
        Me.PName.Text = "Description of Good"
        Me.PName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PQty
        '
        Me.PQty.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PQty.Location = New System.Drawing.Point(339, 0)
        Me.PQty.Name = "PQty"
        Me.PQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PQty.Size = New System.Drawing.Size(53, 17)
        Me.PQty.StylePriority.UseBorders = False
        Me.PQty.StylePriority.UseTextAlignment = False
        Me.PQty.Text = "Qty"
        Me.PQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PRate
        '
        Me.PRate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PRate.Location = New System.Drawing.Point(392, 0)
        Me.PRate.Name = "PRate"
        Me.PRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PRate.Size = New System.Drawing.Size(84, 17)
        Me.PRate.StylePriority.UseBorders = False
        Me.PRate.StylePriority.UseTextAlignment = False
        Me.PRate.Text = "Rate Per Unit"
        Me.PRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PGross
        '
        Me.PGross.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PGross.Location = New System.Drawing.Point(476, 0)
        Me.PGross.Name = "PGross"
        Me.PGross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PGross.Size = New System.Drawing.Size(83, 17)
        Me.PGross.StylePriority.UseBorders = False
        Me.PGross.StylePriority.UseTextAlignment = False
        Me.PGross.Text = "Gross Value "
        Me.PGross.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PTax
        '
        Me.PTax.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PTax.Location = New System.Drawing.Point(559, 0)
        Me.PTax.Name = "PTax"
        Me.PTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PTax.Size = New System.Drawing.Size(67, 17)
        Me.PTax.StylePriority.UseBorders = False
        Me.PTax.StylePriority.UseTextAlignment = False
        Me.PTax.Text = "Tax Applied"
        Me.PTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PTaxAmt
        '
        Me.PTaxAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PTaxAmt.Location = New System.Drawing.Point(626, 0)
        Me.PTaxAmt.Name = "PTaxAmt"
        Me.PTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PTaxAmt.Size = New System.Drawing.Size(83, 17)
        Me.PTaxAmt.StylePriority.UseBorders = False
        Me.PTaxAmt.StylePriority.UseTextAlignment = False
        Me.PTaxAmt.Text = "Tax Amt"
        Me.PTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PTotal
        '
        Me.PTotal.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.PTotal.Location = New System.Drawing.Point(709, 0)
        Me.PTotal.Name = "PTotal"
        Me.PTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PTotal.Size = New System.Drawing.Size(80, 17)
        Me.PTotal.StylePriority.UseBorders = False
        Me.PTotal.StylePriority.UseTextAlignment = False
        Me.PTotal.Text = "Total "
        Me.PTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow43
        '
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.lblSerialNumber, Me.XrTableCell35, Me.XrTableCell38, Me.XrTableCell40, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46})
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.Size = New System.Drawing.Size(789, 17)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(44, 17)
        Me.XrTableCell28.StylePriority.UseBorders = False
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblSerialNumber.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblSerialNumber.Location = New System.Drawing.Point(44, 0)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSerialNumber.Size = New System.Drawing.Size(295, 17)
        Me.lblSerialNumber.StylePriority.UseBorders = False
        Me.lblSerialNumber.StylePriority.UseFont = False
        Me.lblSerialNumber.Text = "lblSerialNumber"
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell35.Location = New System.Drawing.Point(339, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell35.Size = New System.Drawing.Size(53, 17)
        Me.XrTableCell35.StylePriority.UseBorders = False
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell38.Location = New System.Drawing.Point(392, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell38.Size = New System.Drawing.Size(84, 17)
        Me.XrTableCell38.StylePriority.UseBorders = False
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell40.Location = New System.Drawing.Point(476, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell40.StylePriority.UseBorders = False
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell44.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell44.Size = New System.Drawing.Size(67, 17)
        Me.XrTableCell44.StylePriority.UseBorders = False
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell45.Location = New System.Drawing.Point(626, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell45.StylePriority.UseBorders = False
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell46.Location = New System.Drawing.Point(709, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell46.Size = New System.Drawing.Size(80, 17)
        Me.XrTableCell46.StylePriority.UseBorders = False
        '
        'PageHeader
        '
        Me.PageHeader.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.StylePriority.UseBorders = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 384
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.XrTable3, Me.XrTable2})
        Me.ReportHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ReportHeader.ForeColor = System.Drawing.Color.Black
        Me.ReportHeader.Height = 421
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseFont = False
        Me.ReportHeader.StylePriority.UseForeColor = False
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Location = New System.Drawing.Point(7, 25)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow15, Me.XrTableRow16})
        Me.XrTable8.Size = New System.Drawing.Size(789, 374)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(789, 200)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(392, 200)
        Me.XrTableCell1.StylePriority.UseFont = False
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13, Me.lblStoreName, Me.XrTable12})
        Me.XrPanel1.Location = New System.Drawing.Point(6, 6)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Size = New System.Drawing.Size(379, 185)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrTable13
        '
        Me.XrTable13.Location = New System.Drawing.Point(1, 118)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26})
        Me.XrTable13.Size = New System.Drawing.Size(378, 68)
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.WAddress})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(378, 68)
        Me.XrTableRow26.StylePriority.UseBorders = False
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(92, 68)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "Warehouse :"
        '
        'WAddress
        '
        Me.WAddress.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable15})
        Me.WAddress.Location = New System.Drawing.Point(92, 0)
        Me.WAddress.Name = "WAddress"
        Me.WAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.WAddress.Size = New System.Drawing.Size(286, 68)
        Me.WAddress.Text = "WAddress"
        '
        'XrTable15
        '
        Me.XrTable15.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTable15.Location = New System.Drawing.Point(0, 3)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow34, Me.XrTableRow35, Me.XrTableRow36, Me.XrTableRow37})
        Me.XrTable15.Size = New System.Drawing.Size(285, 68)
        Me.XrTable15.StylePriority.UseFont = False
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Waddress1})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Size = New System.Drawing.Size(285, 17)
        '
        'Waddress1
        '
        Me.Waddress1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Waddress1.Location = New System.Drawing.Point(0, 0)
        Me.Waddress1.Name = "Waddress1"
        Me.Waddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Waddress1.Size = New System.Drawing.Size(285, 17)
        Me.Waddress1.StylePriority.UseFont = False
        Me.Waddress1.Text = "Waddress1"
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Waddress2})
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(285, 17)
        '
        'Waddress2
        '
        Me.Waddress2.Location = New System.Drawing.Point(0, 0)
        Me.Waddress2.Name = "Waddress2"
        Me.Waddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Waddress2.Size = New System.Drawing.Size(285, 17)
        Me.Waddress2.Text = "Waddress2"
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Waddress3})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(285, 17)
        '
        'Waddress3
        '
        Me.Waddress3.Location = New System.Drawing.Point(0, 0)
        Me.Waddress3.Name = "Waddress3"
        Me.Waddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Waddress3.Size = New System.Drawing.Size(285, 17)
        Me.Waddress3.Text = "Waddress3"
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.WMail})
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Size = New System.Drawing.Size(285, 17)
        '
        'WMail
        '
        Me.WMail.Location = New System.Drawing.Point(0, 0)
        Me.WMail.Name = "WMail"
        Me.WMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.WMail.Size = New System.Drawing.Size(285, 17)
        Me.WMail.Text = "WMail"
        '
        'lblStoreName
        '
        Me.lblStoreName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreName.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblStoreName.Location = New System.Drawing.Point(2, 0)
        Me.lblStoreName.Name = "lblStoreName"
        Me.lblStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreName.Size = New System.Drawing.Size(165, 17)
        Me.lblStoreName.StylePriority.UseBorders = False
        Me.lblStoreName.StylePriority.UseFont = False
        Me.lblStoreName.Text = "Sample Traders"
        '
        'XrTable12
        '
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable12.Location = New System.Drawing.Point(3, 17)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable12.Size = New System.Drawing.Size(376, 101)
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell55, Me.HOAddress})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(376, 101)
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell55.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell55.Size = New System.Drawing.Size(89, 101)
        Me.XrTableCell55.StylePriority.UseFont = False
        Me.XrTableCell55.Text = "HO : -"
        '
        'HOAddress
        '
        Me.HOAddress.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.HOAddress.Location = New System.Drawing.Point(89, 0)
        Me.HOAddress.Multiline = True
        Me.HOAddress.Name = "HOAddress"
        Me.HOAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HOAddress.Size = New System.Drawing.Size(287, 101)
        Me.HOAddress.Text = "HOAddress"
        '
        'XrTable14
        '
        Me.XrTable14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTable14.Location = New System.Drawing.Point(0, 0)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28, Me.XrTableRow30, Me.XrTableRow29, Me.XrTableRow31, Me.XrTableRow32, Me.XrTableRow33})
        Me.XrTable14.Size = New System.Drawing.Size(280, 100)
        Me.XrTable14.StylePriority.UseFont = False
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Haddress1})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(280, 16)
        '
        'Haddress1
        '
        Me.Haddress1.Location = New System.Drawing.Point(0, 0)
        Me.Haddress1.Name = "Haddress1"
        Me.Haddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Haddress1.Size = New System.Drawing.Size(280, 16)
        Me.Haddress1.Text = "Haddress1"
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Haddress2})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(280, 16)
        '
        'Haddress2
        '
        Me.Haddress2.Location = New System.Drawing.Point(0, 0)
        Me.Haddress2.Name = "Haddress2"
        Me.Haddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Haddress2.Size = New System.Drawing.Size(280, 16)
        Me.Haddress2.Text = "Haddress2"
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Haddress3})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(280, 17)
        '
        'Haddress3
        '
        Me.Haddress3.Location = New System.Drawing.Point(0, 0)
        Me.Haddress3.Name = "Haddress3"
        Me.Haddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Haddress3.Size = New System.Drawing.Size(280, 17)
        Me.Haddress3.Text = "Haddress3"
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Haddress4})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(280, 17)
        '
        'Haddress4
        '
        Me.Haddress4.Location = New System.Drawing.Point(0, 0)
        Me.Haddress4.Name = "Haddress4"
        Me.Haddress4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Haddress4.Size = New System.Drawing.Size(280, 17)
        Me.Haddress4.Text = "Haddress4"
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.HTel})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(280, 17)
        '
        'HTel
        '
        Me.HTel.Location = New System.Drawing.Point(0, 0)
        Me.HTel.Name = "HTel"
        Me.HTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HTel.Size = New System.Drawing.Size(280, 17)
        Me.HTel.Text = "HTel"
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.HMail})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Size = New System.Drawing.Size(280, 17)
        '
        'HMail
        '
        Me.HMail.Location = New System.Drawing.Point(0, 0)
        Me.HMail.Name = "HMail"
        Me.HMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HMail.Size = New System.Drawing.Size(280, 17)
        Me.HMail.Text = "HMail"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable18, Me.XrTable1})
        Me.XrTableCell4.Location = New System.Drawing.Point(392, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(397, 200)
        '
        'XrTable18
        '
        Me.XrTable18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable18.Location = New System.Drawing.Point(18, 103)
        Me.XrTable18.Name = "XrTable18"
        Me.XrTable18.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow44, Me.XrTableRow45})
        Me.XrTable18.Size = New System.Drawing.Size(375, 72)
        Me.XrTable18.StylePriority.UseBorders = False
        Me.XrTable18.StylePriority.UseFont = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell33, Me.PONo, Me.XrTableCell36, Me.PODate})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(375, 25)
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell33.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(117, 25)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Party P.O No"
        '
        'PONo
        '
        Me.PONo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.PONo.Location = New System.Drawing.Point(117, 0)
        Me.PONo.Name = "PONo"
        Me.PONo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PONo.Size = New System.Drawing.Size(91, 25)
        Me.PONo.StylePriority.UseBorders = False
        Me.PONo.Text = "PONo"
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell36.Location = New System.Drawing.Point(208, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(42, 25)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.Text = "Dated"
        '
        'PODate
        '
        Me.PODate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.PODate.Location = New System.Drawing.Point(250, 0)
        Me.PODate.Name = "PODate"
        Me.PODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PODate.Size = New System.Drawing.Size(125, 25)
        Me.PODate.StylePriority.UseBorders = False
        Me.PODate.Text = "PODate"
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell37, Me.DDoc, Me.XrTableCell39, Me.DDate})
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.Size = New System.Drawing.Size(375, 25)
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell37.Size = New System.Drawing.Size(117, 25)
        Me.XrTableCell37.Text = "Despatch Doc. No"
        '
        'DDoc
        '
        Me.DDoc.Location = New System.Drawing.Point(117, 0)
        Me.DDoc.Name = "DDoc"
        Me.DDoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DDoc.Size = New System.Drawing.Size(91, 25)
        Me.DDoc.Text = "DDoc"
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Location = New System.Drawing.Point(208, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(42, 25)
        Me.XrTableCell39.Text = "Date"
        '
        'DDate
        '
        Me.DDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DDate.Location = New System.Drawing.Point(250, 0)
        Me.DDate.Name = "DDate"
        Me.DDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DDate.Size = New System.Drawing.Size(125, 25)
        Me.DDate.StylePriority.UseBorders = False
        Me.DDate.Text = "DDate"
        '
        'XrTableRow45
        '
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell41, Me.DThrough})
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Size = New System.Drawing.Size(375, 22)
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(125, 22)
        Me.XrTableCell41.Text = "Despatch Through"
        '
        'DThrough
        '
        Me.DThrough.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DThrough.Location = New System.Drawing.Point(125, 0)
        Me.DThrough.Name = "DThrough"
        Me.DThrough.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DThrough.Size = New System.Drawing.Size(250, 22)
        Me.DThrough.StylePriority.UseBorders = False
        Me.DThrough.Text = "DThrough"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.Location = New System.Drawing.Point(17, 2)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTable1.Size = New System.Drawing.Size(376, 101)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblInvoice, Me.lblInvoicedate})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(376, 24)
        '
        'lblInvoice
        '
        Me.lblInvoice.Location = New System.Drawing.Point(0, 0)
        Me.lblInvoice.Name = "lblInvoice"
        Me.lblInvoice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoice.Size = New System.Drawing.Size(218, 24)
        Me.lblInvoice.Text = "Invoice No."
        '
        'lblInvoicedate
        '
        Me.lblInvoicedate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInvoicedate.Location = New System.Drawing.Point(218, 0)
        Me.lblInvoicedate.Name = "lblInvoicedate"
        Me.lblInvoicedate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoicedate.Size = New System.Drawing.Size(158, 24)
        Me.lblInvoicedate.StylePriority.UseBorders = False
        Me.lblInvoicedate.Text = "Dated"
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.InvoiceNo, Me.Dated})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(376, 25)
        '
        'InvoiceNo
        '
        Me.InvoiceNo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.InvoiceNo.Location = New System.Drawing.Point(0, 0)
        Me.InvoiceNo.Name = "InvoiceNo"
        Me.InvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.InvoiceNo.Size = New System.Drawing.Size(218, 25)
        Me.InvoiceNo.StylePriority.UseBorders = False
        Me.InvoiceNo.Text = "InvoiceNo"
        '
        'Dated
        '
        Me.Dated.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Dated.Location = New System.Drawing.Point(218, 0)
        Me.Dated.Name = "Dated"
        Me.Dated.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dated.Size = New System.Drawing.Size(158, 25)
        Me.Dated.StylePriority.UseBorders = False
        Me.Dated.Text = "Dated"
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell30})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(376, 25)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(218, 25)
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.Text = "Supplier Ref"
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell30.Location = New System.Drawing.Point(218, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(158, 25)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = "Other Reference"
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.SupplierRef, Me.OtherRef})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(376, 27)
        '
        'SupplierRef
        '
        Me.SupplierRef.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.SupplierRef.Location = New System.Drawing.Point(0, 0)
        Me.SupplierRef.Name = "SupplierRef"
        Me.SupplierRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SupplierRef.Size = New System.Drawing.Size(218, 27)
        Me.SupplierRef.StylePriority.UseBorders = False
        '
        'OtherRef
        '
        Me.OtherRef.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.OtherRef.Location = New System.Drawing.Point(218, 0)
        Me.OtherRef.Name = "OtherRef"
        Me.OtherRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.OtherRef.Size = New System.Drawing.Size(158, 27)
        Me.OtherRef.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell16})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(789, 174)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2})
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(392, 174)
        '
        'XrPanel2
        '
        Me.XrPanel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable16, Me.BuyerDetails, Me.XrTable11, Me.XrTable10})
        Me.XrPanel2.Location = New System.Drawing.Point(5, 6)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.Size = New System.Drawing.Size(379, 161)
        Me.XrPanel2.StylePriority.UseBorders = False
        '
        'XrTable16
        '
        Me.XrTable16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable16.Location = New System.Drawing.Point(0, 25)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow38, Me.XrTableRow39, Me.XrTableRow40, Me.XrTableRow41, Me.XrTableRow42})
        Me.XrTable16.Size = New System.Drawing.Size(379, 83)
        Me.XrTable16.StylePriority.UseBorders = False
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.BName})
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Size = New System.Drawing.Size(379, 16)
        '
        'BName
        '
        Me.BName.Location = New System.Drawing.Point(0, 0)
        Me.BName.Name = "BName"
        Me.BName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.BName.Size = New System.Drawing.Size(379, 16)
        Me.BName.Text = "XrTableCell15"
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Baddress1})
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Size = New System.Drawing.Size(379, 16)
        '
        'Baddress1
        '
        Me.Baddress1.Location = New System.Drawing.Point(0, 0)
        Me.Baddress1.Name = "Baddress1"
        Me.Baddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Baddress1.Size = New System.Drawing.Size(379, 16)
        Me.Baddress1.Text = "XrTableCell18"
        '
        'XrTableRow40
        '
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Baddress2})
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Size = New System.Drawing.Size(379, 17)
        '
        'Baddress2
        '
        Me.Baddress2.Location = New System.Drawing.Point(0, 0)
        Me.Baddress2.Name = "Baddress2"
        Me.Baddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Baddress2.Size = New System.Drawing.Size(379, 17)
        Me.Baddress2.Text = "XrTableCell16"
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Baddress3})
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Size = New System.Drawing.Size(379, 17)
        '
        'Baddress3
        '
        Me.Baddress3.Location = New System.Drawing.Point(0, 0)
        Me.Baddress3.Name = "Baddress3"
        Me.Baddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Baddress3.Size = New System.Drawing.Size(379, 17)
        Me.Baddress3.Text = "XrTableCell20"
        '
        'XrTableRow42
        '
        Me.XrTableRow42.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Baddress4})
        Me.XrTableRow42.Name = "XrTableRow42"
        Me.XrTableRow42.Size = New System.Drawing.Size(379, 17)
        '
        'Baddress4
        '
        Me.Baddress4.Location = New System.Drawing.Point(0, 0)
        Me.Baddress4.Name = "Baddress4"
        Me.Baddress4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Baddress4.Size = New System.Drawing.Size(379, 17)
        Me.Baddress4.Text = "XrTableCell22"
        '
        'BuyerDetails
        '
        Me.BuyerDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BuyerDetails.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BuyerDetails.Location = New System.Drawing.Point(0, 0)
        Me.BuyerDetails.Name = "BuyerDetails"
        Me.BuyerDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.BuyerDetails.Size = New System.Drawing.Size(225, 24)
        Me.BuyerDetails.StylePriority.UseBorders = False
        Me.BuyerDetails.StylePriority.UseFont = False
        Me.BuyerDetails.Text = "Buyer"
        '
        'XrTable11
        '
        Me.XrTable11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable11.Location = New System.Drawing.Point(0, 108)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23, Me.XrTableRow24})
        Me.XrTable11.Size = New System.Drawing.Size(171, 51)
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell47, Me.VatNo})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(171, 26)
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell47.Size = New System.Drawing.Size(71, 26)
        Me.XrTableCell47.Text = "VAT NO :"
        '
        'VatNo
        '
        Me.VatNo.Location = New System.Drawing.Point(71, 0)
        Me.VatNo.Name = "VatNo"
        Me.VatNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.VatNo.Size = New System.Drawing.Size(100, 26)
        Me.VatNo.Text = "VatNo"
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48, Me.CSTNo})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(171, 25)
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell48.Size = New System.Drawing.Size(71, 25)
        Me.XrTableCell48.Text = "CST NO :"
        '
        'CSTNo
        '
        Me.CSTNo.Location = New System.Drawing.Point(71, 0)
        Me.CSTNo.Name = "CSTNo"
        Me.CSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CSTNo.Size = New System.Drawing.Size(100, 25)
        Me.CSTNo.Text = "CSTNo"
        '
        'XrTable10
        '
        Me.XrTable10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable10.Location = New System.Drawing.Point(177, 108)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow20, Me.XrTableRow22})
        Me.XrTable10.Size = New System.Drawing.Size(202, 58)
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(202, 19)
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(202, 19)
        Me.XrTableCell42.Text = "Contact Person"
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CPPerson})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(202, 19)
        '
        'CPPerson
        '
        Me.CPPerson.Location = New System.Drawing.Point(0, 0)
        Me.CPPerson.Name = "CPPerson"
        Me.CPPerson.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CPPerson.Size = New System.Drawing.Size(202, 19)
        Me.CPPerson.Text = "CPPerson"
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.CCTel})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(202, 20)
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell51.Size = New System.Drawing.Size(77, 20)
        Me.XrTableCell51.Text = "Contact Tel "
        '
        'CCTel
        '
        Me.CCTel.Location = New System.Drawing.Point(77, 0)
        Me.CCTel.Name = "CCTel"
        Me.CCTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CCTel.Size = New System.Drawing.Size(125, 20)
        Me.CCTel.Text = "CCTel"
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel3})
        Me.XrTableCell16.Location = New System.Drawing.Point(392, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(397, 174)
        '
        'XrPanel3
        '
        Me.XrPanel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable21, Me.XrLabel5, Me.XrTable9})
        Me.XrPanel3.Location = New System.Drawing.Point(15, 0)
        Me.XrPanel3.Name = "XrPanel3"
        Me.XrPanel3.Size = New System.Drawing.Size(378, 169)
        Me.XrPanel3.StylePriority.UseBorders = False
        '
        'XrTable21
        '
        Me.XrTable21.Location = New System.Drawing.Point(4, 22)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow48, Me.XrTableRow50, Me.XrTableRow49, Me.XrTableRow51})
        Me.XrTable21.Size = New System.Drawing.Size(374, 90)
        '
        'XrTableRow48
        '
        Me.XrTableRow48.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.DAddress1})
        Me.XrTableRow48.Name = "XrTableRow48"
        Me.XrTableRow48.Size = New System.Drawing.Size(374, 22)
        '
        'DAddress1
        '
        Me.DAddress1.Location = New System.Drawing.Point(0, 0)
        Me.DAddress1.Name = "DAddress1"
        Me.DAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DAddress1.Size = New System.Drawing.Size(374, 22)
        Me.DAddress1.Text = "DAddress1"
        '
        'XrTableRow50
        '
        Me.XrTableRow50.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.DAddress2})
        Me.XrTableRow50.Name = "XrTableRow50"
        Me.XrTableRow50.Size = New System.Drawing.Size(374, 22)
        '
        'DAddress2
        '
        Me.DAddress2.Location = New System.Drawing.Point(0, 0)
        Me.DAddress2.Name = "DAddress2"
        Me.DAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DAddress2.Size = New System.Drawing.Size(374, 22)
        Me.DAddress2.Text = "DAddress2"
        '
        'XrTableRow49
        '
        Me.XrTableRow49.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.DAddress3})
        Me.XrTableRow49.Name = "XrTableRow49"
        Me.XrTableRow49.Size = New System.Drawing.Size(374, 23)
        '
        'DAddress3
        '
        Me.DAddress3.Location = New System.Drawing.Point(0, 0)
        Me.DAddress3.Name = "DAddress3"
        Me.DAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DAddress3.Size = New System.Drawing.Size(374, 23)
        Me.DAddress3.Text = "DAddress3"
        '
        'XrTableRow51
        '
        Me.XrTableRow51.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.DAddress4})
        Me.XrTableRow51.Name = "XrTableRow51"
        Me.XrTableRow51.Size = New System.Drawing.Size(374, 23)
        '
        'DAddress4
        '
        Me.DAddress4.Location = New System.Drawing.Point(0, 0)
        Me.DAddress4.Name = "DAddress4"
        Me.DAddress4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DAddress4.Size = New System.Drawing.Size(374, 23)
        Me.DAddress4.Text = "DAddress4"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.Location = New System.Drawing.Point(3, 4)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(132, 16)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Delivery Details"
        '
        'XrTable9
        '
        Me.XrTable9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable9.Location = New System.Drawing.Point(3, 117)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19, Me.XrTableRow21})
        Me.XrTable9.Size = New System.Drawing.Size(375, 48)
        Me.XrTable9.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.CPerson})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(375, 25)
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell43.Text = "Contact Person"
        '
        'CPerson
        '
        Me.CPerson.Location = New System.Drawing.Point(100, 0)
        Me.CPerson.Name = "CPerson"
        Me.CPerson.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CPerson.Size = New System.Drawing.Size(275, 25)
        Me.CPerson.Text = "CPerson"
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.CTel})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(375, 23)
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell49.Size = New System.Drawing.Size(100, 23)
        Me.XrTableCell49.Text = "Contact Tel :"
        '
        'CTel
        '
        Me.CTel.Location = New System.Drawing.Point(100, 0)
        Me.CTel.Name = "CTel"
        Me.CTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CTel.Size = New System.Drawing.Size(275, 23)
        Me.CTel.Text = "CTel"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(7, 399)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(789, 22)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell12, Me.XrTableCell11, Me.XrTableCell6, Me.XrTableCell10, Me.XrTableCell7, Me.XrTableCell9, Me.XrTableCell8})
        Me.XrTableRow3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(789, 22)
        Me.XrTableRow3.StylePriority.UseFont = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(44, 22)
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Sr No"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell12.Location = New System.Drawing.Point(44, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(295, 22)
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "Description of Good"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(339, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(53, 22)
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Qty"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(392, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(84, 22)
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Rate"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(476, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(83, 22)
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Gross "
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(67, 22)
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "Tax Rate"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(626, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(83, 22)
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Tax Amt"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Location = New System.Drawing.Point(709, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(80, 22)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Total "
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(7, 1)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(789, 24)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTitle})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(789, 24)
        '
        'cellTitle
        '
        Me.cellTitle.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top
        Me.cellTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTitle.Location = New System.Drawing.Point(0, 0)
        Me.cellTitle.Name = "cellTitle"
        Me.cellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTitle.Size = New System.Drawing.Size(789, 24)
        Me.cellTitle.StylePriority.UseBorders = False
        Me.cellTitle.StylePriority.UseFont = False
        Me.cellTitle.StylePriority.UseTextAlignment = False
        Me.cellTitle.Text = "TAX INVOICE"
        Me.cellTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.XrTable19, Me.XrTable20, Me.XrTable17, Me.XrTable5})
        Me.ReportFooter.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ReportFooter.Height = 338
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.StylePriority.UseFont = False
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(8, 254)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable7.Size = New System.Drawing.Size(788, 18)
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(788, 18)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(788, 18)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "This is a computer generated Invoice does not require signature or Stamp"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable19
        '
        Me.XrTable19.Location = New System.Drawing.Point(7, 150)
        Me.XrTable19.Name = "XrTable19"
        Me.XrTable19.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow47})
        Me.XrTable19.Size = New System.Drawing.Size(789, 104)
        '
        'XrTableRow47
        '
        Me.XrTableRow47.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26, Me.XrTableCell31})
        Me.XrTableRow47.Name = "XrTableRow47"
        Me.XrTableRow47.Size = New System.Drawing.Size(789, 104)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel4})
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(551, 104)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.Text = "XrTableCell26"
        '
        'XrPanel4
        '
        Me.XrPanel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.XrPanel4.Location = New System.Drawing.Point(5, 4)
        Me.XrPanel4.Name = "XrPanel4"
        Me.XrPanel4.Size = New System.Drawing.Size(546, 91)
        Me.XrPanel4.StylePriority.UseBorders = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(74, 76)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(338, 15)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Subject to Chennai Jurisdiction Only Kindly Acknowledg With Sign&Stamp"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(4, 2)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(100, 16)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Declaration"
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(4, 22)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(534, 48)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = resources.GetString("XrLabel1.Text")
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSign})
        Me.XrTableCell31.Location = New System.Drawing.Point(551, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(238, 104)
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.Text = "XrTableCell31"
        '
        'lblSign
        '
        Me.lblSign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSign.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lblSign.Location = New System.Drawing.Point(8, 10)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSign.Size = New System.Drawing.Size(216, 26)
        Me.lblSign.StylePriority.UseBorders = False
        Me.lblSign.StylePriority.UseFont = False
        Me.lblSign.Text = "For Sample Traders"
        '
        'XrTable20
        '
        Me.XrTable20.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTable20.Location = New System.Drawing.Point(7, 82)
        Me.XrTable20.Name = "XrTable20"
        Me.XrTable20.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow46})
        Me.XrTable20.Size = New System.Drawing.Size(789, 68)
        Me.XrTable20.StylePriority.UseFont = False
        '
        'XrTableRow46
        '
        Me.XrTableRow46.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell32})
        Me.XrTableRow46.Name = "XrTableRow46"
        Me.XrTableRow46.Size = New System.Drawing.Size(789, 68)
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = CType(DevExpress.XtraPrinting.BorderSide.Left, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(326, 68)
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = "XrTableCell24"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTable6.Location = New System.Drawing.Point(6, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable6.Size = New System.Drawing.Size(312, 58)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.EmNo})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(312, 20)
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(100, 20)
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "EM No :"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'EmNo
        '
        Me.EmNo.Location = New System.Drawing.Point(100, 0)
        Me.EmNo.Name = "EmNo"
        Me.EmNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.EmNo.Size = New System.Drawing.Size(212, 20)
        Me.EmNo.StylePriority.UseTextAlignment = False
        Me.EmNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.VatTin})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(312, 20)
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(138, 20)
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Company's VAT TIN :"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'VatTin
        '
        Me.VatTin.Location = New System.Drawing.Point(138, 0)
        Me.VatTin.Name = "VatTin"
        Me.VatTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.VatTin.Size = New System.Drawing.Size(174, 20)
        Me.VatTin.StylePriority.UseTextAlignment = False
        Me.VatTin.Text = "VatTin"
        Me.VatTin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.CCSTNo})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(312, 18)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(138, 18)
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "Company's CST No. :"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CCSTNo
        '
        Me.CCSTNo.Location = New System.Drawing.Point(138, 0)
        Me.CCSTNo.Name = "CCSTNo"
        Me.CCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CCSTNo.Size = New System.Drawing.Size(174, 18)
        Me.CCSTNo.StylePriority.UseTextAlignment = False
        Me.CCSTNo.Text = "CCSTNo"
        Me.CCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable22})
        Me.XrTableCell32.Location = New System.Drawing.Point(326, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(463, 68)
        Me.XrTableCell32.StylePriority.UseBorders = False
        '
        'XrTable22
        '
        Me.XrTable22.Location = New System.Drawing.Point(0, 0)
        Me.XrTable22.Name = "XrTable22"
        Me.XrTable22.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow52})
        Me.XrTable22.Size = New System.Drawing.Size(458, 67)
        '
        'XrTableRow52
        '
        Me.XrTableRow52.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow52.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell34, Me.remarks})
        Me.XrTableRow52.Name = "XrTableRow52"
        Me.XrTableRow52.Size = New System.Drawing.Size(458, 67)
        Me.XrTableRow52.StylePriority.UseBorders = False
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell34.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(102, 67)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Remarks/Offer :"
        '
        'remarks
        '
        Me.remarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.remarks.Location = New System.Drawing.Point(102, 0)
        Me.remarks.Name = "remarks"
        Me.remarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.remarks.Size = New System.Drawing.Size(356, 67)
        Me.remarks.StylePriority.UseBorders = False
        Me.remarks.Text = "remarks"
        '
        'XrTable17
        '
        Me.XrTable17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable17.Location = New System.Drawing.Point(7, 0)
        Me.XrTable17.Name = "XrTable17"
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27})
        Me.XrTable17.Size = New System.Drawing.Size(789, 25)
        Me.XrTable17.StylePriority.UseBorders = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.XrTableCell18, Me.TotQty, Me.XrTableCell15, Me.TotGross, Me.XrTableCell20, Me.totTax, Me.totAmount})
        Me.XrTableRow27.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(789, 25)
        Me.XrTableRow27.StylePriority.UseFont = False
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(44, 25)
        Me.XrTableCell22.StylePriority.UseBorders = False
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Location = New System.Drawing.Point(44, 0)
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(295, 25)
        Me.XrTableCell18.StylePriority.UseBorders = False
        '
        'TotQty
        '
        Me.TotQty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TotQty.Location = New System.Drawing.Point(339, 0)
        Me.TotQty.Name = "TotQty"
        Me.TotQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TotQty.Size = New System.Drawing.Size(53, 25)
        Me.TotQty.StylePriority.UseBorders = False
        Me.TotQty.StylePriority.UseTextAlignment = False
        Me.TotQty.Text = "TotQty"
        Me.TotQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Location = New System.Drawing.Point(392, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(84, 25)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TotGross
        '
        Me.TotGross.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TotGross.Location = New System.Drawing.Point(476, 0)
        Me.TotGross.Name = "TotGross"
        Me.TotGross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TotGross.Size = New System.Drawing.Size(83, 25)
        Me.TotGross.StylePriority.UseBorders = False
        Me.TotGross.StylePriority.UseTextAlignment = False
        Me.TotGross.Text = "TotGross"
        Me.TotGross.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(67, 25)
        Me.XrTableCell20.StylePriority.UseBorders = False
        '
        'totTax
        '
        Me.totTax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.totTax.Location = New System.Drawing.Point(626, 0)
        Me.totTax.Name = "totTax"
        Me.totTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.totTax.Size = New System.Drawing.Size(83, 25)
        Me.totTax.StylePriority.UseBorders = False
        Me.totTax.StylePriority.UseTextAlignment = False
        Me.totTax.Text = "totTax"
        Me.totTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'totAmount
        '
        Me.totAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.totAmount.Location = New System.Drawing.Point(709, 0)
        Me.totAmount.Name = "totAmount"
        Me.totAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.totAmount.Size = New System.Drawing.Size(80, 25)
        Me.totAmount.StylePriority.UseBorders = False
        Me.totAmount.StylePriority.UseTextAlignment = False
        Me.totAmount.Text = "totAmount"
        Me.totAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable5
        '
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTable5.Location = New System.Drawing.Point(7, 25)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow7, Me.XrTableRow6})
        Me.XrTable5.Size = New System.Drawing.Size(789, 57)
        Me.XrTable5.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14, Me.roundof})
        Me.XrTableRow5.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(789, 19)
        Me.XrTableRow5.StylePriority.UseFont = False
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(566, 19)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "  Amount Chargeable (in words)  Rupees"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(566, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(121, 19)
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Round Off:"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'roundof
        '
        Me.roundof.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.roundof.Location = New System.Drawing.Point(687, 0)
        Me.roundof.Name = "roundof"
        Me.roundof.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.roundof.Size = New System.Drawing.Size(102, 19)
        Me.roundof.StylePriority.UseBorders = False
        Me.roundof.StylePriority.UseTextAlignment = False
        Me.roundof.Text = "roundof"
        Me.roundof.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.AmtWord, Me.XrTableCell17, Me.billAmt})
        Me.XrTableRow6.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(789, 19)
        Me.XrTableRow6.StylePriority.UseFont = False
        '
        'AmtWord
        '
        Me.AmtWord.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.AmtWord.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmtWord.Location = New System.Drawing.Point(0, 0)
        Me.AmtWord.Name = "AmtWord"
        Me.AmtWord.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.AmtWord.Size = New System.Drawing.Size(534, 19)
        Me.AmtWord.StylePriority.UseBorders = False
        Me.AmtWord.StylePriority.UseFont = False
        Me.AmtWord.StylePriority.UseTextAlignment = False
        Me.AmtWord.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(534, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(112, 19)
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Bill Amount :"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'billAmt
        '
        Me.billAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.billAmt.Location = New System.Drawing.Point(646, 0)
        Me.billAmt.Name = "billAmt"
        Me.billAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.billAmt.Size = New System.Drawing.Size(143, 19)
        Me.billAmt.StylePriority.UseBorders = False
        Me.billAmt.StylePriority.UseTextAlignment = False
        Me.billAmt.Text = "billAmt"
        Me.billAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell50, Me.lblDisAmt})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(789, 19)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(565, 19)
        Me.XrTableCell19.StylePriority.UseBorders = False
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell50.Location = New System.Drawing.Point(565, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell50.Size = New System.Drawing.Size(120, 19)
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.Text = "Discount :"
        '
        'lblDisAmt
        '
        Me.lblDisAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblDisAmt.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblDisAmt.Location = New System.Drawing.Point(685, 0)
        Me.lblDisAmt.Name = "lblDisAmt"
        Me.lblDisAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDisAmt.Size = New System.Drawing.Size(104, 19)
        Me.lblDisAmt.StylePriority.UseBorders = False
        Me.lblDisAmt.StylePriority.UseFont = False
        Me.lblDisAmt.StylePriority.UseTextAlignment = False
        Me.lblDisAmt.Text = "lblDisAmt"
        Me.lblDisAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RBill4ZaltaVan
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Margins = New System.Drawing.Printing.Margins(100, 33, 100, 100)
        Me.PageHeight = 1268
        Me.PageWidth = 929
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Extra
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
