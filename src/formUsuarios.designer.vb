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
    Friend WithEvents SallirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
