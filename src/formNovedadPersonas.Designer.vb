<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formNovedadPersonas
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lvSeleccionPersonas As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cbAgrupacion3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cbAgrupacion2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblAgrupacion3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblAgrupacion2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblAgrupacion1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cbAgrupacion1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtNombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtApellido As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lblTodas As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblNinguna As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
