Partial Public Class RMelvoTor
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
