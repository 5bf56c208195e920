' The contacts not done by their next date (Reports, rep 3); it loads its definition NeobavljeniKontakti1.rpt.
Public Class NeobavljeniKontakti1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
