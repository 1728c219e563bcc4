''' <summary>
''' General keeps one instance in oFiltro. Desde and Hasta are Strings, not Dates. The three
''' Agrupacion fields, Persona and Categoria are Int64, and the Expo options are separate Boolean
''' and String fields.
''' </summary>
Public Class cFiltroReporte
    Public TipoReporte As String
    Public Desde As String
    Public Hasta As String
    Public Agrupacion1 As Int64
    Public Agrupacion2 As Int64
    Public Agrupacion3 As Int64
    Public Persona As Int64
    Public Categoria As Int64
    Public AgrupadoPor As String
    Public Orden As String
    Public TotalParcial As Boolean
    Public FaltaJustificar As String
    Public ExpoArchivo As Boolean
    Public ExpoPantalla As Boolean
    Public ArchivoExpo As String
    Public FormatoExpo As String
    Public TipoExpo As String
    Public SaltoPagina As Boolean

End Class
