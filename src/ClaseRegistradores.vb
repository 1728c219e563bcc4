''' <summary>
''' Los registradores guardados en la base de datos.
''' </summary>
Public Class ClaseRegistradores

    ''' <summary>
    ''' Los datos de un registrador que muestra la lista: el mismo registro que TReg_Registrador.
    ''' </summary>
    Public Class DatosRegistradores
        Inherits TReg_Registrador
    End Class

    Private Const Campos As String = "descripcion, numero, ip, tcp, clave, modelo, tipo_com, puerto_com, velocidad, archivo, activo"
    ''' <summary>
    ''' Ends in WHERE, so each caller appends its own condition: Buscar adds the id,
    ''' BuscaRegistradores adds a LIKE.
    ''' </summary>
    Private Const Lectura As String = "SELECT id, " & Campos & " FROM registradores WHERE "

    Private Shared Function Valores(reg As TReg_Registrador) As Object()
        Return {reg.regDescripcion, reg.regNumero, reg.regIP, reg.regTcp, reg.regClave, reg.regModelo,
                reg.regTipoCOM, reg.regPuertoCOM, reg.regVelocidad, reg.regArchivo, reg.regActivo, reg.regID}
    End Function

    ''' <summary>
    ''' Each column is assigned by implicit conversion, so a NULL in any of them throws when the row
    ''' is read.
    ''' </summary>
    Private Shared Sub Lee(fila As DataRow, reg As TReg_Registrador)
        reg.regID = fila("id")
        reg.regDescripcion = fila("descripcion")
        reg.regNumero = fila("numero")
        reg.regIP = fila("ip")
        reg.regTcp = fila("tcp")
        reg.regClave = fila("clave")
        reg.regModelo = fila("modelo")
        reg.regTipoCOM = fila("tipo_com")
        reg.regPuertoCOM = fila("puerto_com")
        reg.regVelocidad = fila("velocidad")
        reg.regArchivo = fila("archivo")
        reg.regActivo = fila("activo")
    End Sub

    ''' <summary>
    ''' Los registradores cuya descripcion o numero (segun campo) contiene el texto.
    ''' </summary>
    Public Shared Function BuscaRegistradores(campo As String, texto As String) As List(Of DatosRegistradores)
        ' Only "Numero", matched exactly, picks numero; any other text picks descripcion. So only
        ' these two fixed names reach the SQL, while texto goes as a parameter.
        Dim columna As String = If(campo = "Numero", "numero", "descripcion")
        Dim lista As New List(Of DatosRegistradores)
        ' With texto "ab" the pattern is %ab%. An empty texto gives %%, which lists every row
        ' whose column is not NULL.
        For Each fila As DataRow In Consulta(Lectura & columna &
                                             " LIKE CONCAT('%', @p0, '%') ORDER BY id", texto).Rows
            Dim dat As New DatosRegistradores
            Lee(fila, dat)
            lista.Add(dat)
        Next
        Return lista
    End Function

    Public Shared Sub Graba(reg As TReg_Registrador)
        Ejecuta("INSERT INTO registradores (" & Campos & ") VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)", Valores(reg))
    End Sub

    Public Shared Sub Actualiza(reg As TReg_Registrador)
        Ejecuta("UPDATE registradores SET descripcion = @p0, numero = @p1, ip = @p2, tcp = @p3, clave = @p4, modelo = @p5, " &
                "tipo_com = @p6, puerto_com = @p7, velocidad = @p8, archivo = @p9, activo = @p10 WHERE id = @p11", Valores(reg))
    End Sub

    ''' <summary>
    ''' Completa reg con los datos guardados bajo su regID.
    ''' </summary>
    Public Shared Sub Buscar(reg As TReg_Registrador)
        ' An id with no row leaves Rows empty, so Rows(0) throws.
        Lee(Consulta(Lectura & "id = @p0", reg.regID).Rows(0), reg)
    End Sub

    Public Shared Sub Eliminar(id As Integer)
        Ejecuta("DELETE FROM registradores WHERE id = @p0", id)
    End Sub
End Class
