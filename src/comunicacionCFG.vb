''' <summary>
''' Settings held in General.oComunicacionCFG. Inicio and Fin are Strings, the frequency fields and
''' MinutosDuplicado are Int32, and the Boolean options start False.
''' </summary>
Public Class comunicacionCFG
    Public Inicio As String
    Public Fin As String
    Public FrecuenciaTipo As Int32
    Public FrecuenciaCantidad As Int32
    Public Automatico As Boolean
    Public Borrar As Boolean
    Public ActualizarFechaHora As Boolean
    Public CerrarAutomatico As Boolean
    Public ArchivoLectura As String
    Public FormatoArchivoLectura As String
    Public MinutosDuplicado As Int32
    Public Cambio As Boolean
End Class
