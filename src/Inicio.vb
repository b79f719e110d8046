''' <summary>
''' Declares the Inicio class; its body here adds no members.
''' </summary>
Public Class Inicio

End Class
