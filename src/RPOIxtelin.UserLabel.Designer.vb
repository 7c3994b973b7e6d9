Partial Class RPOIxtelin
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents lblUser As DevExpress.XtraReports.UI.XRLabel

End Class
