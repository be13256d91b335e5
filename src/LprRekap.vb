' The work report of FormLaporan: the orders it is given, all or one month's.
Public Class LprRekap
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
