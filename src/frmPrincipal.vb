Imports DevComponents.DotNetBar

''' <summary>
''' Its controls are declared in the designer partial of this class.
''' </summary>
Public Class frmPrincipal

End Class
