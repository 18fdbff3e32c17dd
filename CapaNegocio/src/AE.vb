' Validates a stored number through ProveedorDeDatos.Conexion.ComprobarAE.
Imports CapaAccesoDatos

Public Class AE

    Private NumeroAE As Integer

    Public Property NumAE() As String
        Get
            NumAE = NumeroAE
        End Get
        Set(ByVal value As String)
            ' The string converts to Integer here, so a non-numeric value throws
            ' InvalidCastException.
            NumeroAE = value
        End Set
    End Property

    Public Function ValidarAE() As Boolean
        If ProveedorDeDatos.Conexion.ComprobarAE(NumeroAE) = True Then
            Return True
        Else
            Return False

        End If
    End Function

End Class
