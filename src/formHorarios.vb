''' <summary>
''' Declares the public formHorarios class, which defines no members here.
''' </summary>
Public Class formHorarios

End Class
