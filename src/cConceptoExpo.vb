''' <summary>
''' Pairs Int64 idConcepto and idJustificacion with Tipo, CodigoExpo, an Int64 valor and concept
''' text.
''' </summary>
Public Class cConceptoExpo
    Public idConcepto As Int64
    Public idJustificacion As Int64
    Public Tipo As String
    Public CodigoExpo As String
    Public valor As Int64

    Public concepto_etiqueta As String
    Public concepto_codigo As String
End Class
