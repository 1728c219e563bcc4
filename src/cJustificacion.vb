''' <summary>
''' ExpoHoras, ExpoVeces and PagaHoras are Strings and Premio is an Int32. Operacion and Cambio
''' start at 0 and False.
''' </summary>
Public Class cJustificacion
    Public IDJustificacion As Int64
    Public Codigo As String
    Public Descripcion As String
    Public ExpoHoras As String
    Public ExpoVeces As String
    Public PagaHoras As String
    Public Premio As Int32

    Public Operacion As Int32
    Public Cambio As Boolean
End Class
