''' <summary>
''' Declares a public class whose body here has no fields, methods or events.
''' </summary>
Public Class formRptResHoInf

End Class
