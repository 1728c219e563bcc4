Imports DevComponents.DotNetBar

''' <summary>
''' Form for managing application users. It lists them, lets the operator create, edit or delete
''' one, and turns a grid of Ver/ABM option pairs into per-process permission writes through the
''' mySql helper objects. Load locks the form and fills the list. Clicking a row switches to edit
''' mode and reads the user's data and permissions through bdd. Nuevo unlocks an empty entry, Grabar
''' saves, and Cancelar returns to the idle state. The accion field carries the current mode between
''' these handlers.
''' </summary>
Public Class formUsuarios
    ''' <summary>
    ''' Mode flag read by btnGrabar_Click. It is "" when idle, "nuevo" after btnNuevo_Click and
    ''' "editar" after lvUsuarios_Click, and it decides both the confirmation text and whether
    ''' sqlInsertUsuario gets 0 or txtId. During a new-user save it is reused to hold the tag string
    ''' passed to each bdd2 permission call. It goes back to "" at the end of a confirmed save or on
    ''' cancel.
    ''' </summary>
    Dim accion As String = ""
    ''' <summary>
    ''' True only from btnNuevo_Click until btnGrabar_Click or btnCancelar_Click finishes; Load
    ''' starts it at False.
    ''' </summary>
    Private _nuevoAcceso As Boolean
    ''' <summary>
    ''' Helper used only by lvUsuarios_Click: it reads the selected user's login, password and
    ''' permission rows, and makes the TUpdateMy calls that run before those reads.
    ''' </summary>
    Private bdd As New mySql
    ''' <summary>
    ''' Helper for everything else: the three searches whose DTSql table feeds llenarLista, the
    ''' insert, the delete and every permission write made while saving a new user.
    ''' </summary>
    Private bdd2 As New mySql
    ' Lo ultimo que se eligio en cada grupo de permisos: True "Ver", False "ABM".
    Private opRegistrosNuevo, opRegistradoresNuevo, opPersonasNuevo, opGruposNuevo, opJustificacionesNuevo As Boolean
    ''' <summary>
    ''' These flags, and the ones declared on the line above, are written only by the option Click
    ''' handlers further down and cleared through ReiniciarGrupo. The permission string saved by
    ''' btnGrabar_Click is built by Permisos() from each control's Checked state, independently of
    ''' these flags.
    ''' </summary>
    Private opUsuariosNuevo, opContactosNuevo, opHorariosNuevo, opFeriadosNuevo, opCategoriasNuevo As Boolean
    Private opComunicacionCfgVerNuevo, opCfgComunicacionAbmNuevo, opNovedadesVerNuevo As Boolean
    Private opMMDFichadasNuevo, opMMDHorarioNuevo, opMMDJustificacionesNuevo, opMMDOtrosNuevo As Boolean

    ''' <summary>
    ''' Clears the main form's listado reference and its status label. btnSalir_Click does the same
    ''' before calling Close, and Close raises this event again, so on that path both assignments
    ''' run twice with the same result.
    ''' </summary>
    Private Sub formUsuarios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmPrincipal.listado = Nothing
        frmPrincipal.Label1.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the entry for the next user. It empties the data and search boxes, blanks the search
    ''' combo's text, empties the list, and selects the Ver option in fifteen groups; asistencia is
    ''' left as it was. Enabled states are not touched. Because of these defaults, a Permisos() call
    ''' made right afterwards reports "1" for each of those fifteen groups.
    ''' </summary>
    Private Sub LimpiarCampos()

        Me.txtId.Text = ""
        Me.txtNombre.Text = ""
        Me.txtApellido.Text = ""
        Me.txtLogin.Text = ""
        Me.txtClave.Text = ""
        Me.cbBuscarPor.Text = ""
        Me.txtDato.Text = ""
        ' Every caller loses the visible list here, including BuscarUsuarios when a filtered
        ' search finds nothing and the operator answers the dialog.
        Me.lvUsuarios.Items.Clear()

        'Limpiar registros(es).
        Me.opRegistrosVER.Checked = True
        'Limpiar registro(r).
        Me.opRegistradoresVer.Checked = True
        'Limpiar persona(s).
        Me.opPersonasVer.Checked = True
        'Limpiar grupo(s).
        Me.opGruposVer.Checked = True
        'Limpiar justificaciones
        Me.opJustificacionesVer.Checked = True
        'Limpiar categorias
        Me.opCategoriasVer.Checked = True
        'Limpiar horarios
        Me.opHorariosVer.Checked = True
        'Limpiar feriados.
        Me.opFeriadosVer.Checked = True
        'Limpiar CFG de comunicacion.
        Me.opComunicacionCfgVer.Checked = True
        'Limpiar usuarios
        Me.opUsuariosVer.Checked = True
        'Limpiar novedades de un empleado
        Me.opNovedadesVer.Checked = True
        'Limpiar Fichadas manuales de del dia de un empleado.
        Me.opMMDFichadasVer.Checked = True
        'Limpiar horario de un empleado.
        Me.opMMDHorarioVer.Checked = True
        'Limpiar justificaciones de un empleado.
        Me.opMMDJustificacionesVer.Checked = True
        'Limpiar otros campos de un empleado.
        Me.opMMDOtrosVer.Checked = True
    End Sub

    ''' <summary>
    ''' Puts the form in its read-only state. It disables the five data boxes and both options of
    ''' every permission group, asistencia included, and empties the list. Checked values are left
    ''' alone, so the last selections stay visible but cannot be changed, and Permisos() can still
    ''' read them afterwards. The search combo and search box are not touched.
    ''' </summary>
    Private Sub BloquearForm()

        Me.txtId.Enabled = False
        Me.txtNombre.Enabled = False
        Me.txtApellido.Enabled = False
        Me.txtLogin.Enabled = False
        Me.txtClave.Enabled = False
        Me.lvUsuarios.Items.Clear()

        'Bloquear registros(es).
        Me.opRegistrosVER.Enabled = False
        Me.opRegistrosABM.Enabled = False
        'Bloquear registro(r).
        Me.opRegistradoresVer.Enabled = False
        Me.opRegistradoresABM.Enabled = False
        'Bloquear persona(s).
        Me.opPersonasVer.Enabled = False
        Me.opPersonasABM.Enabled = False
        'Bloquear grupo(s).
        Me.opGruposVer.Enabled = False
        Me.opGruposABM.Enabled = False
        'Bloquear justificaciones
        Me.opJustificacionesVer.Enabled = False
        Me.opJustificacionesABM.Enabled = False
        'BLoquear categorias
        Me.opCategoriasVer.Enabled = False
        Me.opCategoriasAbm.Enabled = False
        'Bloquear horarios
        Me.opHorariosVer.Enabled = False
        Me.opHorariosAbm.Enabled = False
        'Bloquear feriados.
        Me.opFeriadosVer.Enabled = False
        Me.opFeriadosAbm.Enabled = False
        'Bloquear CFG de comunicacion.
        Me.opComunicacionCfgVer.Enabled = False
        Me.opCfgComunicacionAbm.Enabled = False
        'Bloquear usuarios
        Me.opUsuariosVer.Enabled = False
        Me.opUsuariosABM.Enabled = False
        'Bloquear novedades de un empleado
        Me.opNovedadesVer.Enabled = False
        Me.opNovedadesAbm.Enabled = False
        'Bloquear Fichadas manuales de un empleado.
        Me.opMMDFichadasVer.Enabled = False
        Me.opMMDFichadasAbm.Enabled = False
        'Bloquear horario de un empleado.
        Me.opMMDHorarioVer.Enabled = False
        Me.opMMDHorarioAbm.Enabled = False
        'Bloquear justificaciones de un empleado.
        Me.opMMDJustificacionesVer.Enabled = False
        Me.opMMDJustificacionesAbm.Enabled = False
        'Bloquear otros campos de un empleado.
        Me.opMMDOtrosVer.Enabled = False
        Me.opMMDOtrosAbm.Enabled = False
        'Bloquear CFG de asistencia.
        Me.opAsistenciaCfgVer.Enabled = False
        Me.opAsistenciaCfgAbm.Enabled = False

    End Sub

    ''' <summary>
    ''' Fills the list according to cbBuscarPor.Text. The exact text "Apellido" searches by surname,
    ''' "Nombre" searches by first name, and any other text, empty included, loads every user. Each
    ''' bdd2 query reports success as a Boolean and leaves its rows in bdd2.DTSql for llenarLista.
    ''' Example: "Nombre" with txtDato "Ana" calls sqlBuscarUsuarioNombre("Ana"); a False result
    ''' opens a yes/no dialog instead of filling the list.
    ''' </summary>
    Private Sub BuscarUsuarios()
        ' Cleared first so that a search returning nothing leaves an empty list rather than the
        ' previous results.
        Me.lvUsuarios.Items.Clear()

        If Me.cbBuscarPor.Text = "Apellido" Then

            ' The Boolean return is treated as "rows found"; llenarLista runs only when it is
            ' True.
            If bdd2.sqlBuscarUsuario(Me.txtDato.Text) Then
                llenarLista()
            Else
                Dim conf As eTaskDialogResult
                ' The typed text goes into the message unchanged. Both answers call LimpiarCampos,
                ' which also blanks txtDato and the search combo, and Yes only adds focus on the
                ' surname box. Neither answer changes accion or enables the data fields; that
                ' happens only through btnNuevo_Click.
                conf = ShowMessage("No hay usuarios con apellido " + Me.txtDato.Text + " ¿Desea crearlo? ", _
                                eTaskDialogButton.yesno, eTaskDialogIcon.Warning)
                Select Case conf
                    Case eTaskDialogResult.Yes
                        LimpiarCampos()
                        Me.txtApellido.Focus()
                    Case eTaskDialogResult.No
                        LimpiarCampos()
                End Select
            End If


        ElseIf Me.cbBuscarPor.Text = "Nombre" Then

            ' Same flow as the surname branch, using the first-name query and moving focus to
            ' txtNombre on Yes.
            If bdd2.sqlBuscarUsuarioNombre(Me.txtDato.Text) Then
                llenarLista()
            Else
                Dim conf As eTaskDialogResult
                conf = ShowMessage("No hay usuarios con Nombre " + Me.txtDato.Text + " ¿Desea crearlo? ", _
                               eTaskDialogButton.yesno, eTaskDialogIcon.Warning)
                Select Case conf
                    Case eTaskDialogResult.Yes
                        LimpiarCampos()
                        Me.txtNombre.Focus()
                    Case eTaskDialogResult.No
                        LimpiarCampos()
                End Select
            End If
        Else

            ' Unlike the filtered branches, a False result here shows no message and leaves the
            ' list empty.
            If bdd2.SqlTraerUsuarios() Then
                llenarLista()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the list from bdd2.DTSql, so it must run right after a bdd2 query has filled that
    ''' table. Each row needs id, nombre and apellido columns. The id becomes the item text, which
    ''' is SubItems(0), followed by nombre in SubItems(1) and apellido in SubItems(2).
    ''' lvUsuarios_Click reads the same three positions, so the order must match in both places. An
    ''' empty table gives an empty, enabled list.
    ''' </summary>
    Private Sub llenarLista()

        lvUsuarios.Items.Clear()

        For Each FilaTabla As DataRow In bdd2.DTSql.Rows
            Dim NewItem As New ListViewItem

            NewItem.Text = FilaTabla.Item("id")
            ' Copies the main form's text colour so the rows match it.
            NewItem.ForeColor = frmPrincipal.ForeColor
            NewItem.SubItems.Add(FilaTabla.Item("nombre"))
            NewItem.SubItems.Add(FilaTabla.Item("apellido"))
            lvUsuarios.Items.Add(NewItem)

        Next

        ' Re-enables the list, which btnNuevo_Click and lvUsuarios_Click disable while an entry is
        ' open.
        lvUsuarios.Enabled = True

    End Sub

    ''' <summary>
    ''' Startup order matters. Selecting index 1 of the search combo decides which branch
    ''' BuscarUsuarios takes. BloquearForm clears the list, so it must run before the search that
    ''' refills it. Setting SelectedIndex to 1 needs at least two items in the combo, otherwise it
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub formUsuarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.cbBuscarPor.SelectedIndex = 1
        BloquearForm()
        _nuevoAcceso = False
        ' The main form's label is cleared again by FormClosing and btnSalir_Click.
        frmPrincipal.Label1.Text = "Cargando USUARIOS"
        BuscarUsuarios()
    End Sub

    ''' <summary>
    ''' Shared by the button, the context menu and the toolbar item. It clears the entry, leaves
    ''' only Grabar and Cancelar active, enables the data boxes and every permission pair, and
    ''' disables the list so a row click cannot switch the mode to "editar" midway. Since
    ''' LimpiarCampos preselects Ver, a new user saved without touching the grid gets "1" in fifteen
    ''' groups, while asistencia keeps its previous state.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click, cmNuevo.Click, tsmNuevo.Click
        LimpiarCampos()
        Me.AccionesToolStripMenuItem.Enabled = False
        Me.btnNuevo.Enabled = False
        Me.btnGrabar.Enabled = True
        Me.btnCancelar.Enabled = True
        Me.btnBorrar.Enabled = False
        'HABILITA ACTIVAR PERMISOS.....
        ActivarPermisos()
        Me.lvUsuarios.Enabled = False
        Me.accion = "nuevo"
        Me.txtNombre.Focus()
        ' Set last, once the form is fully in new-entry mode; btnGrabar_Click and
        ' btnCancelar_Click set it back to False.
        _nuevoAcceso = True
    End Sub
    ''' <summary>
    ''' Makes the four editable data boxes and both options of every permission group available,
    ''' asistencia included. txtId stays disabled, because nothing here re-enables it after
    ''' BloquearForm. Checked states are left to the callers: btnNuevo_Click sets them through
    ''' LimpiarCampos, and lvUsuarios_Click sets them through the permission queries.
    ''' </summary>
    Private Sub ActivarPermisos()
        For Each campo As Control In {txtNombre, txtApellido, txtLogin, txtClave}
            campo.Enabled = True
        Next
        'Activar registros(es).
        Me.opRegistrosVER.Enabled = True
        Me.opRegistrosABM.Enabled = True
        'Activar registro(r).
        Me.opRegistradoresVer.Enabled = True
        Me.opRegistradoresABM.Enabled = True
        'Activar persona(s).
        Me.opPersonasVer.Enabled = True
        Me.opPersonasABM.Enabled = True
        'Activar grupo(s).
        Me.opGruposVer.Enabled = True
        Me.opGruposABM.Enabled = True
        'Activar justificaciones.
        Me.opJustificacionesVer.Enabled = True
        Me.opJustificacionesABM.Enabled = True
        'Activar categorias.
        Me.opCategoriasVer.Enabled = True
        Me.opCategoriasAbm.Enabled = True
        'Activar horario.
        Me.opHorariosVer.Enabled = True
        Me.opHorariosAbm.Enabled = True
        'Activar feriado.
        Me.opFeriadosVer.Enabled = True
        Me.opFeriadosAbm.Enabled = True
        'Activar comunicación.
        Me.opComunicacionCfgVer.Enabled = True
        Me.opCfgComunicacionAbm.Enabled = True
        'Activar usuarios.
        Me.opUsuariosVer.Enabled = True
        Me.opUsuariosABM.Enabled = True
        'Activar novedades de un empleado
        Me.opNovedadesVer.Enabled = True
        Me.opNovedadesAbm.Enabled = True
        'Activar Fichadas manuales del dia de un empleado.
        Me.opMMDFichadasVer.Enabled = True
        Me.opMMDFichadasAbm.Enabled = True
        'Activar horario de un empleado
        Me.opMMDHorarioVer.Enabled = True
        Me.opMMDHorarioAbm.Enabled = True
        'Activar justificaciones de un empleado
        Me.opMMDJustificacionesVer.Enabled = True
        Me.opMMDJustificacionesAbm.Enabled = True
        'Activar otros campos de un empleado.
        Me.opMMDOtrosVer.Enabled = True
        Me.opMMDOtrosAbm.Enabled = True
        'Activar asistencia.
        Me.opAsistenciaCfgVer.Enabled = True
        Me.opAsistenciaCfgAbm.Enabled = True
    End Sub

    ''' <summary>
    ''' Locks the grid after a save or cancel by disabling every option. For registros,
    ''' registradores, personas, grupos, justificaciones, novedades and the four per-employee
    ''' groups, the matching *_nuevo helper also unchecks both options and clears the group's Nuevo
    ''' flag. Comunicacion and asistencia are unchecked inline. Categorias, horarios, feriados and
    ''' usuarios are only disabled, so they keep whatever was checked.
    ''' </summary>
    Private Sub DesactivarPermisos()
        'Desactivar registros(es).
        Me.opRegistrosVER.Enabled = False
        Me.opRegistrosABM.Enabled = False
        ' The reset runs after disabling. Checked can still be assigned on a disabled control, so
        ' this order does not change the outcome.
        opRegistros_nuevo()
        'Desactivar registro(r).
        Me.opRegistradoresVer.Enabled = False
        Me.opRegistradoresABM.Enabled = False
        opRegistrador_nuevo()
        'Desactivar persona(s).
        Me.opPersonasVer.Enabled = False
        Me.opPersonasABM.Enabled = False
        opPersonal_nuevo()
        'Desactivar grupo(s).
        Me.opGruposVer.Enabled = False
        Me.opGruposABM.Enabled = False
        opGrupos_nuevo()
        'Desactivar justificaciones
        Me.opJustificacionesVer.Enabled = False
        Me.opJustificacionesABM.Enabled = False
        opJustificaciones_nueva()
        'Desactivar categorias
        Me.opCategoriasVer.Enabled = False
        Me.opCategoriasAbm.Enabled = False
        'Desactivar horario.
        Me.opHorariosVer.Enabled = False
        Me.opHorariosAbm.Enabled = False
        'Desactivar feriado.
        Me.opFeriadosVer.Enabled = False
        Me.opFeriadosAbm.Enabled = False
        'Desactivar comunicación.
        Me.opComunicacionCfgVer.Checked = False
        Me.opCfgComunicacionAbm.Checked = False
        Me.opAsistenciaCfgVer.Checked = False
        Me.opAsistenciaCfgAbm.Checked = False
        Me.opComunicacionCfgVer.Enabled = False
        Me.opCfgComunicacionAbm.Enabled = False
        Me.opAsistenciaCfgVer.Enabled = False
        Me.opAsistenciaCfgAbm.Enabled = False
        'Desactivar usuarios.
        Me.opUsuariosVer.Enabled = False
        Me.opUsuariosABM.Enabled = False
        'Desactivar permisos de novedades; fichadas manuales; horario; justificaciones; otros.
        Me.opNovedadesVer.Enabled = False
        Me.opNovedadesAbm.Enabled = False
        opNovedades_nueva()
        Me.opMMDFichadasVer.Enabled = False
        Me.opMMDFichadasAbm.Enabled = False
        opMMDFichada_nueva()
        Me.opMMDHorarioVer.Enabled = False
        Me.opMMDHorarioAbm.Enabled = False
        opMMDHorario_nuevo()
        Me.opMMDJustificacionesVer.Enabled = False
        Me.opMMDJustificacionesAbm.Enabled = False
        opMMDJustificacion_nueva()
        Me.opMMDOtrosVer.Enabled = False
        Me.opMMDOtrosAbm.Enabled = False
        opMMDOtros_nuevo()

    End Sub

    ''' <summary>
    ''' Unchecks both options of every group, asistencia included, without touching Enabled or the
    ''' Nuevo flags. It is called only as the last step of a confirmed save. Afterwards Permisos()
    ''' returns sixteen zero fields: "0_0_0_0_0_0_0_0_0_0_0_0_0_0_0_0".
    ''' </summary>
    Private Sub Permisos_Vacios()
        Me.opRegistrosVER.Checked = False
        Me.opRegistrosABM.Checked = False
        'Vaciar registro(r).
        Me.opRegistradoresVer.Checked = False
        Me.opRegistradoresABM.Checked = False
        'Vaciar persona(s).
        Me.opPersonasVer.Checked = False
        Me.opPersonasABM.Checked = False
        'Vaciar grupo(s).
        Me.opGruposVer.Checked = False
        Me.opGruposABM.Checked = False
        'Vaciar justificaciones
        Me.opJustificacionesVer.Checked = False
        Me.opJustificacionesABM.Checked = False
        'Vaciar categorias
        Me.opCategoriasVer.Checked = False
        Me.opCategoriasAbm.Checked = False
        'Vaciar horario.
        Me.opHorariosVer.Checked = False
        Me.opHorariosAbm.Checked = False
        'Vaciar feriado.
        Me.opFeriadosVer.Checked = False
        Me.opFeriadosAbm.Checked = False
        'Vaciar comunicación.
        Me.opComunicacionCfgVer.Checked = False
        Me.opCfgComunicacionAbm.Checked = False
        Me.opAsistenciaCfgVer.Checked = False
        Me.opAsistenciaCfgAbm.Checked = False
        'Vaciar usuarios.
        Me.opUsuariosVer.Checked = False
        Me.opUsuariosABM.Checked = False
        'Vaciar novedades.
        Me.opNovedadesVer.Checked = False
        Me.opNovedadesAbm.Checked = False
        'vaciar fichada manual.
        Me.opMMDFichadasVer.Checked = False
        Me.opMMDFichadasAbm.Checked = False
        'Vaciar horario manual.
        Me.opMMDHorarioVer.Checked = False
        Me.opMMDHorarioAbm.Checked = False
        'Vaciar justificaciones manual.
        Me.opMMDJustificacionesVer.Checked = False
        Me.opMMDJustificacionesAbm.Checked = False
        'Vaciar otros campos manual.
        Me.opMMDOtrosVer.Checked = False
        Me.opMMDOtrosAbm.Checked = False
    End Sub

    ''' <summary>
    ''' Shared by the button, the toolbar and the context menu. txtId is filled only by
    ''' lvUsuarios_Click, so a user must have been opened first. An id made only of spaces counts as
    ''' empty after Trim.
    ''' </summary>
    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click, tsmBaja.Click, cmBaja.Click

        If Me.txtId.Text.Trim = "" Then
            ShowMessage("No se ha seleccionado el usuario a dar de baja", _
                         eTaskDialogButton.ok, eTaskDialogIcon.Info)
        Else
            Dim conf As eTaskDialogResult

            ' Only an explicit Yes deletes. No exits, and any other dialog result falls through
            ' the Select doing nothing.
            conf = ShowMessage("¿Realmente desea eliminar este usuario de la BDD?", _
                               eTaskDialogButton.yesno, eTaskDialogIcon.Warning)
            Select Case conf

                Case eTaskDialogResult.Yes
                    ' The delete's return value is not checked. BuscarUsuarios then reruns the
                    ' search with the current combo and search text, so the list keeps the same
                    ' filter. txtId and the other boxes still show the removed user's data.
                    bdd2.sqlDeleteUsuario(Me.txtId.Text)
                    BuscarUsuarios()

                Case eTaskDialogResult.No
                    Exit Sub
            End Select
        End If
    End Sub

    ' Esta funcion chequea la GRILLA de Permisos y asigna
    ' a cada permiso un valor "0", "1" o "2" segun corresponda.
    Private Function Permisos() As String
        ' Builds one field per permission group, joined with "_", in this order: registros,
        ' registradores, personas, grupos, justificaciones, categorias, horarios, feriados,
        ' comunicacion, asistencia, usuarios, novedades, then the per-employee fichadas, horario,
        ' justificaciones and otros. Ver is tested before ABM, so a group with both checked yields
        ' "1". Example: Ver in registros, ABM in personas and nothing else gives
        ' "1_0_2_0_0_0_0_0_0_0_0_0_0_0_0_0".
        Dim Permiso As String = ""

        'Chequear permisos sobre registros.
        If Me.opRegistrosVER.Checked = True Then
            Permiso = "1_"
        ElseIf Me.opRegistrosABM.Checked = True Then
            Permiso = "2_"
        Else
            Permiso = "0_"
        End If

        'Chequear permisos sobre registrador.
        If Me.opRegistradoresVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opRegistradoresABM.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre personas.
        If Me.opPersonasVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opPersonasABM.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre grupos.
        If Me.opGruposVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opGruposABM.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permiso sobre justificaciones
        If Me.opJustificacionesVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opJustificacionesABM.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permiso sobre categorias
        If Me.opCategoriasVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opCategoriasAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre horario.
        If Me.opHorariosVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opHorariosAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre feriado.
        If Me.opFeriadosVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opFeriadosAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre configuracion de comunicacion.
        If Me.opComunicacionCfgVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opCfgComunicacionAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre configuracion de asistencia.
        If opAsistenciaCfgVer.Checked Then
            Permiso = Permiso & "1_"
        ElseIf opAsistenciaCfgAbm.Checked Then
            Permiso = Permiso & "2_"
        Else
            Permiso = Permiso & "0_"
        End If
        'Chequear permisos sobre usuarios del sistema.
        If Me.opUsuariosVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opUsuariosABM.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre novedades de un empleado en particular.
        If Me.opNovedadesVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opNovedadesAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre fichadas manuales de un empleado en particular.
        If Me.opMMDFichadasVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opMMDFichadasAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre horario de un empleado en particular.
        If Me.opMMDHorarioVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opMMDHorarioAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre justificaciones de un empleado en particular.
        If Me.opMMDJustificacionesVer.Checked = True Then
            Permiso = Permiso + "1_"
        ElseIf Me.opMMDJustificacionesAbm.Checked = True Then
            Permiso = Permiso + "2_"
        Else
            Permiso = Permiso + "0_"
        End If

        'Chequear permisos sobre otros campos de un empleado en particular.
        If Me.opMMDOtrosVer.Checked = True Then
            ' The last field has no trailing "_", so Split("_") yields exactly sixteen elements,
            ' indexes 0 to 15. A trailing separator would add an empty seventeenth element.
            Permiso = Permiso + "1"
        ElseIf Me.opMMDOtrosAbm.Checked = True Then
            Permiso = Permiso + "2"
        Else
            Permiso = Permiso + "0"
        End If

        Return Permiso

    End Function

    ''' <summary>
    ''' Save handler for both modes. It checks the four data boxes, asks for confirmation, encrypts
    ''' the password, inserts or updates through sqlInsertUsuario, and refreshes the list. Only when
    ''' accion is "nuevo" does it then write default access rows and the grid's permissions for the
    ''' new id. Finally it resets the form to idle. In "editar" mode only the user row is sent, and
    ''' the permission writes below are skipped.
    ''' </summary>
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click, tsmGrabar.Click

        ' Or evaluates all four tests, and any box that is blank after Trim stops the save. Values
        ' that pass are stored as typed, spaces included.
        If Me.txtNombre.Text.Trim = "" Or Me.txtApellido.Text.Trim = "" Or Me.txtLogin.Text.Trim = "" Or Me.txtClave.Text.Trim = "" Then

            ShowMessage("Introduzca todos los datos del usuario.", _
                        eTaskDialogButton.ok, eTaskDialogIcon.Info)
        Else


            Dim conf As eTaskDialogResult
            Dim resp As Integer


            ' Any accion other than "editar" gets the new-user wording.
            If Me.accion = "editar" Then
                conf = ShowMessage("¿Desea grabar la información de este usuario?", _
                                   eTaskDialogButton.yesno, eTaskDialogIcon.Warning)
            Else
                conf = ShowMessage("¿Está seguro de ingresar este nuevo usuario?", _
                                   eTaskDialogButton.yesno, eTaskDialogIcon.Warning)
            End If

            Select Case conf

                Case eTaskDialogResult.Yes
                    'Grabar en la BDD
                    Dim pass As String = Me.txtClave.Text
                    Dim nombre As String = Me.txtNombre.Text
                    ' The plain password is encrypted with the project's TripleDES class, built
                    ' from EncrDesencrKey. lvUsuarios_Click decrypts it with the same key and the
                    ' same second argument, so changing either one here requires the same change
                    ' there.
                    Dim encriptado = New TripleDES(EncrDesencrKey).encrypt(pass, "XXXXXXXX")
                    Dim apellido = Me.txtApellido.Text
                    Dim login = Me.txtLogin.Text

                    ' "nuevo" sends 0 as the id and "editar" sends txtId's text. If accion is
                    ' neither, no call is made and resp stays 0.
                    If Me.accion = "nuevo" Then
                        resp = bdd2.sqlInsertUsuario(0, nombre, apellido, login, encriptado)
                    ElseIf Me.accion = "editar" Then
                        resp = bdd2.sqlInsertUsuario(Me.txtId.Text, nombre, apellido, login, encriptado)
                    End If
                    ' Refreshes the list with the current search criteria. BloquearForm, called
                    ' next, empties lvUsuarios and disables the data boxes and every option
                    ' without unchecking them, so Permisos() further down still reads the
                    ' operator's grid choices.
                    BuscarUsuarios()
                    BloquearForm()

                    Dim idAux As Integer

                    If Me.accion = "nuevo" Then
                        ' The value returned by sqlInsertUsuario is taken as the new user's id and
                        ' used for every permission write below.
                        idAux = resp

                        'graba puede Ver el usuario cargador en todos los Tipos.
                        Dim puedever As Integer = 1
                        ' Both flags start at 1 and are passed to every default write. The
                        ' per-group calls further down pass explicit (1,0) or (0,1) values
                        ' instead.
                        Dim puedewrite As Integer = 1

                        'cargar usuario que puede ver los tipos de acceso.
                        If bdd2.TUsuarios(puedever, puedewrite, idAux) Then
                            ' When TUsuarios returns True, each of its rows in bdd2.DTSql produces
                            ' one DealerUsuarios call. That call receives the logged-in user's
                            ' code, the new id, both flags, the row's first column and
                            ' _userLogNum. When TUsuarios returns False, no such call is made.
                            For Each FilaTabla As DataRow In bdd2.DTSql.Rows
                                bdd2.DealerUsuarios(frmPrincipal._logCodigoUsuario, idAux, puedever, puedewrite, FilaTabla(0), frmPrincipal._userLogNum)
                            Next
                        End If

                        'grabar los permisos
                        bdd2.UTNovedadAEmpVer(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        ' Each per-employee group gets both its Ver and its Write call with (1,1)
                        ' in this block. Later, at most one method of each pair is called again
                        ' with (0,1), chosen by the grid digit; a "0" digit leaves only these
                        ' calls.
                        bdd2.UTNovedadAEmpWrite(puedever, puedewrite, idAux, frmPrincipal._userLogNum)

                        bdd2.UTNovedadEmpDiaVer(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        bdd2.UTNovedadEmpDiaWrite(puedever, puedewrite, idAux, frmPrincipal._userLogNum)

                        bdd2.UTHorariosEmpleadoVer(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        bdd2.UTHorariosEmpleadoWrite(puedever, puedewrite, idAux, frmPrincipal._userLogNum)

                        bdd2.UTJustificacionesEmpleadoVer(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        bdd2.UTJustificacionesEmpleadoWrite(puedever, puedewrite, idAux, frmPrincipal._userLogNum)

                        bdd2.UTOtrosCamposVer(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        bdd2.UTOtrosCamposWrite(puedever, puedewrite, idAux, frmPrincipal._userLogNum)


                        'GRABAR PERMISOS.
                        '********************************************************
                        Dim Permiso As String = Me.Permisos()

                        ' Recibe la grilla de permisos y la aplica al usuario nuevo.
                        ' Pasos:
                        ' ----- Se divide la cadena "permisos" en fragmentos delimitados por "_".
                        ' ----- Se recorre cada uno de los 16 fragmentos por separado.
                        ' ----- ** cada fragmento es la representacion de un tipo de proceso.
                        ' ----- ** Por ultimo se busca el ID del proceso que coincida y se actualizan sus permisos segun la grilla.

                        Dim permisos() As String
                        Dim permisoActual As String
                        ' Indexes 0 to 15 are read below, so Permisos() must keep producing all
                        ' sixteen fields. A shorter string would throw IndexOutOfRangeException at
                        ' the first missing index.
                        permisos = Permiso.Split("_")

                        'Reg(es) 5,6
                        permisoActual = permisos(0)


                        ' From here on, accion no longer holds "nuevo"; it carries each group's
                        ' tag and is reset to "" after the save. The "nuevo" test above has
                        ' already run, so this reuse does not change which branch executes.
                        accion = "insertUTRegs"
                        ' Each group follows the same two-step pattern. The first call passes
                        ' (1,1). The second depends on the digit: (1,0) for "1" and (0,1) for "2".
                        ' Example: permisos(0) = "2" gives UTRegs("insertUTRegs", 1, 1, id), then
                        ' UTRegs("insertUTRegs", 0, 1, id); "0" gives only the first call.
                        bdd2.UTRegs(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver registro(s).
                            bdd2.UTRegs(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR registro(s).
                            bdd2.UTRegs(accion, 0, 1, idAux)
                        End If

                        'Reg(r's) 7,8
                        permisoActual = permisos(1)


                        accion = "insertUTReg"
                        ' Registradores follows the same pattern, using permisos(1) and its own
                        ' tag.
                        bdd2.UTRegistrador(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver registrador(es).
                            bdd2.UTRegistrador(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR registrador(es).
                            bdd2.UTRegistrador(accion, 0, 1, idAux)
                        End If


                        'Per(s) 9,10
                        permisoActual = permisos(2)

                        'ACTUALIZAR PERMISOS.
                        accion = "insertUTPers"
                        ' Personas uses permisos(2); the tag and the two-step pattern match the
                        ' groups above.
                        bdd2.UTPersonas(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver personal(es).
                            bdd2.UTPersonas(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR personal(es).
                            bdd2.UTPersonas(accion, 0, 1, idAux)
                        End If

                        'Gru(s) 11,12
                        permisoActual = permisos(3)


                        'ACTUALIZAR PERMISOS PARA grupo(s).
                        accion = "insertUTGrupos"
                        ' Grupos uses permisos(3) with the same pattern.
                        bdd2.UTGrupos(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver grupo(s).
                            bdd2.UTGrupos(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR grupo(s).
                            bdd2.UTGrupos(accion, 0, 1, idAux)
                        End If

                        'Justi(s)
                        permisoActual = permisos(4)


                        'ACTUALIZAR PERMISOS PARA justificaciones
                        accion = "insertUTJusts"
                        ' Justificaciones uses permisos(4) with the same pattern.
                        bdd2.UTJustificaciones(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver justificaciones
                            bdd2.UTJustificaciones(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR justificaciones
                            bdd2.UTJustificaciones(accion, 0, 1, idAux)
                        End If

                        'Catego(s)
                        permisoActual = permisos(5)


                        'ACTUALIZAR PERMISOS PARA categorias
                        accion = "insertUTCategorias"
                        ' Categorias uses permisos(5) with the same pattern.
                        bdd2.UTCategorias(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver categorias
                            bdd2.UTCategorias(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR categorias
                            bdd2.UTCategorias(accion, 0, 1, idAux)
                        End If

                        'hora(s) 18,19
                        permisoActual = permisos(6)


                        'ACTUALIZAR PERMISOS PARA horario.
                        accion = "insertUTHora"
                        ' Horarios uses permisos(6) with the same pattern.
                        bdd2.UTHorarios(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver horario.
                            bdd2.UTHorarios(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR horario.
                            bdd2.UTHorarios(accion, 0, 1, idAux)
                        End If

                        'Felados 19,20
                        permisoActual = permisos(7)


                        'ACTUALIZAR PERMISOS PARA feriado.
                        accion = "insertUTFeriados"
                        ' Feriados uses permisos(7) with the same pattern.
                        bdd2.UTFeriados(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver feriado.
                            bdd2.UTFeriados(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR feriado.
                            bdd2.UTFeriados(accion, 0, 1, idAux)
                        End If

                        'CFG Comu(s) 21,22
                        permisoActual = permisos(8)


                        'ACTUALIZAR PERMISOS PARA configuracion de comunicación.
                        accion = "insertUTCom"
                        ' Comunicacion uses permisos(8), which Permisos() fills from the
                        ' comunicacion pair.
                        bdd2.UTConfigComunicacion(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver comunicación.
                            bdd2.UTConfigComunicacion(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR comunicación.
                            bdd2.UTConfigComunicacion(accion, 0, 1, idAux)
                        End If

                        'CFG Asistencia
                        permisoActual = permisos(9)

                        'ACTUALIZAR PERMISOS PARA configuracion de asistencia.
                        accion = "insertUTAsistencia"
                        ' Asistencia uses permisos(9); its position in Permisos() must stay in
                        ' step with this index.
                        bdd2.UTConfigAsistencia(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver asistencia.
                            bdd2.UTConfigAsistencia(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR asistencia.
                            bdd2.UTConfigAsistencia(accion, 0, 1, idAux)
                        End If

                        'Usu()s 23,24
                        permisoActual = permisos(10)


                        'ACTUALIZAR PERMISOS en usuarios.
                        accion = "insertUTUsers"
                        ' Usuarios uses permisos(10), the field after asistencia.
                        bdd2.UTUsuarios(accion, puedever, puedewrite, idAux)

                        If permisoActual = "1" Then
                            'Permiso a ver usuarios.
                            bdd2.UTUsuarios(accion, 1, 0, idAux)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR usuarios.
                            bdd2.UTUsuarios(accion, 0, 1, idAux)
                        End If

                        'NOV()s 25,26
                        permisoActual = permisos(11)

                        'Envio permisos para novedades de un empleado.
                        'Ver novedades: UTNovedadAEmpVer(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        'Modificar novedades: UTNovedadAEmpWrite(puedever, puedewrite, idAux, frmPrincipal._userLogNum)
                        If permisoActual = "1" Then
                            'Permiso a ver novedades.
                            bdd2.UTNovedadAEmpVer(0, 1, idAux, frmPrincipal._userLogNum)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR novedades.
                            bdd2.UTNovedadAEmpWrite(0, 1, idAux, frmPrincipal._userLogNum)
                        End If

                        'MMDF()s 27,28
                        permisoActual = permisos(12)

                        ' Novedades, permisos(11), in the block above, and the per-employee groups
                        ' from here down have no (1,1) call in this section, because those calls
                        ' ran before the grid was read. A "1" calls the Ver method and a "2" the
                        ' Write method, both with (0,1), so the method alone tells the two apart.
                        If permisoActual = "1" Then
                            'Permiso a ver Fichadas manuales.
                            bdd2.UTNovedadEmpDiaVer(0, 1, idAux, frmPrincipal._userLogNum)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR Fichadas manuales.
                            bdd2.UTNovedadEmpDiaWrite(0, 1, idAux, frmPrincipal._userLogNum)
                        End If

                        'MMDH()s 29,30
                        permisoActual = permisos(13)

                        ' Per-employee horario uses permisos(13) with the same Ver/Write choice.
                        If permisoActual = "1" Then
                            'Permiso a ver Horario de un empleado.
                            bdd2.UTHorariosEmpleadoVer(0, 1, idAux, frmPrincipal._userLogNum)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR Horario de un empleado.
                            bdd2.UTHorariosEmpleadoWrite(0, 1, idAux, frmPrincipal._userLogNum)
                        End If

                        'MMDJ()s 31,32
                        permisoActual = permisos(14)

                        ' Per-employee justificaciones uses permisos(14) with the same Ver/Write
                        ' choice.
                        If permisoActual = "1" Then
                            'Permiso a ver justificaciones de un empleado.
                            bdd2.UTJustificacionesEmpleadoVer(0, 1, idAux, frmPrincipal._userLogNum)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR justificaciones de un empleado.
                            bdd2.UTJustificacionesEmpleadoWrite(0, 1, idAux, frmPrincipal._userLogNum)
                        End If

                        'MMDO()s 33,34
                        permisoActual = permisos(15)
                        ' Per-employee otros uses permisos(15), the last field, which Permisos()
                        ' writes without a trailing separator.
                        If permisoActual = "1" Then
                            'Permiso a ver otros campos de un empleado.
                            bdd2.UTOtrosCamposVer(0, 1, idAux, frmPrincipal._userLogNum)
                        ElseIf permisoActual = "2" Then
                            'Permiso a MODIFICAR otros campos de un empleado.
                            bdd2.UTOtrosCamposWrite(0, 1, idAux, frmPrincipal._userLogNum)
                        End If
                    End If

                    ' Reset sequence after a confirmed save. LimpiarCampos selects Ver in fifteen
                    ' groups, DesactivarPermisos disables everything and unchecks most groups, and
                    ' Permisos_Vacios, run last, unchecks the rest. The grid therefore ends
                    ' disabled and empty until the next Nuevo or row click.
                    LimpiarCampos()
                    DesactivarPermisos()
                    Me.btnNuevo.Enabled = True
                    Me.btnGrabar.Enabled = False
                    Me.btnCancelar.Enabled = False
                    Me.btnBorrar.Enabled = True
                    Me.AccionesToolStripMenuItem.Enabled = True
                    Me.lvUsuarios.Enabled = True
                    Me.accion = ""
                    Permisos_Vacios()

                ' Answering No keeps the entry as it was: Grabar and Cancelar stay active and
                ' accion is unchanged.
                Case eTaskDialogResult.No
            End Select
        End If
        ' Runs on every path, including a blank-field rejection and a No answer, so _nuevoAcceso
        ' becomes False even while accion is still "nuevo".
        _nuevoAcceso = False
    End Sub

    ''' <summary>
    ''' Returns to idle without saving. Permisos_Vacios is not called, so after LimpiarCampos and
    ''' DesactivarPermisos the categorias, horarios, feriados and usuarios groups keep Ver checked
    ''' while disabled, and the other groups end unchecked. The list, emptied by LimpiarCampos, is
    ''' re-enabled but stays empty until the next search.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click, CancelarToolStripMenuItem.Click
        Me.accion = ""
        LimpiarCampos()
        DesactivarPermisos()
        Me.btnNuevo.Enabled = True
        Me.btnGrabar.Enabled = False
        Me.btnCancelar.Enabled = False
        Me.btnBorrar.Enabled = True
        Me.AccionesToolStripMenuItem.Enabled = True
        Me.lvUsuarios.Enabled = True
        _nuevoAcceso = False
    End Sub


    ''' <summary>
    ''' Clears the same main-form state as FormClosing before closing; Close then raises
    ''' FormClosing, which repeats it.
    ''' </summary>
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click, SalirToolStripMenuItem.Click
        frmPrincipal.listado = Nothing
        frmPrincipal.Label1.Text = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the permission string in frmPrincipal._permisosUsuario to the option pairs. The
    ''' string is split on "_" and indexes up to 15 are read, so it needs at least sixteen fields.
    ''' Each field is compared with -1, 0, 1 and 2: -1 unchecks and disables both options; 0 leaves
    ''' both unchecked and enabled; 1 checks Ver and disables ABM; 2 checks ABM and disables Ver.
    ''' Any other value leaves that pair untouched.
    ''' </summary>
    Private Sub cargarPermisos()

        Dim cadena As String
        cadena = frmPrincipal._permisosUsuario
        Dim listadoPermisos() As String
        listadoPermisos = cadena.Split("_")

        'PERMISOS A REGISTROS(es).
        Select Case listadoPermisos(0)
            ' Example: a field "2" leaves ABM checked and enabled, and Ver unchecked and disabled,
            ' so the operator cannot move that group to Ver.
            Case -1
                Me.opRegistrosVER.Checked = False
                Me.opRegistrosVER.Enabled = False
                Me.opRegistrosABM.Checked = False
                Me.opRegistrosABM.Enabled = False
            Case 0
                Me.opRegistrosVER.Checked = False
                Me.opRegistrosVER.Enabled = True
                Me.opRegistrosABM.Checked = False
                Me.opRegistrosABM.Enabled = True
            Case 1
                Me.opRegistrosVER.Checked = True
                Me.opRegistrosVER.Enabled = True
                Me.opRegistrosABM.Checked = False
                Me.opRegistrosABM.Enabled = False
            Case 2
                Me.opRegistrosVER.Checked = False
                Me.opRegistrosVER.Enabled = False
                Me.opRegistrosABM.Checked = True
                Me.opRegistrosABM.Enabled = True
        End Select

        'PERMISOS A REGISTRADOR(r).
        Select Case listadoPermisos(1)
            Case -1
                Me.opRegistradoresVer.Checked = False
                Me.opRegistradoresVer.Enabled = False
                Me.opRegistradoresABM.Checked = False
                Me.opRegistradoresABM.Enabled = False
            Case 0
                Me.opRegistradoresVer.Checked = False
                Me.opRegistradoresVer.Enabled = True
                Me.opRegistradoresABM.Checked = False
                Me.opRegistradoresABM.Enabled = True
            Case 1
                Me.opRegistradoresVer.Checked = True
                Me.opRegistradoresVer.Enabled = True
                Me.opRegistradoresABM.Checked = False
                Me.opRegistradoresABM.Enabled = False
            Case 2
                Me.opRegistradoresVer.Checked = False
                Me.opRegistradoresVer.Enabled = False
                Me.opRegistradoresABM.Checked = True
                Me.opRegistradoresABM.Enabled = True
        End Select

        'PERMISOS A PERSONAL(es).
        Select Case listadoPermisos(2)
            Case -1
                Me.opPersonasVer.Checked = False
                Me.opPersonasVer.Enabled = False
                Me.opPersonasABM.Checked = False
                Me.opPersonasABM.Enabled = False
            Case 0
                Me.opPersonasVer.Checked = False
                Me.opPersonasVer.Enabled = True
                Me.opPersonasABM.Checked = False
                Me.opPersonasABM.Enabled = True
            Case 1
                Me.opPersonasVer.Checked = True
                Me.opPersonasVer.Enabled = True
                Me.opPersonasABM.Checked = False
                Me.opPersonasABM.Enabled = False
            Case 2
                Me.opPersonasVer.Checked = False
                Me.opPersonasVer.Enabled = False
                Me.opPersonasABM.Checked = True
                Me.opPersonasABM.Enabled = True
        End Select

        'PERMISOS A GRUPOS(s).
        Select Case listadoPermisos(3)
            Case -1
                Me.opGruposVer.Checked = False
                Me.opGruposVer.Enabled = False
                Me.opGruposABM.Checked = False
                Me.opGruposABM.Enabled = False
            Case 0
                Me.opGruposVer.Checked = False
                Me.opGruposVer.Enabled = True
                Me.opGruposABM.Checked = False
                Me.opGruposABM.Enabled = True
            Case 1
                Me.opGruposVer.Checked = True
                Me.opGruposVer.Enabled = True
                Me.opGruposABM.Checked = False
                Me.opGruposABM.Enabled = False
            Case 2
                Me.opGruposVer.Checked = False
                Me.opGruposVer.Enabled = False
                Me.opGruposABM.Checked = True
                Me.opGruposABM.Enabled = True
        End Select

        'PERMISOS A JUSTIFICACIONES
        Select Case listadoPermisos(4)
            Case -1
                Me.opJustificacionesVer.Checked = False
                Me.opJustificacionesVer.Enabled = False
                Me.opJustificacionesABM.Checked = False
                Me.opJustificacionesABM.Enabled = False
            Case 0
                Me.opJustificacionesVer.Checked = False
                Me.opJustificacionesVer.Enabled = True
                Me.opJustificacionesABM.Checked = False
                Me.opJustificacionesABM.Enabled = True
            Case 1
                Me.opJustificacionesVer.Checked = True
                Me.opJustificacionesVer.Enabled = True
                Me.opJustificacionesABM.Checked = False
                Me.opJustificacionesABM.Enabled = False
            Case 2
                Me.opJustificacionesVer.Checked = False
                Me.opJustificacionesVer.Enabled = False
                Me.opJustificacionesABM.Checked = True
                Me.opJustificacionesABM.Enabled = True
        End Select

        'Permisos a categorias
        Select Case listadoPermisos(5)
            Case -1
                Me.opCategoriasVer.Checked = False
                Me.opCategoriasVer.Enabled = False
                Me.opCategoriasAbm.Checked = False
                Me.opCategoriasAbm.Enabled = False
            Case 0
                Me.opCategoriasVer.Checked = False
                Me.opCategoriasVer.Enabled = True
                Me.opCategoriasAbm.Checked = False
                Me.opCategoriasAbm.Enabled = True
            Case 1
                Me.opCategoriasVer.Checked = True
                Me.opCategoriasVer.Enabled = True
                Me.opCategoriasAbm.Checked = False
                Me.opCategoriasAbm.Enabled = False
            Case 2
                Me.opCategoriasVer.Checked = False
                Me.opCategoriasVer.Enabled = False
                Me.opCategoriasAbm.Checked = True
                Me.opCategoriasAbm.Enabled = True
        End Select

        'PERMISOS A HORARIO(s).
        Select Case listadoPermisos(7)
            Case -1
                Me.opHorariosVer.Checked = False
                Me.opHorariosVer.Enabled = False
                Me.opHorariosAbm.Checked = False
                Me.opHorariosAbm.Enabled = False
            Case 0
                Me.opHorariosVer.Checked = False
                Me.opHorariosVer.Enabled = True
                Me.opHorariosAbm.Checked = False
                Me.opHorariosAbm.Enabled = True
            Case 1
                Me.opHorariosVer.Checked = True
                Me.opHorariosVer.Enabled = True
                Me.opHorariosAbm.Checked = False
                Me.opHorariosAbm.Enabled = False
            Case 2
                Me.opHorariosVer.Checked = False
                Me.opHorariosVer.Enabled = False
                Me.opHorariosAbm.Checked = True
                Me.opHorariosAbm.Enabled = True
        End Select

        'PERMISOS A FERIADO(s).
        Select Case listadoPermisos(8)
            Case -1
                Me.opFeriadosVer.Checked = False
                Me.opFeriadosVer.Enabled = False
                Me.opFeriadosAbm.Checked = False
                Me.opFeriadosAbm.Enabled = False
            Case 0
                Me.opFeriadosVer.Checked = False
                Me.opFeriadosVer.Enabled = True
                Me.opFeriadosAbm.Checked = False
                Me.opFeriadosAbm.Enabled = True
            Case 1
                Me.opFeriadosVer.Checked = True
                Me.opFeriadosVer.Enabled = True
                Me.opFeriadosAbm.Checked = False
                Me.opFeriadosAbm.Enabled = False
            Case 2
                Me.opFeriadosVer.Checked = False
                Me.opFeriadosVer.Enabled = False
                Me.opFeriadosAbm.Checked = True
                Me.opFeriadosAbm.Enabled = True
        End Select

        'PERMISOS A CONFIGURACION DE COMUNICACION(es).
        Select Case listadoPermisos(9)
            Case -1
                Me.opComunicacionCfgVer.Checked = False
                Me.opComunicacionCfgVer.Enabled = False
                Me.opCfgComunicacionAbm.Checked = False
                Me.opCfgComunicacionAbm.Enabled = False
            Case 0
                Me.opComunicacionCfgVer.Checked = False
                Me.opComunicacionCfgVer.Enabled = True
                Me.opCfgComunicacionAbm.Checked = False
                Me.opCfgComunicacionAbm.Enabled = True
            Case 1
                Me.opComunicacionCfgVer.Checked = True
                Me.opComunicacionCfgVer.Enabled = True
                Me.opCfgComunicacionAbm.Checked = False
                Me.opCfgComunicacionAbm.Enabled = False
            Case 2
                Me.opComunicacionCfgVer.Checked = False
                Me.opComunicacionCfgVer.Enabled = False
                Me.opCfgComunicacionAbm.Checked = True
                Me.opCfgComunicacionAbm.Enabled = True
        End Select

        'PERMISOS A CFG ASISTENCIA.
        Select Case listadoPermisos(9)
            Case -1
                opAsistenciaCfgVer.Checked = False
                opAsistenciaCfgVer.Enabled = False
                opAsistenciaCfgAbm.Checked = False
                opAsistenciaCfgAbm.Enabled = False
            Case 0
                opAsistenciaCfgVer.Checked = False
                opAsistenciaCfgVer.Enabled = True
                opAsistenciaCfgAbm.Checked = False
                opAsistenciaCfgAbm.Enabled = True
            Case 1
                opAsistenciaCfgVer.Checked = True
                opAsistenciaCfgVer.Enabled = True
                opAsistenciaCfgAbm.Checked = False
                opAsistenciaCfgAbm.Enabled = False
            Case 2
                opAsistenciaCfgVer.Checked = False
                opAsistenciaCfgVer.Enabled = False
                opAsistenciaCfgAbm.Checked = True
                opAsistenciaCfgAbm.Enabled = True
        End Select

        'PERMISOS A USUARIOS.
        Select Case listadoPermisos(10)
            Case -1
                Me.opUsuariosVer.Checked = False
                Me.opUsuariosVer.Enabled = False
                Me.opUsuariosABM.Checked = False
                Me.opUsuariosABM.Enabled = False
            Case 0
                Me.opUsuariosVer.Checked = False
                Me.opUsuariosVer.Enabled = True
                Me.opUsuariosABM.Checked = False
                Me.opUsuariosABM.Enabled = True
            Case 1
                Me.opUsuariosVer.Checked = True
                Me.opUsuariosVer.Enabled = True
                Me.opUsuariosABM.Checked = False
                Me.opUsuariosABM.Enabled = False
            Case 2
                Me.opUsuariosVer.Checked = False
                Me.opUsuariosVer.Enabled = False
                Me.opUsuariosABM.Checked = True
                Me.opUsuariosABM.Enabled = True
        End Select

        'PERMISOS A NOVEDADES.
        Select Case listadoPermisos(11)
            Case -1
                Me.opNovedadesVer.Checked = False
                Me.opNovedadesVer.Enabled = False
                Me.opNovedadesAbm.Checked = False
                Me.opNovedadesAbm.Enabled = False
            Case 0
                Me.opNovedadesVer.Checked = False
                Me.opNovedadesVer.Enabled = True
                Me.opNovedadesAbm.Checked = False
                Me.opNovedadesAbm.Enabled = True
            Case 1
                Me.opNovedadesVer.Checked = True
                Me.opNovedadesVer.Enabled = True
                Me.opNovedadesAbm.Checked = False
                Me.opNovedadesAbm.Enabled = False
            Case 2
                Me.opNovedadesVer.Checked = False
                Me.opNovedadesVer.Enabled = False
                Me.opNovedadesAbm.Checked = True
                Me.opNovedadesAbm.Enabled = True
        End Select

        'PERMISOS A FICHADAS MANUALES.
        Select Case listadoPermisos(12)
            Case -1
                Me.opMMDFichadasVer.Checked = False
                Me.opMMDFichadasVer.Enabled = False
                Me.opMMDFichadasAbm.Checked = False
                Me.opMMDFichadasAbm.Enabled = False
            Case 0
                Me.opMMDFichadasVer.Checked = False
                Me.opMMDFichadasVer.Enabled = True
                Me.opMMDFichadasAbm.Checked = False
                Me.opMMDFichadasAbm.Enabled = True
            Case 1
                Me.opMMDFichadasVer.Checked = True
                Me.opMMDFichadasVer.Enabled = True
                Me.opMMDFichadasAbm.Checked = False
                Me.opMMDFichadasAbm.Enabled = False
            Case 2
                Me.opMMDFichadasVer.Checked = False
                Me.opMMDFichadasVer.Enabled = False
                Me.opMMDFichadasAbm.Checked = True
                Me.opMMDFichadasAbm.Enabled = True
        End Select

        'PERMISOS A HORARIO MANUAL
        Select Case listadoPermisos(13)
            Case -1
                Me.opMMDHorarioVer.Checked = False
                Me.opMMDHorarioVer.Enabled = False
                Me.opMMDHorarioAbm.Checked = False
                Me.opMMDHorarioAbm.Enabled = False
            Case 0
                Me.opMMDHorarioVer.Checked = False
                Me.opMMDHorarioVer.Enabled = True
                Me.opMMDHorarioAbm.Checked = False
                Me.opMMDHorarioAbm.Enabled = True
            Case 1
                Me.opMMDHorarioVer.Checked = True
                Me.opMMDHorarioVer.Enabled = True
                Me.opMMDHorarioAbm.Checked = False
                Me.opMMDHorarioAbm.Enabled = False
            Case 2
                Me.opMMDHorarioVer.Checked = False
                Me.opMMDHorarioVer.Enabled = False
                Me.opMMDHorarioAbm.Checked = True
                Me.opMMDHorarioAbm.Enabled = True
        End Select

        'permisos a justificaciones manual
        Select Case listadoPermisos(14)
            Case -1
                Me.opMMDJustificacionesVer.Checked = False
                Me.opMMDJustificacionesVer.Enabled = False
                Me.opMMDJustificacionesAbm.Checked = False
                Me.opMMDJustificacionesAbm.Enabled = False
            Case 0
                Me.opMMDJustificacionesVer.Checked = False
                Me.opMMDJustificacionesVer.Enabled = True
                Me.opMMDJustificacionesAbm.Checked = False
                Me.opMMDJustificacionesAbm.Enabled = True
            Case 1
                Me.opMMDJustificacionesVer.Checked = True
                Me.opMMDJustificacionesVer.Enabled = True
                Me.opMMDJustificacionesAbm.Checked = False
                Me.opMMDJustificacionesAbm.Enabled = False
            Case 2
                Me.opMMDJustificacionesVer.Checked = False
                Me.opMMDJustificacionesVer.Enabled = False
                Me.opMMDJustificacionesAbm.Checked = True
                Me.opMMDJustificacionesAbm.Enabled = True
        End Select

        'PERMISOS A OTROS CAMPOS MANUAL
        Select Case listadoPermisos(15)
            Case -1
                Me.opMMDOtrosVer.Checked = False
                Me.opMMDOtrosVer.Enabled = False
                Me.opMMDOtrosAbm.Checked = False
                Me.opMMDOtrosAbm.Enabled = False
            Case 0
                Me.opMMDOtrosVer.Checked = False
                Me.opMMDOtrosVer.Enabled = True
                Me.opMMDOtrosAbm.Checked = False
                Me.opMMDOtrosAbm.Enabled = True
            Case 1
                Me.opMMDOtrosVer.Checked = True
                Me.opMMDOtrosVer.Enabled = True
                Me.opMMDOtrosAbm.Checked = False
                Me.opMMDOtrosAbm.Enabled = False
            Case 2
                Me.opMMDOtrosVer.Checked = False
                Me.opMMDOtrosVer.Enabled = False
                Me.opMMDOtrosAbm.Checked = True
                Me.opMMDOtrosAbm.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens the selected user for editing; it is also wired to double click, the context menu and
    ''' the toolbar Editar item. With no selection it returns before changing anything. Otherwise it
    ''' sets accion to "editar", locks the list, enables the grid, and copies id, nombre and
    ''' apellido from the three positions llenarLista wrote. For every id except "1", it then loads
    ''' login and password and rebuilds the grid in two phases through bdd.
    ''' </summary>
    Private Sub lvUsuarios_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvUsuarios.Click, lvUsuarios.DoubleClick, cmEditar.Click, tsmEditar.Click

        If lvUsuarios.SelectedIndices.Count = 0 Then
            Exit Sub
        End If

        'hacer aparecer los permisos.

        Me.AccionesToolStripMenuItem.Enabled = False
        Me.btnGrabar.Enabled = True
        Me.btnCancelar.Enabled = True
        'Cargar permisos del usuario.........
        Me.accion = "editar"
        Me.lvUsuarios.Enabled = False
        ActivarPermisos()

        ' With several items selected, only the first selected index is used.
        Dim codigoUsuario = lvUsuarios.Items(lvUsuarios.SelectedIndices(0)).SubItems(0).Text()
        'grilla permisos ---->codigo usuario
        Me.txtId.Text = codigoUsuario
        Me.txtNombre.Text = lvUsuarios.Items(lvUsuarios.SelectedIndices(0)).SubItems(1).Text()
        Me.txtApellido.Text = lvUsuarios.Items(lvUsuarios.SelectedIndices(0)).SubItems(2).Text()

        ' For id "1" the block below is skipped. Login and password keep whatever they held
        ' before, the grid keeps its previous Checked values, and btnBorrar keeps its state. The
        ' test compares text, so "01" would not match.
        If Me.txtId.Text <> "1" Then

            ' Borrar is disabled while this user is open; tsmBaja is disabled further down for
            ' every opened user.
            Me.btnBorrar.Enabled = False

            Dim dt As DataTable
            ' Reads the selected user through bdd rather than bdd2. dt.Rows(0) requires the query
            ' to return at least one row for this id.
            bdd.sqlTraerUsuarios(codigoUsuario)
            dt = bdd.DTSql

            Me.txtLogin.Text = dt.Rows(0)("login")
            ' Decryption mirrors the encryption in btnGrabar_Click, with the same key and the same
            ' second argument; the result is shown in txtClave.
            Me.txtClave.Text = New TripleDES(EncrDesencrKey).decrypt(dt.Rows(0)("pass"), "XXXXXXXX")

            ' ''***EDITAR PERMISOS DE UN USUARIO*****
            'Primero se desactivan todos.
            ' ''********************************************
            Dim usuariologCod = frmPrincipal._logCodigoUsuario
            ' ''grilla permisos ---->codigo usuario
            ' ''Registros
            bdd.TUpdateMyVerRegistros(usuariologCod, codigoUsuario)
            ' First phase: each TUpdateMy call is paired with unchecking the matching option.
            ' Every Checked value touched here is assigned again from a TMyPermiso query in the
            ' second phase, so the visible grid is decided there.
            Me.opRegistrosVER.Checked = False
            bdd.TUpdateMyModifyRegistros(usuariologCod, codigoUsuario)
            Me.opRegistrosABM.Checked = False

            ' ''Registradores
            bdd.TUpdateMyVerRegistradores(usuariologCod, codigoUsuario)
            Me.opRegistradoresVer.Checked = False
            bdd.TUpdateMyModifyRegistradores(usuariologCod, codigoUsuario)
            Me.opRegistradoresABM.Checked = False

            ' ''Personal
            bdd.TUpdateMyVerPersonas(usuariologCod, codigoUsuario)
            Me.opPersonasVer.Checked = False
            bdd.TUpdateMyModifyPersonas(usuariologCod, codigoUsuario)
            Me.opPersonasABM.Checked = False

            ' ''Grupos
            bdd.TUpdateMyVerGrupos(usuariologCod, codigoUsuario)
            Me.opGruposVer.Checked = False
            bdd.TUpdateMyModifyGrupos(usuariologCod, codigoUsuario)
            Me.opGruposABM.Checked = False

            'justificaciones
            bdd.TUpdateMyVerJustificaciones(usuariologCod, codigoUsuario)
            Me.opJustificacionesVer.Checked = False
            bdd.TUpdateMyModifyJustificaciones(usuariologCod, codigoUsuario)
            Me.opJustificacionesABM.Checked = False

            'categorias
            bdd.TUpdateMyVerCategorias(usuariologCod, codigoUsuario)
            Me.opCategoriasVer.Checked = False
            bdd.TUpdateMyModifyCategorias(usuariologCod, codigoUsuario)
            Me.opCategoriasAbm.Checked = False

            ' ''Horarios
            bdd.TUpdateMyVerHorarios(usuariologCod, codigoUsuario)
            Me.opHorariosVer.Checked = False
            bdd.TUpdateMyModifyHorarios(usuariologCod, codigoUsuario)
            Me.opHorariosAbm.Checked = False

            ' ''Feriados
            bdd.TUpdateMyVerFeriados(usuariologCod, codigoUsuario)
            Me.opFeriadosVer.Checked = False
            bdd.TUpdateMyModifyFeriados(usuariologCod, codigoUsuario)
            Me.opFeriadosAbm.Checked = False

            'Co. Co.
            bdd.TUpdateMyVerComunicacion(usuariologCod, codigoUsuario)
            Me.opComunicacionCfgVer.Checked = False
            bdd.TUpdateMyModifyComunicacion(usuariologCod, codigoUsuario)

            ' ''Usuarios
            bdd.TUpdateMyVerUsuario(usuariologCod, codigoUsuario)
            Me.opUsuariosVer.Checked = False
            bdd.TUpdateMyModifyUsuario(usuariologCod, codigoUsuario)
            Me.opUsuariosABM.Checked = False

            'novedades: 11
            bdd.UUpdateMyVerNovedadPorEmpleado(usuariologCod, codigoUsuario)
            ' The per-employee groups use UUpdateMy methods, except justificaciones, which uses
            ' the TUpdateMy...PorEmpleado pair.
            Me.opNovedadesVer.Checked = False
            bdd.UUpdateMyModifyNovedadPorEmpleado(usuariologCod, codigoUsuario)
            Me.opNovedadesAbm.Checked = False

            'fichadas manuales: 12
            bdd.UUpdateMyVerNovedadEmpleadoDia(usuariologCod, codigoUsuario)
            Me.opMMDFichadasVer.Checked = False
            bdd.UUpdateMyModifyNovedadEmpleadoDia(usuariologCod, codigoUsuario)
            Me.opMMDFichadasAbm.Checked = False

            'horario: 13
            bdd.UUpdateMyVerHorarioEmpleados(usuariologCod, codigoUsuario)
            Me.opMMDHorarioVer.Checked = False
            bdd.UUpdateMyModifyHorarioEmpleado(usuariologCod, codigoUsuario)
            Me.opMMDHorarioAbm.Checked = False

            'justificaciones: 14
            bdd.TUpdateMyVerJustificacionesPorEmpleado(usuariologCod, codigoUsuario)
            Me.opMMDJustificacionesVer.Checked = False
            bdd.TUpdateMyModifyJustificacionesPorEmpleado(usuariologCod, codigoUsuario)
            Me.opMMDJustificacionesAbm.Checked = False

            'otros campos: 15
            bdd.UUpdateMyVerVariables(usuariologCod, codigoUsuario)
            Me.opMMDOtrosVer.Checked = False
            bdd.UUpdateMyModifyVariables(usuariologCod, codigoUsuario)
            Me.opMMDOtrosAbm.Checked = False

            ' ''*****************************************************
            ' ''Segundo se reestablecen los permisos.
            ' ''******************************************************
            '************************************************

            'PERMISOS A REGISTROS(es).
            bdd.TMyPermiso(codigoUsuario, 1, 1)
            ' Second phase: TMyPermiso(user, kind, process) fills bdd.DTSql, and any returned row
            ' checks the option. Kind 1 drives the Ver option and kind 2 the ABM option. Each
            ' result is read right after its own query, because the next call refills the same
            ' table.
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opRegistrosVER.Checked = True
            Else
                Me.opRegistrosVER.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 1)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opRegistrosABM.Checked = True
            Else
                Me.opRegistrosABM.Checked = False
            End If


            'PERMISOS A REGISTRADOR(r).
            bdd.TMyPermiso(codigoUsuario, 1, 2)
            ' Registradores is process 2 and personas process 3; the kind argument follows the
            ' same 1 for Ver, 2 for ABM rule.
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opRegistradoresVer.Checked = True
            Else
                Me.opRegistradoresVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 2)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opRegistradoresABM.Checked = True
            Else
                Me.opRegistradoresABM.Checked = False
            End If


            'PERMISOS A PERSONAL(es).
            bdd.TMyPermiso(codigoUsuario, 1, 3)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opPersonasVer.Checked = True
            Else
                Me.opPersonasVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 3)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opPersonasABM.Checked = True
            Else
                Me.opPersonasABM.Checked = False
            End If


            'PERMISOS A GRUPOS(s).
            bdd.TMyPermiso(codigoUsuario, 1, 4)
            ' Example for grupos, process 4: a user whose only row is ABM gets 0 rows from
            ' TMyPermiso(c, 1, 4), so Ver is unchecked, and one row from TMyPermiso(c, 2, 4), so
            ' ABM is checked.
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opGruposVer.Checked = True
            Else
                Me.opGruposVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 4)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opGruposABM.Checked = True
            Else
                Me.opGruposABM.Checked = False
            End If


            'PERMISOS A JUSTIFICACIONES
            bdd.TMyPermiso(codigoUsuario, 1, 5)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opJustificacionesVer.Checked = True
            Else
                Me.opJustificacionesVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 5)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opJustificacionesABM.Checked = True
            Else
                Me.opJustificacionesABM.Checked = False
            End If


            'Permisos a Categorias
            bdd.TMyPermiso(codigoUsuario, 1, 6)
            ' Categorias is process 6, horarios 7 and feriados 8.
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opCategoriasVer.Checked = True
            Else
                Me.opCategoriasVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 6)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opCategoriasAbm.Checked = True
            Else
                Me.opCategoriasAbm.Checked = False
            End If

            'PERMISOS A HORARIO.
            bdd.TMyPermiso(codigoUsuario, 1, 7)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opHorariosVer.Checked = True
            Else
                Me.opHorariosVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 7)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opHorariosAbm.Checked = True
            Else
                Me.opHorariosAbm.Checked = False
            End If


            'PERMISOS A FERIADO
            bdd.TMyPermiso(codigoUsuario, 1, 8)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opFeriadosVer.Checked = True
            Else
                Me.opFeriadosVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 8)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opFeriadosAbm.Checked = True
            Else
                Me.opFeriadosAbm.Checked = False
            End If


            'PERMISOS A CONFIGURACION DE comunicacion
            bdd.TMyPermiso(codigoUsuario, 1, 10)
            ' Process numbers here do not follow the Permisos() positions. Comunicacion is process
            ' 10 here but field 8 there; asistencia is 11 versus 9; usuarios is 9 versus 10. Any
            ' translation between the two must be done by group, not by number.
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opComunicacionCfgVer.Checked = True
            Else
                Me.opComunicacionCfgVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 10)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opCfgComunicacionAbm.Checked = True
            Else
                Me.opCfgComunicacionAbm.Checked = False
            End If

            'PERMISOS A CONFIGURACION DE asistencia
            bdd.TMyPermiso(codigoUsuario, 1, 11)
            ' Same rule as the other groups, written as a Boolean assignment instead of If/Else.
            Me.opAsistenciaCfgVer.Checked = bdd.DTSql.Rows.Count > 0
            bdd.TMyPermiso(codigoUsuario, 2, 11)
            Me.opAsistenciaCfgAbm.Checked = bdd.DTSql.Rows.Count > 0


            'PERMISOS A USUARIOS
            bdd.TMyPermiso(codigoUsuario, 1, 9)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opUsuariosVer.Checked = True
            Else
                Me.opUsuariosVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 9)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opUsuariosABM.Checked = True
            Else
                Me.opUsuariosABM.Checked = False
            End If


            'PERMISOS A NOVEDADES
            bdd.TMyPermiso(codigoUsuario, 1, 12)
            ' Novedades is process 12; the per-employee fichadas, horario, justificaciones and
            ' otros follow as 13 to 16.
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opNovedadesVer.Checked = True
            Else
                Me.opNovedadesVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 12)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opNovedadesAbm.Checked = True
            Else
                Me.opNovedadesAbm.Checked = False
            End If


            'PERMISOS A FICHADAS MANUALES 27-28
            bdd.TMyPermiso(codigoUsuario, 1, 13)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDFichadasVer.Checked = True
            Else
                Me.opMMDFichadasVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 13)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDFichadasAbm.Checked = True
            Else
                Me.opMMDFichadasAbm.Checked = False
            End If


            'PERMISOS A HORARIO
            bdd.TMyPermiso(codigoUsuario, 1, 14)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDHorarioVer.Checked = True
            Else
                Me.opMMDHorarioVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 14)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDHorarioAbm.Checked = True
            Else
                Me.opMMDHorarioAbm.Checked = False
            End If


            'PERMISOS a Justificaciones
            bdd.TMyPermiso(codigoUsuario, 1, 15)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDJustificacionesVer.Checked = True
            Else
                Me.opMMDJustificacionesVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 15)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDJustificacionesAbm.Checked = True
            Else
                Me.opMMDJustificacionesAbm.Checked = False
            End If


            'PERMISOS A OTROS CAMPOS
            bdd.TMyPermiso(codigoUsuario, 1, 16)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDOtrosVer.Checked = True
            Else
                Me.opMMDOtrosVer.Checked = False
            End If
            '__________________________
            bdd.TMyPermiso(codigoUsuario, 2, 16)
            If bdd.DTSql.Rows.Count > 0 Then
                Me.opMMDOtrosAbm.Checked = True
            Else
                Me.opMMDOtrosAbm.Checked = False
            End If


        End If



        ' This toolbar state applies to every opened user, including id "1": Nuevo and Baja off,
        ' Grabar and Cancelar on.
        Me.tsmNuevo.Enabled = False
        Me.tsmGrabar.Enabled = True
        Me.CancelarToolStripMenuItem.Enabled = True
        Me.tsmBaja.Enabled = False

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' Runs the same search as pressing Enter in txtDato.
        BuscarUsuarios()
    End Sub

    Private Sub SeleccionarTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows a fixed exclamation message and does nothing else.
        MsgBox("funcion reservada para tiempos futuros...", MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Validates option dependencies. It returns True when at least one rule is broken, after
    ''' listing every broken rule in one dialog; False means no problem was found. Registradores,
    ''' Ver or ABM, needs registros Ver or ABM. Comunicacion Ver and asistencia Ver each need
    ''' usuarios Ver. Example: registradores ABM with both registros options clear gives one message
    ''' and True.
    ''' </summary>
    Private Function chequearPermisos() As Boolean
        Dim resp As Boolean = False

        Dim msg As String = ""
        If opRegistradoresVer.Checked = True Or opRegistradoresABM.Checked = True Then


            If opRegistrosVER.Checked = False And opRegistrosABM.Checked = False Then
                msg = msg + "Para ver, modificar o agregar un 'Registrador' es necesario poder ver los 'Registros'." + vbCrLf

            End If
        End If

        ' Only the Ver option of comunicacion is tested, and only usuarios Ver satisfies it; ABM
        ' on usuarios alone still produces the message.
        If opComunicacionCfgVer.Checked = True Then
            If opUsuariosVer.Checked = False Then
                msg = msg + "Para ver la configuración de comunicación debe poder ver la lista de usuarios." + vbCrLf
            End If
        End If

        If Me.opAsistenciaCfgVer.Checked = True Then
            If Me.opUsuariosVer.Checked = False Then
                msg = msg & "Para ver la configuración de asistencia debe poder ver la lista de usuarios." & vbNewLine
            End If
        End If

        ' An empty message means every rule passed; any text at all makes the function show it and
        ' return True.
        If msg = "" Then
            resp = False
        Else
            resp = True
            ShowMessage(msg, _
                        eTaskDialogButton.ok, eTaskDialogIcon.Exclamation)
        End If

        Return resp
    End Function

    Private Sub txtDato_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDato.KeyDown
        ' Only the Enter key starts a search; other keys reach the box unchanged.
        If e.KeyCode = Keys.Enter Then
            BuscarUsuarios()
        End If
    End Sub


    Private Sub panelDatos_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panelDatos.Paint

    End Sub

    Private Sub ToolStrip2_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip2.ItemClicked

    End Sub

    Private Sub txtId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtId.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
    ''' <summary>
    ''' Each option Click handler stores the user's last choice in its group's flag. The Checked
    ''' assignments made in code by LimpiarCampos, cargarPermisos or lvUsuarios_Click do not call
    ''' these handlers, so a flag can differ from the visible selection.
    ''' </summary>
    Public Sub opRegistrosVER_Click(sender As Object, e As EventArgs) Handles opRegistrosVER.Click
        Me.opRegistrosNuevo = True
    End Sub

    Public Sub opRegistrosABM_Click(sender As Object, e As EventArgs) Handles opRegistrosABM.Click
        Me.opRegistrosNuevo = False
    End Sub


    Public Sub opRegistradoresVer_Click(sender As Object, e As EventArgs) Handles opRegistradoresVer.Click
        Me.opRegistradoresNuevo = True
    End Sub

    Private Sub opRegistradoresABM_Click(sender As Object, e As EventArgs) Handles opRegistradoresABM.Click
        Me.opRegistradoresNuevo = False
    End Sub

    Public Sub opPersonasVer_Click(sender As Object, e As EventArgs) Handles opPersonasVer.Click
        Me.opPersonasNuevo = True
    End Sub

    Private Sub opPersonasABM_Click(sender As Object, e As EventArgs) Handles opPersonasABM.Click
        Me.opPersonasNuevo = False
    End Sub

    Private Sub opGruposVer_Click(sender As Object, e As EventArgs) Handles opGruposVer.Click
        Me.opGruposNuevo = True
    End Sub

    Private Sub opGruposABM_Click(sender As Object, e As EventArgs) Handles opGruposABM.Click
        Me.opGruposNuevo = False
    End Sub


    Private Sub opJustificacionesVer_Click(sender As Object, e As EventArgs) Handles opJustificacionesVer.Click
        Me.opJustificacionesNuevo = True
    End Sub

    Private Sub opJustificacionesABM_Click(sender As Object, e As EventArgs) Handles opJustificacionesABM.Click
        Me.opJustificacionesNuevo = False
    End Sub

    Private Sub opUsuariosVer_Click(sender As Object, e As EventArgs) Handles opUsuariosVer.Click
        Me.opUsuariosNuevo = True
    End Sub

    Private Sub opUsuariosABM_Click(sender As Object, e As EventArgs) Handles opUsuariosABM.Click
        Me.opUsuariosNuevo = False
    End Sub

    Private Sub opContactosVer_Click(sender As Object, e As EventArgs)
        Me.opContactosNuevo = True
    End Sub

    Private Sub opContactosABM_Click(sender As Object, e As EventArgs)
        Me.opContactosNuevo = False
    End Sub


    Private Sub opHorariosVer_Click(sender As Object, e As EventArgs) Handles opHorariosVer.Click
        Me.opHorariosNuevo = True
    End Sub

    Private Sub opHorariosABM_Click(sender As Object, e As EventArgs) Handles opHorariosAbm.Click
        Me.opHorariosNuevo = False
    End Sub

    Private Sub opFeriadosVer_Click(sender As Object, e As EventArgs) Handles opFeriadosVer.Click
        Me.opFeriadosNuevo = True
    End Sub

    Private Sub opFeriadosABM_Click(sender As Object, e As EventArgs) Handles opFeriadosAbm.Click
        Me.opFeriadosNuevo = False
    End Sub

    Private Sub opComunicacionCfgVer_Click(sender As Object, e As EventArgs) Handles opComunicacionCfgVer.Click
        Me.opComunicacionCfgVerNuevo = True
    End Sub

    Private Sub opCfgComunicacionAbm_Click(sender As Object, e As EventArgs) Handles opCfgComunicacionAbm.Click
        Me.opCfgComunicacionAbmNuevo = False
    End Sub


    Private Sub opNovedadesVer_Click(sender As Object, e As EventArgs) Handles opNovedadesVer.Click
        Me.opNovedadesVerNuevo = True
    End Sub

    Private Sub opNovedadesABM_Click(sender As Object, e As EventArgs) Handles opNovedadesAbm.Click
        Me.opNovedadesVerNuevo = False
    End Sub


    Private Sub opMMDFichadasVer_Click(sender As Object, e As EventArgs) Handles opMMDFichadasVer.Click
        Me.opMMDFichadasNuevo = True
    End Sub

    Private Sub opMMDFichadasABM_Click(sender As Object, e As EventArgs) Handles opMMDFichadasAbm.Click
        Me.opMMDFichadasNuevo = False
    End Sub

    Private Sub opMMDHorarioVer_Click(sender As Object, e As EventArgs) Handles opMMDHorarioVer.Click
        Me.opMMDHorarioNuevo = True
    End Sub

    Private Sub opMMDHorarioABM_Click(sender As Object, e As EventArgs) Handles opMMDHorarioAbm.Click
        Me.opMMDHorarioNuevo = False
    End Sub

    Private Sub opMMDJustificacionesVer_Click(sender As Object, e As EventArgs) Handles opMMDJustificacionesVer.Click
        Me.opMMDJustificacionesNuevo = True
    End Sub

    Private Sub opMMDJustificacionesABM_Click(sender As Object, e As EventArgs) Handles opMMDJustificacionesAbm.Click
        Me.opMMDJustificacionesNuevo = False
    End Sub

    Private Sub opMMDOtrosVer_Click(sender As Object, e As EventArgs) Handles opMMDOtrosVer.Click
        Me.opMMDOtrosNuevo = True
    End Sub

    Private Sub opMMDOtrosABM_Click(sender As Object, e As EventArgs) Handles opMMDOtrosAbm.Click
        Me.opMMDOtrosNuevo = False
    End Sub

    Private Sub opCategoriasAbm_Click(sender As Object, e As EventArgs) Handles opCategoriasAbm.Click
        Me.opCategoriasNuevo = False
    End Sub

    Private Sub opCategoriasVer_Click(sender As Object, e As EventArgs) Handles opCategoriasVer.Click
        Me.opCategoriasNuevo = True
    End Sub

    ' Cada grupo de permisos queda sin eleccion para el usuario siguiente.
    Private Sub ReiniciarGrupo(ByRef eleccion As Boolean, ver As RadioButton, abm As RadioButton)
        ' Because eleccion is ByRef, each wrapper below clears its own Nuevo field directly. With
        ' both options unchecked, Permisos() emits "0" for the group.
        eleccion = False
        ver.Checked = False
        abm.Checked = False
    End Sub

    Private Sub opRegistros_nuevo()
        ' Each wrapper is called only from DesactivarPermisos, one per group it resets.
        ' Categorias, horarios, feriados, comunicacion, usuarios and asistencia have no wrapper.
        ReiniciarGrupo(opRegistrosNuevo, opRegistrosVER, opRegistrosABM)
    End Sub

    Private Sub opRegistrador_nuevo()
        ReiniciarGrupo(opRegistradoresNuevo, opRegistradoresVer, opRegistradoresAbm)
    End Sub

    Private Sub opPersonal_nuevo()
        ReiniciarGrupo(opPersonasNuevo, opPersonasVer, opPersonasAbm)
    End Sub

    Private Sub opGrupos_nuevo()
        ReiniciarGrupo(opGruposNuevo, opGruposVer, opGruposAbm)
    End Sub

    Private Sub opJustificaciones_nueva()
        ReiniciarGrupo(opJustificacionesNuevo, opJustificacionesVer, opJustificacionesAbm)
    End Sub

    Private Sub opNovedades_nueva()
        ' Novedades passes opNovedadesVerNuevo, the flag that both novedades Click handlers write.
        ReiniciarGrupo(opNovedadesVerNuevo, opNovedadesVer, opNovedadesAbm)
    End Sub

    Private Sub opMMDFichada_nueva()
        ReiniciarGrupo(opMMDFichadasNuevo, opMMDFichadasVer, opMMDFichadasAbm)
    End Sub

    Private Sub opMMDHorario_nuevo()
        ReiniciarGrupo(opMMDHorarioNuevo, opMMDHorarioVer, opMMDHorarioAbm)
    End Sub

    Private Sub opMMDJustificacion_nueva()
        ReiniciarGrupo(opMMDJustificacionesNuevo, opMMDJustificacionesVer, opMMDJustificacionesAbm)
    End Sub

    Private Sub opMMDOtros_nuevo()
        ReiniciarGrupo(opMMDOtrosNuevo, opMMDOtrosVer, opMMDOtrosAbm)
    End Sub


End Class
