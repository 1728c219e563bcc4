' Stand-in for Crystal Reports, a commercial report engine that no registry serves. Nothing in the
' program opens or fills a report, so the viewer is a plain control and the report base class is
' empty.
Namespace Global.CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control
    End Class
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportClass
    End Class
End Namespace
