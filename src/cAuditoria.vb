''' <summary>
''' Plain record of an Int64 user id, a Date, and the Funcion, Antes, Despues and Operacion strings.
''' </summary>
Public Class cAuditoria
    Public Usuario As Int64
    Public Fecha As Date
    Public Funcion As String
    Public Antes As String
    Public Despues As String
    Public Operacion As String
End Class
