''' <summary>
''' Exercises the clock-device (registradores) screen end to end through its controls: each test
''' logs in, opens the screen from the main window, fills and saves devices, then checks the list
''' view against what BuscaRegistradores reads back from storage. Every device gets a fresh random
''' number, so each lookup can use Single() and tests do not see each other's rows. The tests cover
''' creating, searching, editing by double click or menu, the required-field checks, confirmed
''' deletion and the disabled delete controls for a user without modify rights.
''' </summary>
Public Class RegistradoresTests
    Private Shared Function AbrirRegistradores(usuario As String, clave As String) As frmRegistradores
        Dim p = Ingresar(usuario, clave)
        Pulsar(p.btnComunicacionRelojes)
        Bombear()
        Return CType(p.listado, frmRegistradores)
    End Function

    ''' <summary>A number no earlier run has used.</summary>
    Private Shared Function NumeroUnico() As String
        ' Random.Next excludes its upper bound, so the result runs from 100000000 to 999999998 and
        ' is always nine digits; a new Random is built on each call.
        Return (New Random().Next(100000000, 999999999)).ToString()
    End Function

    ''' <summary>
    ''' Presses Nuevo before typing, so each call starts a fresh entry. The TCP port, communication
    ''' type, serial port and speed are fixed, and the edit test expects exactly these values to
    ''' come back into the fields.
    ''' </summary>
    Private Shared Sub Llenar(f As frmRegistradores, descripcion As String, numero As String, modelo As String, ip As String)
        Pulsar(f.btnNuevo)
        f.txtDescripcion.Text = descripcion
        f.txtNumero.Text = numero
        f.cbModelo.Text = modelo
        f.txtIP.Text = ip
        f.txtTCP.Text = "4370"
        f.cbTipoComunicacion.Text = msgETH
        f.cbSerie.Text = "COM2"
        f.cbVelocidad.Text = "9600"
    End Sub

    ''' <summary>
    ''' Reads straight from storage by the Numero field rather than from the screen, so the asserts
    ''' compare the list view against saved data.
    ''' </summary>
    Private Shared Function Guardados(numero As String) As List(Of ClaseRegistradores.DatosRegistradores)
        Return ClaseRegistradores.BuscaRegistradores("Numero", numero)
    End Function

    <Fact>
    Public Sub Registradores_CreaDosConSusIDs()
        EnPantalla(Sub()
                       Dim f = AbrirRegistradores("admin", "admin")
                       Dim numeros = {NumeroUnico(), NumeroUnico()}
                       Llenar(f, Unico("Porteria"), numeros(0), msgOPTUM, "10.0.0.1")
                       Pulsar(f.btnGrabar)
                       Llenar(f, Unico("Deposito"), numeros(1), msgBW, "10.0.0.2")
                       Pulsar(f.btnGrabar)

                       ' Assumes the list shows the devices in the order they were saved. Row 0 is
                       ' the first device and row 1 the second, matched to their numbers by index
                       ' i.
                       For i As Integer = 0 To 1
                           Dim reg = Guardados(numeros(i)).Single()
                           Dim fila = f.lvRegistradores.Items(i)
                           ' Column layout checked here: item text is the ID, sub-item 2 the
                           ' description, 3 the model and 6 the IP.
                           Assert.Equal(reg.regID.ToString(), fila.Text)
                           Assert.Equal(reg.regDescripcion, fila.SubItems(2).Text)
                           Assert.Equal(reg.regModelo, fila.SubItems(3).Text)
                           Assert.Equal(reg.regIP, fila.SubItems(6).Text)
                           ' Only checks that each row's text and background colours differ, not
                           ' which colours are used.
                           Assert.NotEqual(fila.ForeColor.ToArgb(), fila.BackColor.ToArgb())
                       Next
                       Assert.Equal(msgBW, Guardados(numeros(1)).Single().regModelo)
                       Assert.Equal("10.0.0.1", Guardados(numeros(0)).Single().regIP)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Registradores_BuscaPorDescripcionYPorNumero()
        EnPantalla(Sub()
                       Dim f = AbrirRegistradores("admin", "admin")
                       Dim descripcion = Unico("Entrada")
                       Dim numero = NumeroUnico()
                       Llenar(f, descripcion, NumeroUnico(), msgOPTUM, "10.0.1.1")
                       Pulsar(f.btnGrabar)
                       Llenar(f, Unico("Salida"), numero, msgTFT, "10.0.1.2")
                       Pulsar(f.btnGrabar)

                       ' Dropping the first two characters makes this a partial-text search. The
                       ' default search field must therefore match descriptions by substring and
                       ' still find exactly one row.
                       f.txtDato.Text = descripcion.Substring(2)
                       Pulsar(f.btnBuscar)
                       Assert.Equal(descripcion, f.lvRegistradores.Items.Cast(Of ListViewItem).Single().SubItems(2).Text)

                       ' Index 1 of the search-by combo searches by number. The second device's
                       ' model (sub-item 3) identifies the single match.
                       f.cbBuscarPor.SelectedIndex = 1
                       f.txtDato.Text = numero
                       Pulsar(f.btnBuscar)
                       Assert.Equal(msgTFT, f.lvRegistradores.Items.Cast(Of ListViewItem).Single().SubItems(3).Text)

                       ' An empty search text is expected to leave the list empty, not to show
                       ' every device.
                       f.txtDato.Text = ""
                       Pulsar(f.btnBuscar)
                       Assert.Empty(f.lvRegistradores.Items)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Registradores_EditaConDobleClic()
        EnPantalla(Sub()
                       Dim f = AbrirRegistradores("admin", "admin")
                       Dim numero = NumeroUnico()
                       Dim descripcion = Unico("Oficina")
                       Llenar(f, descripcion, numero, msgTFT, "10.0.2.1")
                       Pulsar(f.btnGrabar)
                       Dim id = Guardados(numero).Single().regID

                       f.lvRegistradores.Items(0).Selected = True
                       ' A double click loads the selected row into the edit fields, including the
                       ' fixed communication values that Llenar set.
                       Pulsar(f.lvRegistradores, "OnDoubleClick")
                       Assert.Equal(id.ToString(), f.txtID.Text)
                       Assert.Equal(descripcion, f.txtDescripcion.Text)
                       Assert.Equal(numero, f.txtNumero.Text)
                       Assert.Equal(msgTFT, f.cbModelo.Text)
                       Assert.Equal(msgETH, f.cbTipoComunicacion.Text)
                       Assert.Equal("COM2", f.cbSerie.Text)
                       Assert.Equal("9600", f.cbVelocidad.Text)
                       Assert.Equal("10.0.2.1", f.txtIP.Text)
                       Assert.Equal("4370", f.txtTCP.Text)

                       f.txtIP.Text = "10.0.2.99"
                       ' Saving after a double-click load updates the record in place. The ID is
                       ' unchanged and the list still holds one row.
                       Pulsar(f.btnGrabar)
                       Dim reg = Guardados(numero).Single()
                       Assert.Equal(id, reg.regID)
                       Assert.Equal("10.0.2.99", reg.regIP)
                       Assert.Equal(descripcion, reg.regDescripcion)
                       Assert.Equal("10.0.2.99", f.lvRegistradores.Items(0).SubItems(6).Text)
                       Assert.Equal(1, f.lvRegistradores.Items.Count)

                       ' The Editar menu loads the chosen row too; cancelling discards the change
                       ' and the next new one is inserted.
                       f.lvRegistradores.Items(0).Selected = True
                       Pulsar(f.tsmEditar)
                       Assert.Equal(id.ToString(), f.txtID.Text)
                       Assert.Equal("10.0.2.99", f.txtIP.Text)
                       f.txtIP.Text = "10.0.2.50"
                       ' Cancel clears the fields and must also drop the loaded ID. Otherwise the
                       ' following Grabar would overwrite this device instead of adding a second
                       ' row.
                       Pulsar(f.btnCancelar)
                       Assert.Equal("", f.txtIP.Text)
                       Assert.Equal("10.0.2.99", Guardados(numero).Single().regIP)
                       Llenar(f, Unico("Otra"), NumeroUnico(), msgBW, "10.0.2.2")
                       Pulsar(f.btnGrabar)
                       Assert.Equal(2, f.lvRegistradores.Items.Count)
                       Assert.Equal("10.0.2.99", Guardados(numero).Single().regIP)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Registradores_FaltaUnDato_NoGrabaYEnfocaElPrimeroQueFalta()
        EnPantalla(Sub()
                       Dim f = AbrirRegistradores("admin", "admin")
                       Dim numero = NumeroUnico()
                       Pulsar(f.btnNuevo)
                       ' Pairs each field Grabar should focus when it is empty with the action
                       ' that fills it, in the order the form checks them: description, TCP port,
                       ' number, model. The IP is never filled.
                       Dim pasos As New List(Of Tuple(Of Control, Action)) From {
                           Tuple.Create(Of Control, Action)(f.txtDescripcion, Sub() f.txtDescripcion.Text = Unico("Sin")),
                           Tuple.Create(Of Control, Action)(f.txtTCP, Sub() f.txtTCP.Text = "4370"),
                           Tuple.Create(Of Control, Action)(f.txtNumero, Sub() f.txtNumero.Text = numero),
                           Tuple.Create(Of Control, Action)(f.cbModelo, Sub() f.cbModelo.Text = msgBW)}
                       For Each paso In pasos
                           Pulsar(f.btnGrabar)
                           ' Each press must leave focus on the first field still missing, which
                           ' shows the checks run in this order and stop at the first gap.
                           Assert.Same(paso.Item1, f.ActiveControl)
                           paso.Item2.Invoke()
                       Next
                       ' Nothing may be saved while any field was missing. The loop ends after
                       ' filling the model without pressing Grabar again.
                       Assert.Empty(Guardados(numero))
                       Assert.Empty(f.lvRegistradores.Items)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Registradores_BorraSoloTrasConfirmar()
        EnPantalla(Sub()
                       Dim f = AbrirRegistradores("admin", "admin")
                       Dim numero = NumeroUnico()
                       Llenar(f, Unico("Borrar"), numero, msgOPTUM, "10.0.3.1")
                       Pulsar(f.btnGrabar)
                       f.lvRegistradores.Items(0).Selected = True

                       ' Responder supplies the answer to the confirmation raised by Borrar. "No"
                       ' must leave both the stored record and the list row.
                       Responder(Sub() Pulsar(f.btnBorrar), "No")
                       Assert.Single(Guardados(numero))
                       Assert.Equal(1, f.lvRegistradores.Items.Count)

                       Responder(Sub() Pulsar(f.btnBorrar), "Yes")
                       Assert.Empty(Guardados(numero))
                       Assert.Empty(f.lvRegistradores.Items)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Registradores_SinPermisoDeModificar_NoSePuedeBorrar()
        EnPantalla(Sub()
                       ' Creates a user whose only permission choice is viewing registradores. It
                       ' replaces the default grid that CrearUsuario sets.
                       Dim login = UsuariosTests.CrearUsuario(UsuariosTests.AbrirUsuarios(), Unico("N"), "clave4",
                                                              Sub(u) u.opRegistradoresVer.Checked = True)
                       Dim f = AbrirRegistradores(login, "clave4")
                       ' Opening the screen as that user sets the global delete flag to false.
                       ' Each delete entry point (button, menu item and context item) must then be
                       ' disabled.
                       Assert.False(basGlobal.gPermitirBorrar)
                       Assert.False(f.btnBorrar.Enabled)
                       Assert.False(f.tsmBorrar.Enabled)
                       Assert.False(f.cmBorrar.Enabled)
                   End Sub)
    End Sub
End Class
