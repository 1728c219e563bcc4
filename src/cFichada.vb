''' <summary>
''' One fichada: Fecha is a String, Hora an Int32, and idPersona an Int64, the same type as
''' persona.IDPersona.
''' </summary>
Public Class cFichada
    Public id As Int64
    Public Fecha As String
    Public Hora As Int32
    Public Numero As String
    Public Registrador As String
    Public Evento As String
    Public Estado As String
    Public idPersona As Int64
End Class
