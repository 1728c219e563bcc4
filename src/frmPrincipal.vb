Imports DevComponents.DotNetBar

''' <summary>
''' Its controls are declared in the designer partial of this class.
''' </summary>
Public Class frmPrincipal
    ''' <summary>
    ''' El listado abierto desde la barra; formUsuarios lo vuelve a Nothing al cerrarse.
    ''' </summary>
    Public listado As Form
    Public _logCodigoUsuario As Integer
    Public _userLogNum As Integer
    Public _permisosUsuario As String

    ''' <summary>
    ''' Valida usuario y clave contra la tabla de usuarios (la clave, cifrada como la guarda
    ''' formUsuarios) y habilita la barra para el usuario logueado.
    ''' </summary>
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        If txtUsuario.Text.Trim = "" Or txtClave.Text.Trim = "" Then
            ShowMessage("Introduzca el usuario y la clave.", eTaskDialogButton.ok, eTaskDialogIcon.Info)
            Exit Sub
        End If
        Dim bdd As New mySql
        Dim clave As String = New TripleDES(EncrDesencrKey).encrypt(txtClave.Text, "XXXXXXXX")
        If Not bdd.sqlValidarUsuario(txtUsuario.Text, clave) Then
            ShowMessage("Usuario o clave incorrectos.", eTaskDialogButton.ok, eTaskDialogIcon.Warning)
            Exit Sub
        End If

        Dim fila As DataRow = bdd.DTSql.Rows(0)
        oUsuarioLogueado = New cUsuario With {.id = fila("id"), .Nombre = fila("nombre"), .Apellido = fila("apellido"),
                                              .Login = fila("login"), .Clave = clave}
        _logCodigoUsuario = oUsuarioLogueado.id
        _userLogNum = oUsuarioLogueado.id
        lblUsuario.Text = oUsuarioLogueado.Nombre & " " & oUsuarioLogueado.Apellido
        basGlobal.gPermitirBorrar = bdd.TMyPermiso(oUsuarioLogueado.id, 2, 2)

        panelLogin.Visible = False
        explorerBar1.Enabled = True
    End Sub

    Private Sub btnSistemaUsuarios_Click(sender As Object, e As EventArgs) Handles btnSistemaUsuarios.Click
        listado = formUsuarios
        listado.Show()
    End Sub

    Private Sub btnComunicacionRelojes_Click(sender As Object, e As EventArgs) Handles btnComunicacionRelojes.Click
        listado = frmRegistradores
        listado.Show()
    End Sub
End Class
