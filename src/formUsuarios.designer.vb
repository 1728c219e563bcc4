<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formUsuarios
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AccionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmNuevo = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmEditar = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrabar = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmBaja = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.btnNuevo = New System.Windows.Forms.ToolStripButton()
        Me.btnGrabar = New System.Windows.Forms.ToolStripButton()
        Me.btnCancelar = New System.Windows.Forms.ToolStripButton()
        Me.btnBorrar = New System.Windows.Forms.ToolStripButton()
        Me.btnSalir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.cbBuscarPor = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.txtDato = New System.Windows.Forms.ToolStripTextBox()
        Me.btnBuscar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.lvUsuarios = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmNuevo = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmEditar = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmBaja = New System.Windows.Forms.ToolStripMenuItem()
        Me.panelDatos = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtId = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtNombre = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtApellido = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtLogin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtClave = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.panelPermisos = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.opRegistrosVER = New System.Windows.Forms.RadioButton()
        Me.opRegistrosABM = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.opRegistradoresVer = New System.Windows.Forms.RadioButton()
        Me.opRegistradoresAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.opPersonasVer = New System.Windows.Forms.RadioButton()
        Me.opPersonasAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.opGruposVer = New System.Windows.Forms.RadioButton()
        Me.opGruposAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.opJustificacionesVer = New System.Windows.Forms.RadioButton()
        Me.opJustificacionesAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.opCategoriasVer = New System.Windows.Forms.RadioButton()
        Me.opCategoriasAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.opHorariosVer = New System.Windows.Forms.RadioButton()
        Me.opHorariosAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.opFeriadosVer = New System.Windows.Forms.RadioButton()
        Me.opFeriadosAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.opComunicacionCfgVer = New System.Windows.Forms.RadioButton()
        Me.opCfgComunicacionAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.opAsistenciaCfgVer = New System.Windows.Forms.RadioButton()
        Me.opAsistenciaCfgAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.opUsuariosVer = New System.Windows.Forms.RadioButton()
        Me.opUsuariosAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.opNovedadesVer = New System.Windows.Forms.RadioButton()
        Me.opNovedadesAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.opMMDFichadasVer = New System.Windows.Forms.RadioButton()
        Me.opMMDFichadasAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.opMMDHorarioVer = New System.Windows.Forms.RadioButton()
        Me.opMMDHorarioAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.opMMDJustificacionesVer = New System.Windows.Forms.RadioButton()
        Me.opMMDJustificacionesAbm = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.opMMDOtrosVer = New System.Windows.Forms.RadioButton()
        Me.opMMDOtrosAbm = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.panelDatos.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.panelPermisos.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccionesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'AccionesToolStripMenuItem
        '
        Me.AccionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmNuevo, Me.tsmEditar, Me.tsmGrabar, Me.CancelarToolStripMenuItem, Me.tsmBaja, Me.ToolStripMenuItem2, Me.SalirToolStripMenuItem})
        Me.AccionesToolStripMenuItem.Name = "AccionesToolStripMenuItem"
        Me.AccionesToolStripMenuItem.Text = "Acciones"
        '
        'tsmNuevo
        '
        Me.tsmNuevo.Name = "tsmNuevo"
        Me.tsmNuevo.Text = "Nuevo"
        '
        'tsmEditar
        '
        Me.tsmEditar.Name = "tsmEditar"
        Me.tsmEditar.Text = "Editar"
        '
        'tsmGrabar
        '
        Me.tsmGrabar.Name = "tsmGrabar"
        Me.tsmGrabar.Text = "Grabar"
        '
        'CancelarToolStripMenuItem
        '
        Me.CancelarToolStripMenuItem.Name = "CancelarToolStripMenuItem"
        Me.CancelarToolStripMenuItem.Text = "Cancelar"
        '
        'tsmBaja
        '
        Me.tsmBaja.Name = "tsmBaja"
        Me.tsmBaja.Text = "Baja"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNuevo, Me.ToolStripSeparator3, Me.btnGrabar, Me.ToolStripSeparator4, Me.btnCancelar, Me.ToolStripSeparator5, Me.btnBorrar, Me.ToolStripSeparator6, Me.btnSalir})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(900, 25)
        Me.ToolStrip4.TabIndex = 1
        '
        'btnNuevo
        '
        Me.btnNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Text = "Nuevo"
        '
        'btnGrabar
        '
        Me.btnGrabar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnGrabar.Enabled = False
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Text = "Grabar"
        '
        'btnCancelar
        '
        Me.btnCancelar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCancelar.Enabled = False
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Text = "Cancelar"
        '
        'btnBorrar
        '
        Me.btnBorrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Text = "Borrar"
        '
        'btnSalir
        '
        Me.btnSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Text = "Salir"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Buscar por"
        '
        'cbBuscarPor
        '
        Me.cbBuscarPor.Items.AddRange(New Object() {"Apellido", "Nombre", "Todos"})
        Me.cbBuscarPor.Name = "cbBuscarPor"
        Me.cbBuscarPor.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "Dato"
        '
        'txtDato
        '
        Me.txtDato.Name = "txtDato"
        Me.txtDato.Size = New System.Drawing.Size(150, 25)
        Me.txtDato.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        '
        'btnBuscar
        '
        Me.btnBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Text = "Buscar"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.cbBuscarPor, Me.ToolStripLabel2, Me.txtDato, Me.btnBuscar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(900, 25)
        Me.ToolStrip1.TabIndex = 2
        '
        'lvUsuarios
        '
        Me.lvUsuarios.Columns.Add("id", 40)
        Me.lvUsuarios.Columns.Add("Nombre", 120)
        Me.lvUsuarios.Columns.Add("Apellido", 120)
        Me.lvUsuarios.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvUsuarios.Dock = System.Windows.Forms.DockStyle.Left
        Me.lvUsuarios.FullRowSelect = True
        Me.lvUsuarios.HideSelection = False
        Me.lvUsuarios.Location = New System.Drawing.Point(0, 74)
        Me.lvUsuarios.MultiSelect = False
        Me.lvUsuarios.Name = "lvUsuarios"
        Me.lvUsuarios.Size = New System.Drawing.Size(300, 566)
        Me.lvUsuarios.TabIndex = 3
        Me.lvUsuarios.View = System.Windows.Forms.View.Details
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmNuevo, Me.cmEditar, Me.cmBaja})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 70)
        '
        'cmNuevo
        '
        Me.cmNuevo.Name = "cmNuevo"
        Me.cmNuevo.Text = "Nuevo usuario"
        '
        'cmEditar
        '
        Me.cmEditar.Name = "cmEditar"
        Me.cmEditar.Text = "Editar"
        '
        'cmBaja
        '
        Me.cmBaja.Name = "cmBaja"
        Me.cmBaja.Text = "Baja"
        '
        'panelDatos
        '
        Me.panelDatos.Controls.Add(Me.panelPermisos)
        Me.panelDatos.Controls.Add(Me.LabelX1)
        Me.panelDatos.Controls.Add(Me.txtId)
        Me.panelDatos.Controls.Add(Me.LabelX2)
        Me.panelDatos.Controls.Add(Me.txtNombre)
        Me.panelDatos.Controls.Add(Me.LabelX3)
        Me.panelDatos.Controls.Add(Me.txtApellido)
        Me.panelDatos.Controls.Add(Me.LabelX4)
        Me.panelDatos.Controls.Add(Me.txtLogin)
        Me.panelDatos.Controls.Add(Me.LabelX5)
        Me.panelDatos.Controls.Add(Me.txtClave)
        Me.panelDatos.Controls.Add(Me.ToolStrip2)
        Me.panelDatos.ContextMenuStrip = Me.ContextMenuStrip1
        Me.panelDatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelDatos.Location = New System.Drawing.Point(300, 74)
        Me.panelDatos.Name = "panelDatos"
        Me.panelDatos.Size = New System.Drawing.Size(600, 566)
        Me.panelDatos.TabIndex = 4
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(600, 25)
        Me.ToolStrip2.TabIndex = 0
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "Datos del usuario"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 35)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(80, 20)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "Id"
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(95, 35)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(200, 20)
        Me.txtId.TabIndex = 2
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(10, 61)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(80, 20)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(95, 61)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(200, 20)
        Me.txtNombre.TabIndex = 4
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(10, 87)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(80, 20)
        Me.LabelX3.TabIndex = 5
        Me.LabelX3.Text = "Apellido"
        '
        'txtApellido
        '
        Me.txtApellido.Location = New System.Drawing.Point(95, 87)
        Me.txtApellido.Name = "txtApellido"
        Me.txtApellido.Size = New System.Drawing.Size(200, 20)
        Me.txtApellido.TabIndex = 6
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(10, 113)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(80, 20)
        Me.LabelX4.TabIndex = 7
        Me.LabelX4.Text = "Login"
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(95, 113)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(200, 20)
        Me.txtLogin.TabIndex = 8
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(10, 139)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(80, 20)
        Me.LabelX5.TabIndex = 9
        Me.LabelX5.Text = "Clave"
        '
        'txtClave
        '
        Me.txtClave.Location = New System.Drawing.Point(95, 139)
        Me.txtClave.Name = "txtClave"
        Me.txtClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtClave.Size = New System.Drawing.Size(200, 20)
        Me.txtClave.TabIndex = 10
        '
        'panelPermisos
        '
        Me.panelPermisos.Controls.Add(Me.GroupBox1)
        Me.panelPermisos.Controls.Add(Me.GroupBox4)
        Me.panelPermisos.Controls.Add(Me.GroupBox6)
        Me.panelPermisos.Controls.Add(Me.GroupBox5)
        Me.panelPermisos.Controls.Add(Me.GroupBox8)
        Me.panelPermisos.Controls.Add(Me.GroupBox11)
        Me.panelPermisos.Controls.Add(Me.GroupBox7)
        Me.panelPermisos.Controls.Add(Me.GroupBox9)
        Me.panelPermisos.Controls.Add(Me.GroupBox3)
        Me.panelPermisos.Controls.Add(Me.GroupBox10)
        Me.panelPermisos.Controls.Add(Me.GroupBox2)
        Me.panelPermisos.Controls.Add(Me.GroupBox12)
        Me.panelPermisos.Controls.Add(Me.GroupBox13)
        Me.panelPermisos.Controls.Add(Me.GroupBox14)
        Me.panelPermisos.Controls.Add(Me.GroupBox15)
        Me.panelPermisos.Controls.Add(Me.GroupBox16)
        Me.panelPermisos.Location = New System.Drawing.Point(10, 165)
        Me.panelPermisos.Name = "panelPermisos"
        Me.panelPermisos.Size = New System.Drawing.Size(580, 375)
        Me.panelPermisos.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opRegistrosVER)
        Me.GroupBox1.Controls.Add(Me.opRegistrosABM)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Registros"
        '
        'opRegistrosVER
        '
        Me.opRegistrosVER.Location = New System.Drawing.Point(15, 16)
        Me.opRegistrosVER.Name = "opRegistrosVER"
        Me.opRegistrosVER.Size = New System.Drawing.Size(80, 20)
        Me.opRegistrosVER.TabIndex = 0
        Me.opRegistrosVER.TabStop = True
        Me.opRegistrosVER.Text = "Ver"
        '
        'opRegistrosABM
        '
        Me.opRegistrosABM.Location = New System.Drawing.Point(130, 16)
        Me.opRegistrosABM.Name = "opRegistrosABM"
        Me.opRegistrosABM.Size = New System.Drawing.Size(80, 20)
        Me.opRegistrosABM.TabIndex = 1
        Me.opRegistrosABM.TabStop = True
        Me.opRegistrosABM.Text = "ABM"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.opRegistradoresVer)
        Me.GroupBox4.Controls.Add(Me.opRegistradoresAbm)
        Me.GroupBox4.Location = New System.Drawing.Point(290, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Registradores"
        '
        'opRegistradoresVer
        '
        Me.opRegistradoresVer.Location = New System.Drawing.Point(15, 16)
        Me.opRegistradoresVer.Name = "opRegistradoresVer"
        Me.opRegistradoresVer.Size = New System.Drawing.Size(80, 20)
        Me.opRegistradoresVer.TabIndex = 0
        Me.opRegistradoresVer.TabStop = True
        Me.opRegistradoresVer.Text = "Ver"
        '
        'opRegistradoresAbm
        '
        Me.opRegistradoresAbm.Location = New System.Drawing.Point(130, 16)
        Me.opRegistradoresAbm.Name = "opRegistradoresAbm"
        Me.opRegistradoresAbm.Size = New System.Drawing.Size(80, 20)
        Me.opRegistradoresAbm.TabIndex = 1
        Me.opRegistradoresAbm.TabStop = True
        Me.opRegistradoresAbm.Text = "ABM"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.opPersonasVer)
        Me.GroupBox6.Controls.Add(Me.opPersonasAbm)
        Me.GroupBox6.Location = New System.Drawing.Point(5, 50)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Personas"
        '
        'opPersonasVer
        '
        Me.opPersonasVer.Location = New System.Drawing.Point(15, 16)
        Me.opPersonasVer.Name = "opPersonasVer"
        Me.opPersonasVer.Size = New System.Drawing.Size(80, 20)
        Me.opPersonasVer.TabIndex = 0
        Me.opPersonasVer.TabStop = True
        Me.opPersonasVer.Text = "Ver"
        '
        'opPersonasAbm
        '
        Me.opPersonasAbm.Location = New System.Drawing.Point(130, 16)
        Me.opPersonasAbm.Name = "opPersonasAbm"
        Me.opPersonasAbm.Size = New System.Drawing.Size(80, 20)
        Me.opPersonasAbm.TabIndex = 1
        Me.opPersonasAbm.TabStop = True
        Me.opPersonasAbm.Text = "ABM"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.opGruposVer)
        Me.GroupBox5.Controls.Add(Me.opGruposAbm)
        Me.GroupBox5.Location = New System.Drawing.Point(290, 50)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Grupos"
        '
        'opGruposVer
        '
        Me.opGruposVer.Location = New System.Drawing.Point(15, 16)
        Me.opGruposVer.Name = "opGruposVer"
        Me.opGruposVer.Size = New System.Drawing.Size(80, 20)
        Me.opGruposVer.TabIndex = 0
        Me.opGruposVer.TabStop = True
        Me.opGruposVer.Text = "Ver"
        '
        'opGruposAbm
        '
        Me.opGruposAbm.Location = New System.Drawing.Point(130, 16)
        Me.opGruposAbm.Name = "opGruposAbm"
        Me.opGruposAbm.Size = New System.Drawing.Size(80, 20)
        Me.opGruposAbm.TabIndex = 1
        Me.opGruposAbm.TabStop = True
        Me.opGruposAbm.Text = "ABM"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.opJustificacionesVer)
        Me.GroupBox8.Controls.Add(Me.opJustificacionesAbm)
        Me.GroupBox8.Location = New System.Drawing.Point(5, 95)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Justificaciones"
        '
        'opJustificacionesVer
        '
        Me.opJustificacionesVer.Location = New System.Drawing.Point(15, 16)
        Me.opJustificacionesVer.Name = "opJustificacionesVer"
        Me.opJustificacionesVer.Size = New System.Drawing.Size(80, 20)
        Me.opJustificacionesVer.TabIndex = 0
        Me.opJustificacionesVer.TabStop = True
        Me.opJustificacionesVer.Text = "Ver"
        '
        'opJustificacionesAbm
        '
        Me.opJustificacionesAbm.Location = New System.Drawing.Point(130, 16)
        Me.opJustificacionesAbm.Name = "opJustificacionesAbm"
        Me.opJustificacionesAbm.Size = New System.Drawing.Size(80, 20)
        Me.opJustificacionesAbm.TabIndex = 1
        Me.opJustificacionesAbm.TabStop = True
        Me.opJustificacionesAbm.Text = "ABM"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.opCategoriasVer)
        Me.GroupBox11.Controls.Add(Me.opCategoriasAbm)
        Me.GroupBox11.Location = New System.Drawing.Point(290, 95)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Categorias"
        '
        'opCategoriasVer
        '
        Me.opCategoriasVer.Location = New System.Drawing.Point(15, 16)
        Me.opCategoriasVer.Name = "opCategoriasVer"
        Me.opCategoriasVer.Size = New System.Drawing.Size(80, 20)
        Me.opCategoriasVer.TabIndex = 0
        Me.opCategoriasVer.TabStop = True
        Me.opCategoriasVer.Text = "Ver"
        '
        'opCategoriasAbm
        '
        Me.opCategoriasAbm.Location = New System.Drawing.Point(130, 16)
        Me.opCategoriasAbm.Name = "opCategoriasAbm"
        Me.opCategoriasAbm.Size = New System.Drawing.Size(80, 20)
        Me.opCategoriasAbm.TabIndex = 1
        Me.opCategoriasAbm.TabStop = True
        Me.opCategoriasAbm.Text = "ABM"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.opHorariosVer)
        Me.GroupBox7.Controls.Add(Me.opHorariosAbm)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 140)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Horarios"
        '
        'opHorariosVer
        '
        Me.opHorariosVer.Location = New System.Drawing.Point(15, 16)
        Me.opHorariosVer.Name = "opHorariosVer"
        Me.opHorariosVer.Size = New System.Drawing.Size(80, 20)
        Me.opHorariosVer.TabIndex = 0
        Me.opHorariosVer.TabStop = True
        Me.opHorariosVer.Text = "Ver"
        '
        'opHorariosAbm
        '
        Me.opHorariosAbm.Location = New System.Drawing.Point(130, 16)
        Me.opHorariosAbm.Name = "opHorariosAbm"
        Me.opHorariosAbm.Size = New System.Drawing.Size(80, 20)
        Me.opHorariosAbm.TabIndex = 1
        Me.opHorariosAbm.TabStop = True
        Me.opHorariosAbm.Text = "ABM"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.opFeriadosVer)
        Me.GroupBox9.Controls.Add(Me.opFeriadosAbm)
        Me.GroupBox9.Location = New System.Drawing.Point(290, 140)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Feriados"
        '
        'opFeriadosVer
        '
        Me.opFeriadosVer.Location = New System.Drawing.Point(15, 16)
        Me.opFeriadosVer.Name = "opFeriadosVer"
        Me.opFeriadosVer.Size = New System.Drawing.Size(80, 20)
        Me.opFeriadosVer.TabIndex = 0
        Me.opFeriadosVer.TabStop = True
        Me.opFeriadosVer.Text = "Ver"
        '
        'opFeriadosAbm
        '
        Me.opFeriadosAbm.Location = New System.Drawing.Point(130, 16)
        Me.opFeriadosAbm.Name = "opFeriadosAbm"
        Me.opFeriadosAbm.Size = New System.Drawing.Size(80, 20)
        Me.opFeriadosAbm.TabIndex = 1
        Me.opFeriadosAbm.TabStop = True
        Me.opFeriadosAbm.Text = "ABM"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.opComunicacionCfgVer)
        Me.GroupBox3.Controls.Add(Me.opCfgComunicacionAbm)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 185)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Configuracion de comunicacion"
        '
        'opComunicacionCfgVer
        '
        Me.opComunicacionCfgVer.Location = New System.Drawing.Point(15, 16)
        Me.opComunicacionCfgVer.Name = "opComunicacionCfgVer"
        Me.opComunicacionCfgVer.Size = New System.Drawing.Size(80, 20)
        Me.opComunicacionCfgVer.TabIndex = 0
        Me.opComunicacionCfgVer.TabStop = True
        Me.opComunicacionCfgVer.Text = "Ver"
        '
        'opCfgComunicacionAbm
        '
        Me.opCfgComunicacionAbm.Location = New System.Drawing.Point(130, 16)
        Me.opCfgComunicacionAbm.Name = "opCfgComunicacionAbm"
        Me.opCfgComunicacionAbm.Size = New System.Drawing.Size(80, 20)
        Me.opCfgComunicacionAbm.TabIndex = 1
        Me.opCfgComunicacionAbm.TabStop = True
        Me.opCfgComunicacionAbm.Text = "ABM"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.opAsistenciaCfgVer)
        Me.GroupBox10.Controls.Add(Me.opAsistenciaCfgAbm)
        Me.GroupBox10.Location = New System.Drawing.Point(290, 185)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Configuracion de asistencia"
        '
        'opAsistenciaCfgVer
        '
        Me.opAsistenciaCfgVer.Location = New System.Drawing.Point(15, 16)
        Me.opAsistenciaCfgVer.Name = "opAsistenciaCfgVer"
        Me.opAsistenciaCfgVer.Size = New System.Drawing.Size(80, 20)
        Me.opAsistenciaCfgVer.TabIndex = 0
        Me.opAsistenciaCfgVer.TabStop = True
        Me.opAsistenciaCfgVer.Text = "Ver"
        '
        'opAsistenciaCfgAbm
        '
        Me.opAsistenciaCfgAbm.Location = New System.Drawing.Point(130, 16)
        Me.opAsistenciaCfgAbm.Name = "opAsistenciaCfgAbm"
        Me.opAsistenciaCfgAbm.Size = New System.Drawing.Size(80, 20)
        Me.opAsistenciaCfgAbm.TabIndex = 1
        Me.opAsistenciaCfgAbm.TabStop = True
        Me.opAsistenciaCfgAbm.Text = "ABM"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opUsuariosVer)
        Me.GroupBox2.Controls.Add(Me.opUsuariosAbm)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Usuarios"
        '
        'opUsuariosVer
        '
        Me.opUsuariosVer.Location = New System.Drawing.Point(15, 16)
        Me.opUsuariosVer.Name = "opUsuariosVer"
        Me.opUsuariosVer.Size = New System.Drawing.Size(80, 20)
        Me.opUsuariosVer.TabIndex = 0
        Me.opUsuariosVer.TabStop = True
        Me.opUsuariosVer.Text = "Ver"
        '
        'opUsuariosAbm
        '
        Me.opUsuariosAbm.Location = New System.Drawing.Point(130, 16)
        Me.opUsuariosAbm.Name = "opUsuariosAbm"
        Me.opUsuariosAbm.Size = New System.Drawing.Size(80, 20)
        Me.opUsuariosAbm.TabIndex = 1
        Me.opUsuariosAbm.TabStop = True
        Me.opUsuariosAbm.Text = "ABM"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.opNovedadesVer)
        Me.GroupBox12.Controls.Add(Me.opNovedadesAbm)
        Me.GroupBox12.Location = New System.Drawing.Point(290, 230)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox12.TabIndex = 11
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Novedades"
        '
        'opNovedadesVer
        '
        Me.opNovedadesVer.Location = New System.Drawing.Point(15, 16)
        Me.opNovedadesVer.Name = "opNovedadesVer"
        Me.opNovedadesVer.Size = New System.Drawing.Size(80, 20)
        Me.opNovedadesVer.TabIndex = 0
        Me.opNovedadesVer.TabStop = True
        Me.opNovedadesVer.Text = "Ver"
        '
        'opNovedadesAbm
        '
        Me.opNovedadesAbm.Location = New System.Drawing.Point(130, 16)
        Me.opNovedadesAbm.Name = "opNovedadesAbm"
        Me.opNovedadesAbm.Size = New System.Drawing.Size(80, 20)
        Me.opNovedadesAbm.TabIndex = 1
        Me.opNovedadesAbm.TabStop = True
        Me.opNovedadesAbm.Text = "ABM"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.opMMDFichadasVer)
        Me.GroupBox13.Controls.Add(Me.opMMDFichadasAbm)
        Me.GroupBox13.Location = New System.Drawing.Point(5, 275)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Fichadas"
        '
        'opMMDFichadasVer
        '
        Me.opMMDFichadasVer.Location = New System.Drawing.Point(15, 16)
        Me.opMMDFichadasVer.Name = "opMMDFichadasVer"
        Me.opMMDFichadasVer.Size = New System.Drawing.Size(80, 20)
        Me.opMMDFichadasVer.TabIndex = 0
        Me.opMMDFichadasVer.TabStop = True
        Me.opMMDFichadasVer.Text = "Ver"
        '
        'opMMDFichadasAbm
        '
        Me.opMMDFichadasAbm.Location = New System.Drawing.Point(130, 16)
        Me.opMMDFichadasAbm.Name = "opMMDFichadasAbm"
        Me.opMMDFichadasAbm.Size = New System.Drawing.Size(80, 20)
        Me.opMMDFichadasAbm.TabIndex = 1
        Me.opMMDFichadasAbm.TabStop = True
        Me.opMMDFichadasAbm.Text = "ABM"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.opMMDHorarioVer)
        Me.GroupBox14.Controls.Add(Me.opMMDHorarioAbm)
        Me.GroupBox14.Location = New System.Drawing.Point(290, 275)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Horario del empleado"
        '
        'opMMDHorarioVer
        '
        Me.opMMDHorarioVer.Location = New System.Drawing.Point(15, 16)
        Me.opMMDHorarioVer.Name = "opMMDHorarioVer"
        Me.opMMDHorarioVer.Size = New System.Drawing.Size(80, 20)
        Me.opMMDHorarioVer.TabIndex = 0
        Me.opMMDHorarioVer.TabStop = True
        Me.opMMDHorarioVer.Text = "Ver"
        '
        'opMMDHorarioAbm
        '
        Me.opMMDHorarioAbm.Location = New System.Drawing.Point(130, 16)
        Me.opMMDHorarioAbm.Name = "opMMDHorarioAbm"
        Me.opMMDHorarioAbm.Size = New System.Drawing.Size(80, 20)
        Me.opMMDHorarioAbm.TabIndex = 1
        Me.opMMDHorarioAbm.TabStop = True
        Me.opMMDHorarioAbm.Text = "ABM"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.opMMDJustificacionesVer)
        Me.GroupBox15.Controls.Add(Me.opMMDJustificacionesAbm)
        Me.GroupBox15.Location = New System.Drawing.Point(5, 320)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox15.TabIndex = 14
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Justificaciones del empleado"
        '
        'opMMDJustificacionesVer
        '
        Me.opMMDJustificacionesVer.Location = New System.Drawing.Point(15, 16)
        Me.opMMDJustificacionesVer.Name = "opMMDJustificacionesVer"
        Me.opMMDJustificacionesVer.Size = New System.Drawing.Size(80, 20)
        Me.opMMDJustificacionesVer.TabIndex = 0
        Me.opMMDJustificacionesVer.TabStop = True
        Me.opMMDJustificacionesVer.Text = "Ver"
        '
        'opMMDJustificacionesAbm
        '
        Me.opMMDJustificacionesAbm.Location = New System.Drawing.Point(130, 16)
        Me.opMMDJustificacionesAbm.Name = "opMMDJustificacionesAbm"
        Me.opMMDJustificacionesAbm.Size = New System.Drawing.Size(80, 20)
        Me.opMMDJustificacionesAbm.TabIndex = 1
        Me.opMMDJustificacionesAbm.TabStop = True
        Me.opMMDJustificacionesAbm.Text = "ABM"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.opMMDOtrosVer)
        Me.GroupBox16.Controls.Add(Me.opMMDOtrosAbm)
        Me.GroupBox16.Location = New System.Drawing.Point(290, 320)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(275, 42)
        Me.GroupBox16.TabIndex = 15
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Otros campos"
        '
        'opMMDOtrosVer
        '
        Me.opMMDOtrosVer.Location = New System.Drawing.Point(15, 16)
        Me.opMMDOtrosVer.Name = "opMMDOtrosVer"
        Me.opMMDOtrosVer.Size = New System.Drawing.Size(80, 20)
        Me.opMMDOtrosVer.TabIndex = 0
        Me.opMMDOtrosVer.TabStop = True
        Me.opMMDOtrosVer.Text = "Ver"
        '
        'opMMDOtrosAbm
        '
        Me.opMMDOtrosAbm.Location = New System.Drawing.Point(130, 16)
        Me.opMMDOtrosAbm.Name = "opMMDOtrosAbm"
        Me.opMMDOtrosAbm.Size = New System.Drawing.Size(80, 20)
        Me.opMMDOtrosAbm.TabIndex = 1
        Me.opMMDOtrosAbm.TabStop = True
        Me.opMMDOtrosAbm.Text = "ABM"
        '
        'formUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usuarios"
        Me.Controls.Add(Me.panelDatos)
        Me.Controls.Add(Me.lvUsuarios)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ToolStrip4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "formUsuarios"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        Me.panelDatos.ResumeLayout(False)
        Me.panelDatos.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.panelPermisos.ResumeLayout(False)
        Me.panelPermisos.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents panelDatos As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cbBuscarPor As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents lvUsuarios As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents AccionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtDato As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtId As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtClave As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtLogin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtNombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtApellido As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opRegistrosABM As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opUsuariosVer As System.Windows.Forms.RadioButton
    Friend WithEvents opUsuariosAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents opRegistrosVER As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents opComunicacionCfgVer As System.Windows.Forms.RadioButton
    Friend WithEvents opCfgComunicacionAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents opRegistradoresVer As System.Windows.Forms.RadioButton
    Friend WithEvents opRegistradoresAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents opPersonasVer As System.Windows.Forms.RadioButton
    Friend WithEvents opPersonasAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents opGruposVer As System.Windows.Forms.RadioButton
    Friend WithEvents opGruposAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents opJustificacionesVer As System.Windows.Forms.RadioButton
    Friend WithEvents opJustificacionesAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents opHorariosVer As System.Windows.Forms.RadioButton
    Friend WithEvents opHorariosAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents opFeriadosVer As System.Windows.Forms.RadioButton
    Friend WithEvents opFeriadosAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tsmNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeleccionarTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeleccionarNingunoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmBaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmEditar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents opAsistenciaCfgVer As System.Windows.Forms.RadioButton
    Friend WithEvents opAsistenciaCfgAbm As System.Windows.Forms.RadioButton
    Friend WithEvents lblAsistenciaCfg As DevComponents.DotNetBar.LabelX
    Friend WithEvents panelPermisos As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsmEditar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents opCategoriasVer As System.Windows.Forms.RadioButton
    Friend WithEvents opCategoriasAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents opMMDOtrosVer As System.Windows.Forms.RadioButton
    Friend WithEvents opMMDOtrosAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents opMMDJustificacionesVer As System.Windows.Forms.RadioButton
    Friend WithEvents opMMDJustificacionesAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents opMMDHorarioVer As System.Windows.Forms.RadioButton
    Friend WithEvents opMMDHorarioAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents opMMDFichadasVer As System.Windows.Forms.RadioButton
    Friend WithEvents opMMDFichadasAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents opNovedadesVer As System.Windows.Forms.RadioButton
    Friend WithEvents opNovedadesAbm As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnBorrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGrabar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents opProcesosVER As System.Windows.Forms.RadioButton
    Friend WithEvents opProcesosABM As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
End Class
