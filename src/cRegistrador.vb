''' <summary>
''' Describes one registrador, with TCP and TipoComunicacion as Int32 fields. Cambio and CambioClave
''' are separate Boolean flags, both False at start.
''' </summary>
Public Class cRegistrador
    Public IDRegistrador As Int64
    Public Modelo As String
    Public Descripcion As String
    Public serie As String
    Public Velocidad As String
    Public IP As String
    Public TCP As Int32
    Public TipoComunicacion As Int32
    Public Activo As Boolean
    Public Numero As String
    Public Clave As String
    Public Borrar As Boolean
    Public Fecha As Boolean

    Public Operacion As Int32
    Public Archivo As String

    Public Cambio As Boolean
    Public CambioClave As Boolean
End Class
