''' <summary>
''' A Date range with five Boolean options, all False until they are set.
''' </summary>
Public Class cReproceso
    Public Desde As Date
    Public Hasta As Date
    Public Horario As Boolean
    Public Justificaciones As Boolean
    Public Fichadas As Boolean
    Public ProcesoOriginal As Boolean
    Public Feriado As Boolean
End Class
