''' <summary>
''' Declares a public class with no members beyond those every class inherits.
''' </summary>
Public Class FormAuditoria

End Class
