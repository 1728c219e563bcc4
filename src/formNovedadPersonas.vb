Partial Public Class formNovedadPersonas

End Class
