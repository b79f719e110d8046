''' <summary>
''' Declares the Menu_Principal class; its body here adds no members.
''' </summary>
Public Class Menu_Principal

End Class
