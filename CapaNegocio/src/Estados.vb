''' <summary>
''' Keeps a state code and description in private fields; each of its four Boolean functions has no
''' body, so each returns False.
''' </summary>
Public Class Estados
    Private mEstado As String
    Private mDescripcion As String

    Public Function MostrarEstados() As Boolean
    End Function

    Public Function ModificarEstados() As Boolean
    End Function

    Public Function EliminarEstados() As Boolean
    End Function

    Public Function NuevoEstado() As Boolean
    End Function
End Class
