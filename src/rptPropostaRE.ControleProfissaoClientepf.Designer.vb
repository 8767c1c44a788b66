Partial Public Class rptPropostaRE
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell189 As DevExpress.XtraReports.UI.XRTableCell
End Class
