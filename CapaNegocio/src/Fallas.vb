''' <summary>
''' Keeps an equipment and fault text in private fields; each of its four Boolean functions has no
''' body, so each returns False.
''' </summary>
Public Class Fallas
    Private mEquipo As String
    Private mFalla As String

    Public Function MostrarFallas() As Boolean
    End Function

    Public Function ModificarFallas() As Boolean
    End Function

    Public Function EliminarFalla() As Boolean
    End Function

    Public Function NuevaFalla() As Boolean
    End Function
End Class
