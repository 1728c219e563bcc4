''' <summary>
''' Declares the public class, adding no members or behavior in this declaration.
''' </summary>
Public Class formJornada

End Class
