' The project's report classes. Their report files are not part of this program and nothing opens
' or fills the forms that declare them, so each holds only its base class.
Public Class crAnormInfFecha
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crAnormInfPersona
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crEntSaInfFecha
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crEntSaInfPersona
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crExpoPeriodo
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crFichaInf
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crFichaInfWeek
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crResHoInf
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class crResHoInfAgr
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
