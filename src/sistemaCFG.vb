''' <summary>
''' Empresa, the three Agrupacion labels, DirBaseDatos and CUIT are Strings; CambioCFG and CambioAgr
''' are separate flags.
''' </summary>
Public Class sistemaCFG
    Public Empresa As String
    Public Agrupacion1 As String
    Public Agrupacion2 As String
    Public Agrupacion3 As String
    Public DirBaseDatos As String
    Public CUIT As String

    Public CambioCFG As Boolean
    Public CambioAgr As Boolean
End Class
