''' <summary>
''' Drives the users screen the way an administrator would: AbrirUsuarios logs in and opens it,
''' CrearUsuario fills a new user and confirms the save, and Seleccionar finds one by first name and
''' loads it into the fields. Guardado reads the row straight from the database through mySql, so
''' the tests compare what the screen shows with what was stored. Names come from Unico, so each
''' test finds only its own user. The tests cover listing and searching, the stored password,
''' editing, the missing-data message and confirmed deletion.
''' </summary>
Public Class UsuariosTests
    ''' <summary>Opens the users screen from the main window, logged in as the administrator.</summary>
    Friend Shared Function AbrirUsuarios() As formUsuarios
        ' The listado form of the main window holds the screen opened by the button, and the cast
        ' expects it to be the users screen.
        Dim p = Ingresar("admin", "admin")
        Pulsar(p.btnSistemaUsuarios)
        Bombear()
        Return CType(p.listado, formUsuarios)
    End Function

    ''' <summary>
    ''' Creates a user through the screen with "Ver" on registros, "ABM" on registradores and on
    ''' asistencia and no choice on personas (or as elegir sets the grid), and returns its login.
    ''' </summary>
    Friend Shared Function CrearUsuario(f As formUsuarios, nombre As String, clave As String, Optional elegir As Action(Of formUsuarios) = Nothing) As String
        ' The login is generated here and returned, so callers can log in as the new user with the
        ' clave they passed.
        Dim login = Unico("l")
        Pulsar(f.btnNuevo)
        ' Nuevo must enable all four text fields before they can be typed into.
        Assert.True({f.txtNombre, f.txtApellido, f.txtLogin, f.txtClave}.All(Function(c) c.Enabled))
        f.txtNombre.Text = nombre
        f.txtApellido.Text = "Apellido" & nombre
        f.txtLogin.Text = login
        f.txtClave.Text = clave
        ' With no elegir the permission grid is set to view on registros, ABM on registradores and
        ' asistencia, and nothing on personas. Usuarios_CreaConClaveCifradaYLaGrillaVuelveIgual
        ' expects these choices back.
        If elegir Is Nothing Then
            f.opRegistrosVER.Checked = True
            f.opRegistradoresAbm.Checked = True
            f.opPersonasVer.Checked = False
            f.opPersonasAbm.Checked = False
            f.opAsistenciaCfgAbm.Checked = True
        Else
            elegir(f)
        End If
        ' The save asks for confirmation, answered "Yes" so the user is written.
        Responder(Sub() Pulsar(f.btnGrabar), "Yes")
        Return login
    End Function

    ''' <summary>Searches the user by first name and loads it as a click on the list does.</summary>
    Private Shared Sub Seleccionar(f As formUsuarios, nombre As String)
        f.cbBuscarPor.Text = "Nombre"
        f.txtDato.Text = nombre
        Pulsar(f.btnBuscar)
        ' The search by first name must return exactly one row, which holds because names come
        ' from Unico. The click handler then loads the selected row into the fields.
        Assert.Equal(1, f.lvUsuarios.Items.Count)
        f.lvUsuarios.Items(0).Selected = True
        Pulsar(f.lvUsuarios, "OnClick")
    End Sub

    Private Shared Function Guardado(nombre As String) As DataRow
        Dim bdd As New mySql
        ' sqlBuscarUsuarioNombre reports whether any row matched. On a match the first row of
        ' DTSql is returned, otherwise Nothing, which the missing-data and delete tests check for.
        Return If(bdd.sqlBuscarUsuarioNombre(nombre), bdd.DTSql.Rows(0), Nothing)
    End Function

    <Fact>
    Public Sub Usuarios_ListaTodosYBuscaPorApellidoYNombre()
        EnPantalla(Sub()
                       Dim f = AbrirUsuarios()
                       Dim todos = f.lvUsuarios.Items.Count
                       Assert.True(todos >= 1)
                       Assert.True(f.cbBuscarPor.Enabled And f.txtDato.Enabled)
                       Assert.Contains(f.lvUsuarios.Items.Cast(Of ListViewItem), Function(i) i.Text = "1")

                       f.cbBuscarPor.Text = "Apellido"
                       ' A partial surname ("Sistem") must match a single user whose surname, in
                       ' sub-item 2, is "Sistema".
                       f.txtDato.Text = "Sistem"
                       Pulsar(f.btnBuscar)
                       Assert.Equal("Sistema", f.lvUsuarios.Items.Cast(Of ListViewItem).Single().SubItems(2).Text)

                       f.cbBuscarPor.Text = "Nombre"
                       f.txtDato.Text = "Administrador"
                       Pulsar(f.btnBuscar)
                       Assert.Equal("1", f.lvUsuarios.Items.Cast(Of ListViewItem).Single().Text)

                       Dim nadie = Unico("nadie")
                       f.txtDato.Text = nadie
                       ' A name with no match raises a question offering to create the user.
                       ' Answering "No" leaves the list empty; textos(0) is the question's text.
                       Dim textos = Responder(Sub() Pulsar(f.btnBuscar), "No")
                       Assert.Equal("No hay usuarios con Nombre " & nadie & " ¿Desea crearlo? ", textos(0))
                       Assert.Empty(f.lvUsuarios.Items)

                       f.cbBuscarPor.Text = "Todos"
                       Pulsar(f.btnBuscar)
                       Assert.Equal(todos, f.lvUsuarios.Items.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Usuarios_CreaConClaveCifradaYLaGrillaVuelveIgual()
        EnPantalla(Sub()
                       Dim f = AbrirUsuarios()
                       Dim nombre = Unico("N")
                       Dim login = CrearUsuario(f, nombre, "clave1")
                       Dim fila = Guardado(nombre)
                       Assert.Equal(login, fila("login"))
                       ' The stored pass column must differ from the typed clave, while the screen
                       ' shows "clave1" again after loading.
                       Assert.NotEqual("clave1", fila("pass"))

                       Seleccionar(f, nombre)
                       Assert.Equal(fila("id").ToString(), f.txtId.Text)
                       Assert.Equal(nombre, f.txtNombre.Text)
                       Assert.Equal(login, f.txtLogin.Text)
                       Assert.Equal("clave1", f.txtClave.Text)
                       Assert.True(f.opRegistrosVER.Checked)
                       Assert.False(f.opRegistrosABM.Checked)
                       Assert.False(f.opRegistradoresVer.Checked)
                       Assert.True(f.opRegistradoresAbm.Checked)
                       Assert.False(f.opPersonasVer.Checked)
                       Assert.False(f.opPersonasAbm.Checked)
                       Assert.False(f.opAsistenciaCfgVer.Checked)
                       Assert.True(f.opAsistenciaCfgAbm.Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Usuarios_EditaElApellidoYLaClaveSigueValiendo()
        EnPantalla(Sub()
                       Dim f = AbrirUsuarios()
                       Dim nombre = Unico("N")
                       Dim login = CrearUsuario(f, nombre, "clave2")
                       Seleccionar(f, nombre)
                       f.txtApellido.Text = "Cambiado"
                       Responder(Sub() Pulsar(f.btnGrabar), "Yes")
                       Assert.Equal("Cambiado", Guardado(nombre)("apellido"))

                       ' Logging in with the original clave after the edit shows that saving the
                       ' row kept a usable password. The header then shows name and new surname.
                       Dim p = Ingresar(login, "clave2")
                       Assert.False(p.panelLogin.Visible)
                       Assert.Equal(nombre & " Cambiado", p.lblUsuario.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Usuarios_SinTodosLosDatos_NoGraba()
        EnPantalla(Sub()
                       Dim f = AbrirUsuarios()
                       Dim nombre = Unico("N")
                       Pulsar(f.btnNuevo)
                       f.txtNombre.Text = nombre
                       f.txtApellido.Text = "Apellido"
                       f.txtLogin.Text = Unico("l")
                       ' With no clave typed, Grabar shows only this message, answered "OK", and
                       ' no row is stored under the name.
                       Dim textos = Responder(Sub() Pulsar(f.btnGrabar), "OK")
                       Assert.Equal("Introduzca todos los datos del usuario.", textos(0))
                       Assert.Null(Guardado(nombre))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Usuarios_BorraSoloTrasConfirmar()
        EnPantalla(Sub()
                       Dim f = AbrirUsuarios()
                       Dim nombre = Unico("N")
                       CrearUsuario(f, nombre, "clave3")
                       Seleccionar(f, nombre)

                       Responder(Sub() Pulsar(f.cmBaja), "No")
                       Assert.NotNull(Guardado(nombre))

                       ' The list is searched again by the same name, which no longer matches.
                       Dim textos = Responder(Sub() Pulsar(f.cmBaja), "Yes", "No")
                       Assert.StartsWith("No hay usuarios con Nombre " & nombre, textos(1))
                       Assert.Null(Guardado(nombre))
                   End Sub)
    End Sub
End Class
