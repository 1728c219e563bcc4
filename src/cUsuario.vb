''' <summary>
''' Holds a user's Apellido, Nombre, Login and Clave plus seventeen Int32 Permiso fields, each 0
''' until assigned. Cambio and CambioClave are separate flags. General keeps two independent
''' references of this type: oUsuarioLogueado and oUsuario.
''' </summary>
Public Class cUsuario
    Public id As Int32
    Public Apellido As String
    Public Nombre As String
    Public Login As String
    Public Clave As String

    Public PermisoRegistros As Int32
    Public PermisoUsuarios As Int32
    Public PermisoComunicacionCfg As Int32
    Public PermisoRegistradores As Int32
    Public PermisoGrupos As Int32
    Public PermisoPersonas As Int32
    Public PermisoAsistenciaCfg As Int32
    Public PermisoHorarios As Int32
    Public PermisoJustificaciones As Int32
    Public PermisoFeriados As Int32
    Public PermisoCategorias As Int32
    Public PermisoNovedades As Int32
    Public PermisoMMDFichadas As Int32
    Public PermisoMMDHorario As Int32
    Public PermisoMMDJustificaciones As Int32
    Public PermisoMMDotros As Int32
    Public PermisoProcesos As Int32

    Public Operacion As Int32
    Public Cambio As Boolean
    Public CambioClave As Boolean
End Class
