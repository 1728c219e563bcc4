''' <summary>
''' Holds an horario header with four Int32 tolerances and its cJornada days. Jornadas is Nothing
''' until a list is assigned, and Tipo is a String.
''' </summary>
Public Class cHorario
    Public idHorario As Int64
    Public Codigo As String
    Public Descripcion As String
    Public Calculo As String 'teorica- real
    Public Tipo As String

    Public TolE1 As Int32
    Public TolE2 As Int32
    Public TolS1 As Int32
    Public TolS2 As Int32

    Public PausaDescontar As String
    Public PausaPagaExtras As String

    Public Jornadas As List(Of cJornada)

    Public Operacion As Int32
    Public Cambio As Boolean
End Class
