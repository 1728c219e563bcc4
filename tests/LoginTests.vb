''' <summary>
''' Logs in through the main window's panel. With admin/admin, the panel hides, the bar enables, the
''' ids and label show user 1, and deleting is allowed; the users and devices buttons then open
''' their windows into listado. Wrong or empty credentials show the matching message and keep the
''' window locked.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub Login_ElAdministradorEntraYAbreLasPantallas()
        EnPantalla(Sub()
                       Dim p = Ingresar("admin", "admin")
                       Assert.False(p.panelLogin.Visible)
                       Assert.True(p.explorerBar1.Enabled)
                       Assert.Equal(1, oUsuarioLogueado.id)
                       Assert.Equal(1, p._logCodigoUsuario)
                       Assert.Equal(1, p._userLogNum)
                       Assert.Equal("Administrador Sistema", p.lblUsuario.Text)
                       Assert.True(basGlobal.gPermitirBorrar)

                       Pulsar(p.btnSistemaUsuarios)
                       Bombear()
                       Assert.IsType(Of formUsuarios)(p.listado)
                       Assert.Equal("Cargando USUARIOS", p.Label1.Text)
                       p.listado.Close()
                       ' Closing the list window must reset listado to Nothing.
                       Assert.Null(p.listado)

                       Pulsar(p.btnComunicacionRelojes)
                       Bombear()
                       Assert.IsType(Of frmRegistradores)(p.listado)
                       Assert.True(p.listado.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Login_VacioOIncorrecto_SeRechaza()
        EnPantalla(Sub()
                       Dim p = Principal
                       p.Show()
                       p.txtUsuario.Text = "admin"
                       p.txtClave.Text = "otra"
                       Dim textos = Responder(Sub() Pulsar(p.btnLogin), "OK")
                       Assert.Equal("Usuario o clave incorrectos.", textos(0))

                       p.txtUsuario.Text = ""
                       ' The key is still "otra", so the empty user alone triggers the
                       ' missing-data message instead of the wrong-credentials one.
                       textos = Responder(Sub() Pulsar(p.btnLogin), "OK")
                       Assert.Equal("Introduzca el usuario y la clave.", textos(0))
                       Assert.True(p.panelLogin.Visible)
                       Assert.False(p.explorerBar1.Enabled)
                   End Sub)
    End Sub
End Class
