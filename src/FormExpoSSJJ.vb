''' <summary>
''' Declares a public class with an empty body, adding no members, state or behavior.
''' </summary>
Public Class FormExpoSSJJ

End Class
