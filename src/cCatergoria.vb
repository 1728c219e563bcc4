''' <summary>
''' Holds an Int64 id, a Descripcion and eight Control settings, all Strings. Operacion and Cambio
''' start at 0 and False.
''' </summary>
Public Class cCatergoria
    Public IDCategoria As Int64
    Public Descripcion As String
    Public ControlAusencia As String
    Public ControlTarde As String
    Public ControlAnticipado As String
    Public ControlPSP As String
    Public ControlPausa As String
    Public ControlPausaHorario As String
    Public ControlFeriado As String
    Public ControlFranco As String
    Public Operacion As Int32
    Public Cambio As Boolean
End Class
