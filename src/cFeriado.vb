''' <summary>
''' Fecha and FechaStr are both Strings, and so are the Paga and CruzaDia options. hFeriado,
''' hFeriadoNocturnas, hComienzo and hFin are Int32.
''' </summary>
Public Class cFeriado
    Public IDFeriado As Int64
    Public Fecha As String
    Public FechaStr As String
    Public Descripcion As String
    Public PagaHsNormales As String
    Public PagaHsFeriado As String
    Public Operacion As Int32
    Public Cambio As Boolean
    Public CruzaDia As String
    Public hFeriado As Int32
    Public hFeriadoNocturnas As Int32
    Public hComienzo As Int32
    Public hFin As Int32
End Class
