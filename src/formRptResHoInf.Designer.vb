<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formRptResHoInf
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents crResHoInf1 As WindowsApplication1.crResHoInf
End Class
