' The invoice of one billing entry, over its VW_TAGIHAN rows.
Public Class LprInvoice
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
