' The contact-person directory (Reports, rep 4); it loads its definition ImenikKontaktOsobaReport1.rpt.
Public Class ImenikKontaktOsobaReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
