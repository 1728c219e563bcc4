''' <summary>
''' Two Int32 totals, iTotal and iTotalNocturno, both starting at 0.
''' </summary>
Public Class cSabadoIngles
    Public iTotal As Int32
    Public iTotalNocturno As Int32
End Class
