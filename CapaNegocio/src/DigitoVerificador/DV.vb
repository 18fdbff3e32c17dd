' Relays user check-digit work to the data-access Integridad class, which calculates, stores and
' compares the values.
Imports CapaAccesoDatos

Namespace DigitoVerificador
Public Class DV
    Private mTablas As String
    Private mSDVV As Single
    Private mSDVH As String

    ''' <summary>
    ''' There is no Return, so this yields False whenever the call completes; nGuardarUsuario
    ''' behaves the same way.
    ''' </summary>
    Public Function nCalcularUsuario() As Boolean
        Integridad.CalcularUsuariosDV()
    End Function
    Public Function nGuardarUsuario() As Boolean
        Integridad.GuardarUsuarioDV()
    End Function
    Public Function nCompararUsuario() As Boolean
        If Integridad.CompararUsuarioDV() Then
            Return True
        Else

        End If
    End Function
End Class
End Namespace
