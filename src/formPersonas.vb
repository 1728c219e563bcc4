Imports System.Drawing.Drawing2D

Partial Public Class formPersonas
End Class
