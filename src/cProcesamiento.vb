''' <summary>
''' Both lists start as Nothing and must be assigned before use; the sFecha fields are Strings and
''' the dFecha fields are Dates.
''' </summary>
Public Class cProcesamiento
    Public sFechaUltimoProceso As String
    Public sFechaPrimerFichada As String
    Public dFechaProcesamiento As Date
    Public dFechaActual As Date

    Public ListaPersonas As List(Of persona)
    Public ListaFichadas As List(Of cFichada)
End Class
