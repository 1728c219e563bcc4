''' <summary>
''' Holds attendance settings as plain fields: the Nocturnas range and flags, the SabadoIngles
''' concept (Int64) and start, the ProcesoAutomatico schedule, ExtrasMaximo and ExtrasMinimo, and
''' ArchivoSSJJ. Cambio starts False.
''' </summary>
Public Class cAsistenciaCFG
    Public ExtensionBusqueda As Int32
    Public DigitosLegajo As Int32
    Public Nocturnas As Boolean
    Public NocturnasDiscriminar As Boolean
    Public NocturnasDesde As Int32
    Public NocturnasHasta As Int32
    Public SabadoInglesConcepto As Int64
    Public SabadoInglesInicio As Int32


    Public ProcesoAutomatico As Boolean
    Public ProcesoAutomaticoDesde As Int32
    Public ProcesoAutomaticoHasta As Int32
    Public ProcesoAutomaticoFrecuenciaTipo As String 'dia/semana/mes/año
    Public ProcesoAutomaticoFrecuenciaCantidad As Int32
    Public ProcesoAutomaticoHoraEjecucion As String
    Public ProcesoEnEjecucion As Boolean

    Public ExtrasMaximo As Int32
    Public ExtrasMinimo As Int32

    Public Cambio As Boolean

    Public ArchivoSSJJ As String
End Class
