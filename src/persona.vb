''' <summary>
''' Holds one persona, which General exposes as oPersona and cProcesamiento lists. IDEnroll,
''' Tarjeta, the three Agrupacion fields, Horario and Categoria are Int64 values. FechaAlta,
''' FechaBaja and InicioRotacion are Strings.
''' </summary>
Public Class persona
    Public IDPersona As Int64
    Public Legajo As String
    Public Apellido As String
    Public Nombre As String
    Public NombreCorto As String
    Public IDEnroll As Int64
    Public Tarjeta As Int64
    Public Agrupacion1 As Int64
    Public Agrupacion2 As Int64
    Public Agrupacion3 As Int64
    Public Horario As Int64
    Public Categoria As Int64
    Public FechaAlta As String
    Public FechaBaja As String
    Public Extras As String
    Public PrimeraUltima As String
    Public InicioRotacion As String
    Public SabadoIngles As String

    Public Operacion As Int32
    Public Cambio As Boolean
End Class
