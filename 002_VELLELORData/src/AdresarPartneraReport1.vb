' The partner address book (Reports, rep 1); it loads its definition AdresarPartneraReport1.rpt.
Public Class AdresarPartneraReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
