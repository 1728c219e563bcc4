''' <summary>
''' Usuarios y permisos en la base de datos; cada consulta deja sus filas en DTSql.
''' Un permiso es una fila por usuario y proceso con un indicador de ver y otro de modificar:
''' (1, 1) es el punto de partida de toda grilla, "Ver" queda como ver = 1 y modifica = 0, y "ABM"
''' como ver = 0 y modifica = 1. Procesos: registros 1, registradores 2, personas 3, grupos 4,
''' justificaciones 5, categorias 6, horarios 7, feriados 8, usuarios 9, comunicacion 10,
''' novedades 12, fichadas 13, horario del empleado 14, justificaciones del empleado 15, otros
''' campos 16.
''' </summary>
Public Class mySql
    ''' <summary>
    ''' Each query through Trae replaces this table, so it holds only the rows of the last call.
    ''' After a False result it is an empty table, not Nothing.
    ''' </summary>
    Public DTSql As DataTable

    ''' <summary>
    ''' Ends with a space so that the WHERE or ORDER BY each caller appends joins it correctly.
    ''' </summary>
    Private Const Usuarios As String = "SELECT id, nombre, apellido, login, pass FROM usuarios "
    Private Const CondicionPermiso As String = " WHERE usuario = @p0 AND proceso = @p1 AND ver = @p2 AND modifica = @p3"

    ''' <summary>
    ''' Runs the query through Consulta, keeps its rows in DTSql and reports whether any came back.
    ''' For example, a login with no match leaves an empty DTSql and returns False.
    ''' </summary>
    Private Function Trae(sql As String, ParamArray valores() As Object) As Boolean
        DTSql = Consulta(sql, valores)
        Return DTSql.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so this and sqlTraerUsuarios below are overloads of
    ''' one name, told apart only by the id parameter.
    ''' </summary>
    Public Function SqlTraerUsuarios() As Boolean
        Return Trae(Usuarios & "ORDER BY apellido, nombre")
    End Function

    ''' <summary>
    ''' An id with no user returns False and leaves DTSql empty.
    ''' </summary>
    Public Function sqlTraerUsuarios(id As Integer) As Boolean
        Return Trae(Usuarios & "WHERE id = @p0", id)
    End Function

    ''' <summary>
    ''' The surname goes as a parameter wrapped in wildcards by CONCAT. An empty string matches
    ''' every non-NULL surname, while Nothing becomes NULL, makes CONCAT NULL and matches no row.
    ''' </summary>
    Public Function sqlBuscarUsuario(apellido As String) As Boolean
        Return Trae(Usuarios & "WHERE apellido LIKE CONCAT('%', @p0, '%') ORDER BY apellido, nombre", apellido)
    End Function

    Public Function sqlBuscarUsuarioNombre(nombre As String) As Boolean
        Return Trae(Usuarios & "WHERE nombre LIKE CONCAT('%', @p0, '%') ORDER BY apellido, nombre", nombre)
    End Function

    ''' <summary>
    ''' El usuario con ese login y esa clave cifrada.
    ''' </summary>
    Public Function sqlValidarUsuario(login As String, pass As String) As Boolean
        ' Both values must match exactly as stored, so pass must already be in its stored,
        ' encrypted form; a plain-text key finds no row.
        Return Trae(Usuarios & "WHERE login = @p0 AND pass = @p1", login, pass)
    End Function

    ''' <summary>
    ''' Con id 0 inserta el usuario y devuelve su id nuevo; con otro id actualiza ese usuario.
    ''' </summary>
    Public Function sqlInsertUsuario(id As Integer, nombre As String, apellido As String, login As String, pass As String) As Integer
        ' Zero marks a new user, and the generated id comes back through Ejecuta's LastInsertedId.
        If id = 0 Then
            Return Ejecuta("INSERT INTO usuarios (nombre, apellido, login, pass) VALUES (@p0, @p1, @p2, @p3)", nombre, apellido, login, pass)
        End If
        ' The given id is returned as it came, even when no row had that id.
        Ejecuta("UPDATE usuarios SET nombre = @p0, apellido = @p1, login = @p2, pass = @p3 WHERE id = @p4", nombre, apellido, login, pass, id)
        Return id
    End Function

    ''' <summary>
    ''' Borra el usuario; sus permisos se borran con el.
    ''' </summary>
    Public Sub sqlDeleteUsuario(id As Integer)
        Ejecuta("DELETE FROM usuarios WHERE id = @p0", id)
    End Sub

    ''' <summary>
    ''' Los procesos en que el usuario todavia no tiene ese permiso de ver y de modificar.
    ''' </summary>
    Public Function TUsuarios(puedever As Integer, puedewrite As Integer, usuario As Integer) As Boolean
        ' Arguments go as usuario @p0, puedever @p1, puedewrite @p2, not in the method's own
        ' order. For example, puedever 1 and puedewrite 0 list every process with no (1, 0) row
        ' for that user, including processes where the user holds another pair such as (1, 1).
        Return Trae("SELECT id FROM procesos WHERE id NOT IN " &
                    "(SELECT proceso FROM permisos WHERE usuario = @p0 AND ver = @p1 AND modifica = @p2) ORDER BY id",
                    usuario, puedever, puedewrite)
    End Function

    ''' <summary>
    ''' Da al usuario el permiso sobre el proceso, otorgado por codigoLog y revisado por numLog.
    ''' </summary>
    Public Sub DealerUsuarios(codigoLog As Integer, usuario As Integer, puedever As Integer, puedewrite As Integer,
                              proceso As Integer, numLog As Integer)
        ' Passes Nothing for accion, so an existing row keeps its accion while ver and modifica
        ' take the new values. codigoLog lands in otorgado_por and numLog in revisado_por.
        GrabaPermiso(usuario, proceso, puedever, puedewrite, Nothing, codigoLog, numLog)
    End Sub

    ''' <summary>
    ''' Filas en DTSql si el usuario tiene el permiso de tipo 1 (ver) o 2 (modificar) en el proceso.
    ''' </summary>
    Public Function TMyPermiso(usuario As Integer, tipo As Integer, proceso As Integer) As Boolean
        ' Tipo 1 becomes the pair (1, 0), tipo 2 the pair (0, 1), and any other tipo (0, 0). Only
        ' an exact pair matches, so a row still at the starting (1, 1) answers False for both
        ' tipos.
        Return Trae("SELECT usuario, proceso, ver, modifica FROM permisos" & CondicionPermiso,
                    usuario, proceso, If(tipo = 1, 1, 0), If(tipo = 2, 1, 0))
    End Function

    ''' <summary>
    ''' Guarda el permiso; accion, otorgante y revisor quedan como estaban cuando no se dan.
    ''' </summary>
    Private Sub GrabaPermiso(usuario As Integer, proceso As Integer, puedever As Integer, puedewrite As Integer,
                             accion As String, Optional otorgante As Object = Nothing, Optional revisor As Object = Nothing)
        ' When the insert collides with a key already in permisos, ver and modifica are
        ' overwritten, and accion, otorgado_por and revisado_por each keep their stored value if
        ' the new one is NULL. Comando turns Nothing into NULL. So UTRegs("Ver", 1, 0, 5) followed
        ' by DealerUsuarios for user 5 and process 1 keeps accion "Ver".
        Ejecuta("INSERT INTO permisos (usuario, proceso, ver, modifica, accion, otorgado_por, revisado_por) " &
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6) ON DUPLICATE KEY UPDATE ver = VALUES(ver), " &
                "modifica = VALUES(modifica), accion = COALESCE(VALUES(accion), accion), " &
                "otorgado_por = COALESCE(VALUES(otorgado_por), otorgado_por), revisado_por = COALESCE(VALUES(revisado_por), revisado_por)",
                usuario, proceso, puedever, puedewrite, accion, otorgante, revisor)
    End Sub

    ''' <summary>
    ''' Deja constancia de que usuarioLog reviso el permiso de tipo 1 (ver) o 2 (modificar) que
    ''' usuarioSel tiene en el proceso; el permiso no cambia.
    ''' </summary>
    Private Sub Revisa(usuarioLog As Integer, usuarioSel As Integer, tipo As Integer, proceso As Integer)
        ' The reviewer goes last as @p4 so the shared condition keeps @p0 to @p3. Only the row
        ' holding the exact pair for tipo gets revisado_por; if there is none, nothing changes and
        ' no error is raised.
        Ejecuta("UPDATE permisos SET revisado_por = @p4" & CondicionPermiso,
                usuarioSel, proceso, If(tipo = 1, 1, 0), If(tipo = 2, 1, 0), usuarioLog)
    End Sub

#Region "Permisos de la grilla"
    ''' <summary>
    ''' The methods from here down to UTConfigAsistencia each write one fixed process number with
    ''' the given accion, leaving the grantor and reviewer of an existing row as stored. This one
    ''' writes process 1.
    ''' </summary>
    Public Sub UTRegs(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 1, puedever, puedewrite, accion)
    End Sub

    Public Sub UTRegistrador(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 2, puedever, puedewrite, accion)
    End Sub

    Public Sub UTPersonas(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 3, puedever, puedewrite, accion)
    End Sub

    Public Sub UTGrupos(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 4, puedever, puedewrite, accion)
    End Sub

    Public Sub UTJustificaciones(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 5, puedever, puedewrite, accion)
    End Sub

    Public Sub UTCategorias(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 6, puedever, puedewrite, accion)
    End Sub

    Public Sub UTHorarios(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 7, puedever, puedewrite, accion)
    End Sub

    Public Sub UTFeriados(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 8, puedever, puedewrite, accion)
    End Sub

    Public Sub UTUsuarios(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 9, puedever, puedewrite, accion)
    End Sub

    Public Sub UTConfigComunicacion(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 10, puedever, puedewrite, accion)
    End Sub

    ''' <summary>
    ''' Writes process 11, the last one that records an accion; the methods below pass Nothing for
    ''' it and record the otorgante instead.
    ''' </summary>
    Public Sub UTConfigAsistencia(accion As String, puedever As Integer, puedewrite As Integer, usuario As Integer)
        GrabaPermiso(usuario, 11, puedever, puedewrite, accion)
    End Sub

    ' En los ...Ver el primer numero es el de modificar y el segundo el de ver; en los ...Write, al reves.
    Public Sub UTNovedadAEmpVer(puedewrite As Integer, puedever As Integer, usuario As Integer, otorgante As Integer)
        ' The two methods of each pair differ only in argument order. Called with (0, 1), this one
        ' stores ver 1 and modifica 0, while UTNovedadAEmpWrite stores ver 0 and modifica 1.
        ' Accion stays as stored, and otorgante becomes otorgado_por.
        GrabaPermiso(usuario, 12, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTNovedadAEmpWrite(puedever As Integer, puedewrite As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 12, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTNovedadEmpDiaVer(puedewrite As Integer, puedever As Integer, usuario As Integer, otorgante As Integer)
        ' Process 13. As in every ...Ver method here, the first argument is stored as modifica.
        GrabaPermiso(usuario, 13, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTNovedadEmpDiaWrite(puedever As Integer, puedewrite As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 13, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTHorariosEmpleadoVer(puedewrite As Integer, puedever As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 14, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTHorariosEmpleadoWrite(puedever As Integer, puedewrite As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 14, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTJustificacionesEmpleadoVer(puedewrite As Integer, puedever As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 15, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTJustificacionesEmpleadoWrite(puedever As Integer, puedewrite As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 15, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTOtrosCamposVer(puedewrite As Integer, puedever As Integer, usuario As Integer, otorgante As Integer)
        GrabaPermiso(usuario, 16, puedever, puedewrite, Nothing, otorgante)
    End Sub

    Public Sub UTOtrosCamposWrite(puedever As Integer, puedewrite As Integer, usuario As Integer, otorgante As Integer)
        ' Process 16 in the Write order: the first argument goes to ver, the second to modifica.
        GrabaPermiso(usuario, 16, puedever, puedewrite, Nothing, otorgante)
    End Sub
#End Region

#Region "Revision de permisos"
    Public Sub TUpdateMyVerRegistros(usuarioLog As Integer, usuarioSel As Integer)
        ' Each method in this region marks a review on one tipo and process: tipo 1 targets the
        ' (1, 0) row and tipo 2 the (0, 1) row. This one reviews the view row of process 1.
        Revisa(usuarioLog, usuarioSel, 1, 1)
    End Sub

    Public Sub TUpdateMyModifyRegistros(usuarioLog As Integer, usuarioSel As Integer)
        ' Marks only the (0, 1) row of process 1; a row of the same user and process holding (1,
        ' 1) is left untouched.
        Revisa(usuarioLog, usuarioSel, 2, 1)
    End Sub

    Public Sub TUpdateMyVerRegistradores(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 2)
    End Sub

    Public Sub TUpdateMyModifyRegistradores(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 2)
    End Sub

    Public Sub TUpdateMyVerPersonas(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 3)
    End Sub

    Public Sub TUpdateMyModifyPersonas(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 3)
    End Sub

    Public Sub TUpdateMyVerGrupos(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 4)
    End Sub

    Public Sub TUpdateMyModifyGrupos(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 4)
    End Sub

    Public Sub TUpdateMyVerJustificaciones(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 5)
    End Sub

    Public Sub TUpdateMyModifyJustificaciones(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 5)
    End Sub

    Public Sub TUpdateMyVerCategorias(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 6)
    End Sub

    Public Sub TUpdateMyModifyCategorias(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 6)
    End Sub

    Public Sub TUpdateMyVerHorarios(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 7)
    End Sub

    Public Sub TUpdateMyModifyHorarios(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 7)
    End Sub

    Public Sub TUpdateMyVerFeriados(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 8)
    End Sub

    Public Sub TUpdateMyModifyFeriados(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 8)
    End Sub

    Public Sub TUpdateMyVerUsuario(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 9)
    End Sub

    Public Sub TUpdateMyModifyUsuario(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 9)
    End Sub

    Public Sub TUpdateMyVerComunicacion(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 10)
    End Sub

    Public Sub TUpdateMyModifyComunicacion(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 10)
    End Sub

    Public Sub UUpdateMyVerNovedadPorEmpleado(usuarioLog As Integer, usuarioSel As Integer)
        ' Process 12. The review methods continue from here with the same tipo pattern for
        ' processes 12 to 16.
        Revisa(usuarioLog, usuarioSel, 1, 12)
    End Sub

    Public Sub UUpdateMyModifyNovedadPorEmpleado(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 12)
    End Sub

    Public Sub UUpdateMyVerNovedadEmpleadoDia(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 13)
    End Sub

    Public Sub UUpdateMyModifyNovedadEmpleadoDia(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 13)
    End Sub

    Public Sub UUpdateMyVerHorarioEmpleados(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 14)
    End Sub

    Public Sub UUpdateMyModifyHorarioEmpleado(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 14)
    End Sub

    Public Sub TUpdateMyVerJustificacionesPorEmpleado(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 15)
    End Sub

    Public Sub TUpdateMyModifyJustificacionesPorEmpleado(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 2, 15)
    End Sub

    Public Sub UUpdateMyVerVariables(usuarioLog As Integer, usuarioSel As Integer)
        Revisa(usuarioLog, usuarioSel, 1, 16)
    End Sub

    Public Sub UUpdateMyModifyVariables(usuarioLog As Integer, usuarioSel As Integer)
        ' Marks the review on the modify row of process 16.
        Revisa(usuarioLog, usuarioSel, 2, 16)
    End Sub
#End Region
End Class
