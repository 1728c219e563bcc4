' Declares the formNovedades class with an empty body and imports the DotNetBar namespace.
Imports DevComponents.DotNetBar


Public Class formNovedades

End Class
