Imports DevExpress.XtraReports.UI

Partial Class RBill4Bribero
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
