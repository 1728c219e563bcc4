''' <summary>
''' Desde and Hasta each have a companion Str field, and all four are Strings. Horario and
''' Justificacion are Int64, Anormalidad is an Int32, and the three Feriado options are Strings.
''' </summary>
Public Class cNovedad
    Public IDNovedad As Int64
    Public Descripcion As String
    Public Tipo As String 'Horario- Justificacion - Feriado
    Public Desde As String
    Public DesdeStr As String
    Public Hasta As String
    Public HastaStr As String
    Public Afecta As String 'Todo - Persona - Ninguno
    Public Horario As Int64
    Public Justificacion As Int64
    Public Anormalidad As Int32
    Public FeriadoPagaNormales As String
    Public FeriadoPagaExtras As String
    Public FeriadoCruzaDia As String

    Public Operacion As Int32
    Public Cambio As Boolean
End Class
