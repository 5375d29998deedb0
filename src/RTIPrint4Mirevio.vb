Partial Class RTIPrint4Mirevio
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
