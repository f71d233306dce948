Partial Class RBill4ZaltaVan
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
