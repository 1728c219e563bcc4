''' <summary>
''' Plain concept record; General's oConceptos holds a list of these.
''' </summary>
Public Class cConcepto
    Public ID As Int64
    Public Codigo As String
    Public Etiqueta As String
    Public UL As Int32
    Public TOL As Int32
    Public Expo As String
    Public Cambio As Boolean
End Class
