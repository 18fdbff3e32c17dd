''' <summary>
''' Inherits all loading, saving and searching from EquiposActivos and adds a private Date field;
''' its two functions return their argument converted to DataTable.
''' </summary>
Public Class EquiposRetirados
    Inherits EquiposActivos


    Private mFechaEgreso As Date

    Public Function VerHistorial(ByVal mserie As Object) As DataTable
        Try
            Return mserie
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function ModificarHistorial(ByVal mserie As Object) As DataTable
        Try
            Return mserie
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
