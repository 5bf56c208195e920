Imports System.ComponentModel

' The contacts whose next date falls in a period (Reports, rep 2); it loads its definition
' KontaktiZaPeriod.rpt, whose report header Section1 holds the period (Text11).
Public Class KontaktiZaPeriod
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
End Class
