''' <summary>
''' Registro de registradores o puntos de control.
''' - Asteriscos.
''' </summary>
Public Class frmRegistradores
    Private zOperacion As enum_tipo_operacion
    Private zIndice As Integer ' Indica el indice que le corresponde en la lista.
    Private zFilaEditada As Integer ' Indica el indice de la fila que se debe
    ' actualizar en la serie.
    Private zPrimeraCarga As Boolean

    ''' <summary>
    ''' Carga la interfaz.
    ''' </summary>
    Private Sub frmRegistradores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        zPrimeraCarga = True
        Call Redimensionar()
    End Sub

    ''' <summary>
    ''' Redimensiona los controles cuando se cambia el tamaño de la ventana.
    ''' 20/10/2013: Aumenta la altura del grid conforme el tamaño de la ventana.
    ''' </summary>
    Private Sub Redimensionar()
        Dim Delta As Integer ' Nuevo tamaño de la ventana
        ' Se capturan algunas dimensiones iniciales al cargar el form
        ' Grid.
        Static GridLineas_minH As Integer
        ' Tamaño total del formulario menos el tamaño inicial del grid.
        Static minH As Integer

        ' Valores iniciales del grid.
        If zPrimeraCarga Then
            ' zPrimeraCarga lets these Static values be set only on the first call. They keep
            ' their values across later calls.
            minH = 160

            GridLineas_minH = panelDatos.Height
            zPrimeraCarga = False
        End If
        ' Diferencia proporcional.
        Delta = Math.Abs(Width - minH)

    End Sub

    Private Sub frmRegistradores_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        Call FormatoForm()
        Call Deshabilita()
        Call LimpiaForm(Me)
        Call CentraForm(Me)
        Call Centrar(Me)
        Call FormatoTexto()
    End Sub

    Private Sub FormatoForm()
        lvRegistradores.Columns.Add("ID")
        lvRegistradores.Columns.Add("#")
        lvRegistradores.Columns.Add("Descripcion")
        lvRegistradores.Columns.Add("Modelo")
        lvRegistradores.Columns.Add("Serie")
        lvRegistradores.Columns.Add("TCP")
        lvRegistradores.Columns.Add("IP")
        lvRegistradores.Columns.Add("Velocidad")
        ' Keeps the selected row highlighted while focus is in the data panel.
        lvRegistradores.HideSelection = False
        lvRegistradores.View = System.Windows.Forms.View.Details
        lvRegistradores.GridLines = True
        ' Width 0 hides the ID column, but its text is still read back as the record ID when
        ' editing and deleting.
        lvRegistradores.Columns(0).Width = 0
        lvRegistradores.FullRowSelect = True

        zOperacion = enum_tipo_operacion.tOPERACION_Novedad

        ControlBoton(btnNuevo, "Escribe un nombre", tsmNuevo, cmNuevo)

        If Not basGlobal.gPermitirBorrar Then
            ControlBoton(btnBorrar, "No tienes permiso de borrar registros.", tsmBorrar, cmBorrar, False)
        Else
            ControlBoton(btnBorrar, "Borrar Registro ", tsmBorrar, cmBorrar)
        End If


        ControlBoton(btnSalir, "Cerrar ventana ")
        ' Save and cancel start disabled.
        Call HabilitaGrabar(False)


        ' -1 means no row is being edited.
        zFilaEditada = -1

    End Sub

    Private Sub FormatoTexto()
        cbBuscarPor.Items.Add("Descripcion")
        cbBuscarPor.Items.Add("Numero")
        ' The selected item's text is passed to BuscaRegistradores as the search field, with
        ' "Descripcion" as the default.
        cbBuscarPor.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Deshabilita los controles de ingreso y despliegue de datos.
    ''' </summary>
    Private Sub Deshabilita()
        panelDatos.Enabled = False
        Call HabilitaGrabar(False)
    End Sub

    ''' <summary>
    ''' Grabar y cancelar solo se pueden usar mientras se editan los datos.
    ''' </summary>
    Private Sub HabilitaGrabar(habilitado As Boolean)
        ControlBoton(btnGrabar, "Grabar los cambios ", tsmGrabar, cmGrabar, habilitado)
        ControlBoton(btnCancelar, "Cancelar cambios ", tsmCancelar, cmCancelar, habilitado)
    End Sub

    ''' <summary>
    ''' 10/12/2013: El objeto no debe estar seleccionado cuando se agrega a la 
    ''' la lista.
    ''' </summary>
    Private Sub Edicion()
        panelDatos.Enabled = True
        Call HabilitaGrabar(True)
        txtDescripcion.Focus()
        zFilaEditada = -1
        ' Clearing the selection keeps SelectedItems(0) from pointing at a row chosen earlier.
        lvRegistradores.SelectedItems.Clear()
    End Sub

    Private Sub txtDato_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtDato.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call Buscalos()
        End If
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click, tsmNuevo.Click, cmNuevo.Click
        Call Edicion()
        Call EnfocaTexto(txtDescripcion)
        ' A new record has no list row yet, so the index is reset.
        zIndice = 0
        zOperacion = enum_tipo_operacion.tOPERACION_Novedad
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click, tsmGrabar.Click, cmGrabar.Click
        Call Graba()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Call Buscalos()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click, tsmCancelar.Click, cmCancelar.Click
        Deshabilita()
        ' Cancelling discards the changes in every mode: the fields are cleared and the next save
        ' inserts.
        zOperacion = enum_tipo_operacion.tOPERACION_Novedad
        Call LimpiaForm(Me)
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click, SalirToolStripMenuItem.Click, SalirToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click, tsmBorrar.Click, cmBorrar.Click
        Call Borralo()
    End Sub

    ''' <summary>
    ''' Profesor, póngalo en filas normales no alternas.
    ''' </summary>
    Public Sub Buscalos()
        ' An empty search text only clears the list and does not query.
        If String.IsNullOrEmpty(txtDato.Text) Then
            lvRegistradores.Items.Clear()
            Exit Sub
        End If
        ' Definición de variables locales.
        Dim Lista As List(Of ClaseRegistradores.DatosRegistradores)
        ' Carga el procedimiento de búsqueda
        Lista = ClaseRegistradores.BuscaRegistradores(cbBuscarPor.Text, txtDato.Text)
        ' Coloca los datos en el listView.
        Call MuestraEncontrados(Lista)

    End Sub

    Private Sub MuestraEncontrados(l As List(Of ClaseRegistradores.DatosRegistradores))
        ' Row numbers shown in column "#" start at 1.
        Dim enc As Integer = 1
        Dim dat As ClaseRegistradores.DatosRegistradores
        ' Clearing first keeps each new item's index equal to enc - 1, which the lines below rely
        ' on.
        lvRegistradores.Items.Clear()
        For Each dat In l
            lvRegistradores.Items.Add(dat.regID)
            lvRegistradores.Items(lvRegistradores.Items.Count - 1).SubItems.Add(CStr(enc))
            lvRegistradores.Items(enc - 1).SubItems.Add(dat.regDescripcion)
            lvRegistradores.Items(enc - 1).SubItems.Add(dat.regModelo)
            lvRegistradores.Items(enc - 1).SubItems.Add(dat.regSerie)
            lvRegistradores.Items(enc - 1).SubItems.Add(dat.regTcp)
            lvRegistradores.Items(enc - 1).SubItems.Add(dat.regIP)
            lvRegistradores.Items(enc - 1).SubItems.Add(CStr(dat.regVelocidad))
            enc = enc + 1
        Next

    End Sub



    ''' <summary>
    ''' Graba los datos del régistrador en la BD, y
    ''' agrega un elemento al listView.
    ''' </summary>
    Private Sub Graba()
        ' Verifica datos.
        If Not CampoLleno(txtDescripcion) Then
            ' Checks run in this order: description, TCP, number, model. The first empty field
            ' gets focus and nothing is saved.
            EnfocaTexto(txtDescripcion)
            Exit Sub
        End If
        If Not CampoLleno(txtTCP) Then
            EnfocaCombo(txtTCP)
            Exit Sub
        End If
        If Not CampoLleno(txtNumero) Then
            EnfocaCombo(txtNumero)
            Exit Sub
        End If
        If Not CampoLleno(cbModelo) Then
            EnfocaCombo(cbModelo)
            Exit Sub
        End If

        Dim Reg As BaseDatos.TReg_Registrador = LeeDatos()
        Select Case zOperacion
            Case enum_tipo_operacion.tOPERACION_Novedad, enum_tipo_operacion.tOPERACION_Clonacion
                ' New and clone both insert. The ID is read with GetMaxID afterwards, so it must
                ' come after the insert.
                Call ClaseRegistradores.Graba(Reg)
                Reg.regID = Reg.GetMaxID

            Case enum_tipo_operacion.tOPERACION_Modificacion
                Call ClaseRegistradores.Actualiza(Reg)
            Case Else
        End Select
        txtID.Text = Reg.regID


        ' Actualiza el listView.
        actualizaListView(Reg)

        ' Resets to new after every save, so the next save inserts unless a row is chosen for
        ' editing again.
        zOperacion = enum_tipo_operacion.tOPERACION_Novedad

        ' Limpia y deshabilita los controles.
        Call LimpiaForm(Me)
        Deshabilita()
    End Sub



    ''' <summary>
    ''' Se muestra la lista de registradores existentes y se dispara el evento
    ''' de muestra de datos del registrador seleccionado.
    ''' </summary>
    Private Sub Llenar_ListView(ByVal bd As ClaseRegistradores.DatosRegistradores)
        ' zIndice must point to an existing row that has subitems up to index 7.
        lvRegistradores.Items(zIndice).SubItems(2).Text = bd.regDescripcion
        lvRegistradores.Items(zIndice).SubItems(3).Text = bd.regModelo
        lvRegistradores.Items(zIndice).SubItems(4).Text = bd.regSerie
        lvRegistradores.Items(zIndice).SubItems(5).Text = bd.regTcp
        lvRegistradores.Items(zIndice).SubItems(6).Text = bd.regIP
        lvRegistradores.Items(zIndice).SubItems(7).Text = CStr(bd.regVelocidad)
    End Sub

    ''' <summary>
    '''   Si es modificación, actualiza la fila de la lista de acuerdo al indice
    '''   de fila editada.
    ''' 
    '''   Si es novedad, inserta al final de la lista.
    '''   Si va a ser clonado, buscará el ultimo ID de registrador y lo actualizará.
    ''' 
    '''   Luego define zFilaEditada, que debe estar siempre en la última fila
    '''   o en el indice de fila que se esta tratando de actualizar.
    ''' </summary>
    Private Sub actualizaListView(bd As TReg_Registrador)
        Select Case zOperacion
            Case enum_tipo_operacion.tOPERACION_Novedad, enum_tipo_operacion.tOPERACION_Clonacion
                ' Mucho cuidado acá.

                lvRegistradores.Items.Add(CStr(bd.regID))
                ' El indice de fila se guarda en zFilaEditada
                zFilaEditada = lvRegistradores.Items.Count - 1 ' La fila a editar es la última.
                ' The ID is the item's text (subitem 0), so seven blank subitems are added to
                ' create indices 1 to 7 before the assignments below write them.
                For i As Integer = 1 To 7
                    lvRegistradores.Items(zFilaEditada).SubItems.Add("")
                Next
            Case enum_tipo_operacion.tOPERACION_Modificacion
                ' zIndice is set by MuestraDatosRegistrador when a row is loaded, so a
                ' modification rewrites that same row.
                zFilaEditada = zIndice
        End Select
        Dim Ind As Integer = zFilaEditada
        lvRegistradores.Items(Ind).Selected = True
        ' The row number is the index plus one, matching MuestraEncontrados. For example, the row
        ' at index 4 shows "5".
        lvRegistradores.Items(Ind).SubItems(1).Text = CStr(Ind + 1)
        lvRegistradores.Items(Ind).SubItems(2).Text = bd.regDescripcion
        lvRegistradores.Items(Ind).SubItems(3).Text = bd.regModelo
        lvRegistradores.Items(Ind).SubItems(4).Text = bd.regSerie
        lvRegistradores.Items(Ind).SubItems(5).Text = bd.regTcp
        lvRegistradores.Items(Ind).SubItems(6).Text = bd.regIP
        lvRegistradores.Items(Ind).SubItems(7).Text = CStr(bd.regVelocidad)
        ' Rows at even indices (0, 2, 4...) get a light gray background and odd ones get white.
        lvRegistradores.Items(Ind).BackColor = If(Ind Mod 2 = 0, Color.LightGray, Color.White)

        lvRegistradores.Focus()
    End Sub


    ''' <summary>
    ''' Muestra los datos del registrador seleccionado en la lista ChkListBox.
    ''' Se deben pintar todos los datos.
    ''' </summary>
    Private Sub MuestraDatosRegistrador()
        ' Verifica cuál es el elemento aactivo.
        If lvRegistradores.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim Cod = lvRegistradores.SelectedItems(0).Index
        If Cod = -1 Then
            Exit Sub
        End If
        Dim Reg As New BaseDatos.TReg_Registrador
        ' The ID comes from the hidden column. CInt throws if that text is not numeric.
        Reg.regID = CInt(lvRegistradores.SelectedItems(0).SubItems(0).Text)
        ' Recorded so that a later save knows which list row to refresh.
        zIndice = Cod ' Indice de la lista que se va a editar.
        ClaseRegistradores.Buscar(Reg)

        Call PintaDatos(Reg)
    End Sub

    Private Sub PintaDatos(reg As TReg_Registrador)
        txtDescripcion.Text = reg.regDescripcion
        txtNumero.Text = reg.regNumero
        txtIP.Text = reg.regIP
        txtID.Text = reg.regID
        txtTCP.Text = reg.regTcp
        txtClave.Text = reg.regClave
        cbModelo.Text = reg.regModelo

        cbTipoComunicacion.Text = reg.regTipoCOM
        cbSerie.Text = reg.regPuertoCOM
        cbVelocidad.Text = CStr(reg.regVelocidad)
        txtArchivo.Text = reg.regArchivo
        chkActivo.Checked = reg.regActivo
    End Sub

    ''' <summary>
    ''' Lee los datos del formulario: el camino de vuelta de PintaDatos.
    ''' </summary>
    Private Function LeeDatos() As TReg_Registrador
        Return New TReg_Registrador With {
            .regID = Val(txtID.Text), .regDescripcion = txtDescripcion.Text, .regNumero = txtNumero.Text,
            .regIP = txtIP.Text, .regTcp = Val(txtTCP.Text), .regClave = txtClave.Text, .regModelo = cbModelo.Text,
            .regTipoCOM = cbTipoComunicacion.Text, .regPuertoCOM = cbSerie.Text, .regVelocidad = Val(cbVelocidad.Text),
            .regArchivo = txtArchivo.Text, .regActivo = chkActivo.Checked}
    End Function

    ''' <summary>
    ''' Carga la información del registrador seleccionado
    ''' e inhibe los controles de acuerdo a la necesidades.
    ''' </summary>
    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmEditar.Click, cmEditar.Click
        If lvRegistradores.SelectedItems.Count = 0 Then
            RadMessageBox.Show("Debe elegir un registrador para editar.")
            Exit Sub
        End If
        zOperacion = enum_tipo_operacion.tOPERACION_Modificacion
        ' Si hay elementos seleccionados se pinta la información del 
        ' primero de esos elementos, antes de que Edicion borre la selección.
        Call MuestraDatosRegistrador()
        Call Edicion()
    End Sub

    Private Sub btnClonar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lvRegistradores.SelectedItems.Count = 0 Then
            RadMessageBox.Show("Debe elegir un registrador para clonar.")
            Exit Sub
        End If
        ' btnEditar_Click loads the row and sets modification; clone mode is set after it, so the
        ' save inserts a copy.
        Call btnEditar_Click(sender, e)
        zOperacion = enum_tipo_operacion.tOPERACION_Clonacion
        Call txtDato.Focus()
    End Sub


    Private Sub lvRegistradores_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvRegistradores.DoubleClick
        If lvRegistradores.SelectedItems.Count <> 0 Then
            ' Loads the data before calling Edicion, because Edicion clears the selection and
            ' MuestraDatosRegistrador exits when nothing is selected. Reversing the two calls
            ' would leave the fields empty.
            zOperacion = enum_tipo_operacion.tOPERACION_Modificacion
            Call MuestraDatosRegistrador()
            Call Edicion()
        End If
    End Sub

    Private Sub Borralo()
        If lvRegistradores.SelectedItems.Count = 0 Then
            RadMessageBox.Show("Debe elegir algún registrador para borrar.")
            Exit Sub
        End If
        ' The row index is taken before the confirmation prompt. The row is removed only after Yes
        ' and after the database delete returns.
        Dim Fila = lvRegistradores.SelectedItems(0).Index
        Dim R As New BaseDatos.TReg_Registrador
        R.regID = CInt(lvRegistradores.Items(Fila).SubItems(0).Text)
        If RadMessageBox.Show("¿Está seguro de borrar el registrador " & CStr(R.regID) & "?", "Confirmar borrar", MessageBoxButtons.YesNo) = DialogResult.Yes Then

            Call ClaseRegistradores.Eliminar(R.regID)
            ' The row is removed by index, so the rows below it shift up. Their "#" numbers are
            ' not renumbered.
            lvRegistradores.Items(Fila).Remove()
        End If

    End Sub

End Class
