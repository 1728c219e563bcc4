' Imports the Crystal Reports shared and engine namespaces for a public class whose body declares
' no members.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class formRptEntSaInfPersona

End Class
