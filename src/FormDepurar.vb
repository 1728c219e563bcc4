''' <summary>
''' Declares a public class whose body here defines no members, fields or handlers.
''' </summary>
Public Class FormDepurar
End Class
