<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.explorerBar1 = New DevComponents.DotNetBar.ExplorerBar()
        Me.ebgSIS = New DevComponents.DotNetBar.ExplorerBarGroupItem()
        Me.btnSistemaUsuarios = New DevComponents.DotNetBar.ButtonItem()
        Me.ebgCOM = New DevComponents.DotNetBar.ExplorerBarGroupItem()
        Me.btnComunicacionRelojes = New DevComponents.DotNetBar.ButtonItem()
        Me.panelLogin = New System.Windows.Forms.Panel()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtUsuario = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.txtClave = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnLogin = New DevComponents.DotNetBar.ButtonX()
        Me.lblUsuario = New DevComponents.DotNetBar.LabelX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.explorerBar1.SuspendLayout()
        Me.ebgSIS.SuspendLayout()
        Me.ebgCOM.SuspendLayout()
        Me.panelLogin.SuspendLayout()
        Me.SuspendLayout()
        '
        'explorerBar1
        '
        Me.explorerBar1.Controls.Add(Me.ebgSIS)
        Me.explorerBar1.Controls.Add(Me.ebgCOM)
        Me.explorerBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.explorerBar1.Enabled = False
        Me.explorerBar1.Location = New System.Drawing.Point(0, 0)
        Me.explorerBar1.Name = "explorerBar1"
        Me.explorerBar1.Size = New System.Drawing.Size(200, 518)
        Me.explorerBar1.TabIndex = 0
        '
        'ebgSIS
        '
        Me.ebgSIS.Controls.Add(Me.btnSistemaUsuarios)
        Me.ebgSIS.Name = "ebgSIS"
        Me.ebgSIS.Size = New System.Drawing.Size(185, 60)
        Me.ebgSIS.TabIndex = 0
        Me.ebgSIS.Text = "Sistema"
        '
        'btnSistemaUsuarios
        '
        Me.btnSistemaUsuarios.Location = New System.Drawing.Point(10, 22)
        Me.btnSistemaUsuarios.Name = "btnSistemaUsuarios"
        Me.btnSistemaUsuarios.Size = New System.Drawing.Size(165, 28)
        Me.btnSistemaUsuarios.TabIndex = 0
        Me.btnSistemaUsuarios.Text = "Usuarios"
        '
        'ebgCOM
        '
        Me.ebgCOM.Controls.Add(Me.btnComunicacionRelojes)
        Me.ebgCOM.Name = "ebgCOM"
        Me.ebgCOM.Size = New System.Drawing.Size(185, 60)
        Me.ebgCOM.TabIndex = 1
        Me.ebgCOM.Text = "Comunicacion"
        '
        'btnComunicacionRelojes
        '
        Me.btnComunicacionRelojes.Location = New System.Drawing.Point(10, 22)
        Me.btnComunicacionRelojes.Name = "btnComunicacionRelojes"
        Me.btnComunicacionRelojes.Size = New System.Drawing.Size(165, 28)
        Me.btnComunicacionRelojes.TabIndex = 0
        Me.btnComunicacionRelojes.Text = "Registradores"
        '
        'panelLogin
        '
        Me.panelLogin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelLogin.Controls.Add(Me.LabelX8)
        Me.panelLogin.Controls.Add(Me.LabelX9)
        Me.panelLogin.Controls.Add(Me.txtUsuario)
        Me.panelLogin.Controls.Add(Me.LabelX10)
        Me.panelLogin.Controls.Add(Me.txtClave)
        Me.panelLogin.Controls.Add(Me.btnLogin)
        Me.panelLogin.Location = New System.Drawing.Point(330, 150)
        Me.panelLogin.Name = "panelLogin"
        Me.panelLogin.Size = New System.Drawing.Size(320, 170)
        Me.panelLogin.TabIndex = 1
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(15, 12)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(285, 23)
        Me.LabelX8.TabIndex = 0
        Me.LabelX8.Text = "Ingreso al sistema"
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(15, 50)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(80, 23)
        Me.LabelX9.TabIndex = 1
        Me.LabelX9.Text = "Usuario"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(100, 50)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(200, 20)
        Me.txtUsuario.TabIndex = 2
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(15, 85)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(80, 23)
        Me.LabelX10.TabIndex = 3
        Me.LabelX10.Text = "Clave"
        '
        'txtClave
        '
        Me.txtClave.Location = New System.Drawing.Point(100, 85)
        Me.txtClave.Name = "txtClave"
        Me.txtClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtClave.Size = New System.Drawing.Size(200, 20)
        Me.txtClave.TabIndex = 4
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(200, 122)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(100, 28)
        Me.btnLogin.TabIndex = 5
        Me.btnLogin.Text = "Ingresar"
        '
        'lblUsuario
        '
        Me.lblUsuario.Location = New System.Drawing.Point(560, 8)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(220, 23)
        Me.lblUsuario.TabIndex = 2
        Me.lblUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Location = New System.Drawing.Point(200, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(584, 23)
        Me.Label1.TabIndex = 3
        '
        'frmPrincipal
        '
        Me.AcceptButton = Me.btnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 518)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblUsuario)
        Me.Controls.Add(Me.panelLogin)
        Me.Controls.Add(Me.explorerBar1)
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asistencia"
        Me.explorerBar1.ResumeLayout(False)
        Me.ebgSIS.ResumeLayout(False)
        Me.ebgCOM.ResumeLayout(False)
        Me.panelLogin.ResumeLayout(False)
        Me.panelLogin.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panelComunicacionCFG As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Opcion1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Opcion2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents explorerBar1 As DevComponents.DotNetBar.ExplorerBar
    Friend WithEvents grpCfgComunicacion As System.Windows.Forms.GroupBox
    Friend WithEvents ebgSIS As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents btnSistemaCfg As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ebgCOM As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents ebgPER As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents optIniciarAutomatico As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtInicio As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtFin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cbFrecuenciaTipo As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblCantidad As DevComponents.DotNetBar.LabelX
    Friend WithEvents optBorrarRegistracionees As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtFrecuenciaCantidad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents optActualizarFechaHora As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnSistemaUsuarios As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ebgASIS As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents btnAsistenciaCfg As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnHorariosAbm As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnComunicacionRelojes As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnComunicacionCfg As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPersonasGrupos As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnPersonasAbm As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnJustificacionesAbm As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents panelSistemaCFG As System.Windows.Forms.Panel
    Friend WithEvents btnConectarBD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtDirBaseDatos As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnBuscarBD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents bntComunicacionGrabar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnGrabarBD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents panelLogin As System.Windows.Forms.Panel
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtClave As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtUsuario As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnLogin As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnFeriados As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnCategorias As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnNovedades As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnLogout As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnMMD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnReportes As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblProcesar As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblUsuario As DevComponents.DotNetBar.LabelX
    Friend WithEvents pbProcesando As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtEmpresa As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtCUIT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnGrabarCFGSistema As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblProcesando As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblEnd As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnAuditoria As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ReflectionImage3 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents ReflectionImage1 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents ReflectionImage2 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents btnRegistros As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblLeerArchivo As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblSalir As System.Windows.Forms.ToolStripLabel
    Friend WithEvents panelAsistenciaCFG As System.Windows.Forms.Panel
    Friend WithEvents txtDigitosLegajo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBusqueda As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkNocturnas As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtNocturnasDesde As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtNocturnasHasta As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSabadoInglesInicio As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblStart As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReflectionImage4 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cbSabadoInglesConcepto As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblVersion As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblMeldavik As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents grpOtrasOopciones As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtArchivo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cbFormato As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents iiMinutosDuplicado As DevComponents.Editors.IntegerInput
    Friend WithEvents btnGrabar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnConceptos As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnProcesos As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents panelProcesos As System.Windows.Forms.Panel
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents grupoProcesarAutomatico As System.Windows.Forms.GroupBox
    Friend WithEvents txtAutomaticoFrecuenciaCantidad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cbAutomaticoFrecuenciaTipo As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtAutomaticoHasta As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtAutomaticoDesde As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkProcesoAutomatico As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents grupoOperacionesAsistencia As System.Windows.Forms.GroupBox
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnLeer As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnProcesar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnReprocesar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents dtiReprocesarHasta As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtiReprocesarDesde As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProcesosGuardar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkFichadasMMD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkJustificacionesMMD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkHorarioMMD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkProcesarCero As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkFeriado As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtExtrasMaximo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtExtrasMinimo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ReflectionImage5 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents btnMantenimiento As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBuscar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtArchivoSSJJ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkNocturnasDiscriminar As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
