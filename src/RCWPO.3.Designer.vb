Partial Class RCWPO
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
