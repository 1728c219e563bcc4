Imports MySqlConnector

''' <summary>
''' Acceso a la base de datos MariaDB, con la conexion de My.Settings.ConexionBD. Los valores van
''' como parametros @p0, @p1... en el orden en que se pasan.
''' </summary>
Public Module BaseDatos

    ''' <summary>
    ''' Un registrador (punto de control) tal como se guarda en la tabla registradores.
    ''' </summary>
    Public Class TReg_Registrador
        Public regID As Integer
        Public regDescripcion As String
        Public regNumero As String
        Public regIP As String
        Public regTcp As Integer
        Public regClave As String
        Public regModelo As String
        Public regTipoCOM As String
        Public regPuertoCOM As String
        Public regVelocidad As Integer
        Public regArchivo As String
        Public regActivo As Boolean

        ''' <summary>
        ''' El puerto serie: el mismo dato que regPuertoCOM.
        ''' </summary>
        Public ReadOnly Property regSerie As String
            Get
                Return regPuertoCOM
            End Get
        End Property

        ''' <summary>
        ''' El mayor ID guardado.
        ''' </summary>
        Public Function GetMaxID() As Integer
            Return Consulta("SELECT COALESCE(MAX(id), 0) FROM registradores").Rows(0)(0)
        End Function
    End Class

    Private Function Comando(cn As MySqlConnection, sql As String, valores() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(sql, cn)
        For i As Integer = 0 To valores.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
        Next
        cn.Open()
        Return cmd
    End Function

    ''' <summary>
    ''' Devuelve las filas de la consulta.
    ''' </summary>
    Public Function Consulta(sql As String, ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        Using cn As New MySqlConnection(My.Settings.ConexionBD), cmd = Comando(cn, sql, valores), rd = cmd.ExecuteReader()
            dt.Load(rd)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Ejecuta la sentencia y devuelve el ID que inserto, si inserto alguno.
    ''' </summary>
    Public Function Ejecuta(sql As String, ParamArray valores() As Object) As Integer
        Using cn As New MySqlConnection(My.Settings.ConexionBD), cmd = Comando(cn, sql, valores)
            cmd.ExecuteNonQuery()
            Return cmd.LastInsertedId
        End Using
    End Function
End Module
