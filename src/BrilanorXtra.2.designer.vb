Partial Public Class BrilanorXtra
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
