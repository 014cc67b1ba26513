Partial Class RIxviBex
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
