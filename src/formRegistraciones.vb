Partial Public Class formRegistraciones
End Class
