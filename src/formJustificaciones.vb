' Declares the class without adding any members or behavior in this file.
Imports System.Data.SqlTypes
Public Class formJustificaciones

End Class
