''' <summary>
''' Declares one private string field and one parameterless private method that does nothing.
''' </summary>
Public Class Configuracion

    Dim Sql2 As String

    Private Sub MODIFICANDO_Calificaciones_PARCIAL1()

    End Sub
End Class
