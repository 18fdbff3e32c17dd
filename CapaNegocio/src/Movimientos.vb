' Mercaderia works out the next id for IngresoMercaderia records from the value that
' ABMMercaderia.ObtenerId returns, and keeps it in a shared counter. Movimientos copies the
' columns of one DataRow into its private fields. Each class has its own shared ProximoId.
Imports CapaAccesoDatos
Public Class Mercaderia

    Protected Shared ProximoId As Integer

    Private mId As Integer = 0

    Public Sub New()

    End Sub


    Public Shared Function ObtenerProximoId() As Integer

        ' The database is read on every call, so the counter follows rows stored by other clients.
        Dim id As Object = ABMMercaderia.ObtenerId("IngresoMercaderia")

        ' A DBNull result counts as 0, so the first id is 1; a stored value of 7 gives 8.
        If id Is DBNull.Value Then
            ProximoId = 0

        Else
            ProximoId = CInt(id)

        End If

        ProximoId = ProximoId + 1

        Return ProximoId

    End Function

End Class

Public Class Movimientos

    Public DatasetMovimientos As New DataSet

    Public Adapter As SqlClient.SqlDataAdapter

    Private mFecha As String
    Private mDescripcion As String
    Private mCantidad As Integer
    Private mTipo As String
    Private mCliente As String
    Private mNumeroParte As String
    Private mEstado As String
    Private mExpreso As String
    Private mTecnico As String
    Private mSerie As String
    Protected Shared ProximoId As Integer
    Public mId As Integer = 0

    Public Overridable Sub MostrarMovimiento(ByVal pDr As DataRow)
        Try
            Me.mFecha = CStr(pDr.Item("Fecha"))
            Me.mNumeroParte = CStr(pDr.Item("PN"))
            Me.mDescripcion = CStr(pDr.Item("Descripcion"))
            Me.mCantidad = CInt(pDr.Item("Cantidad"))
            Me.mEstado = CStr(pDr.Item("Estado"))
            Me.mTipo = CStr(pDr.Item("Tipo"))
            Me.mCliente = CStr(pDr.Item("Cliente"))
            ' Only Tecnico and Serie turn DBNull into an empty string. A DBNull in any other
            ' column makes CStr or CInt throw.
            If pDr.Item("Tecnico") Is DBNull.Value Then
                Me.mTecnico = ""
            Else
                Me.mTecnico = CStr(pDr.Item("Tecnico"))
            End If

            If pDr.Item("Serie") Is DBNull.Value Then
                Me.mSerie = ""
            Else
                Me.mSerie = CStr(pDr.Item("Serie"))
            End If

        Catch ex As Exception
            ' The error is shown, not rethrown. Fields set before the failing column keep their
            ' new values, and later fields keep their old ones.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
