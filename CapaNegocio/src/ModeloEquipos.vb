''' <summary>
''' Declares an empty type with no members of its own.
''' </summary>
Public Class ModeloEquipos

End Class
