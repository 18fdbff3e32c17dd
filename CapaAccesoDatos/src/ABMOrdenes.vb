' Holds the queries for the next service order number and for the order list, and reads the
' highest IDOrden of a table.
Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos

Public Class ABMOrdenes
    Inherits Conexion

    ''' <summary>
    ''' Numero is cast to integer before MAX, so numbers compare numerically. With '98' and '102'
    ''' the result is 103, where text order would pick '98'. An empty table gives NULL.
    ''' </summary>
    Public Shared StringNumeroOrdenes As String = "SELECT MAX (CAST(Numero AS integer)+1) AS NumeroOrden FROM OrdenServicio"
    Public Shared StringMostrarOrdenes As String = "SELECT Numero AS NumeroOrden FROM OrdenServicio ORDER BY cast(Numero as integer) DESC"

    Public Shared StringTabla As String = "OrdenServicio"

#Region "Metodos Generales"
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Dim cmd As SqlCommand
        Dim dato As Object
        Try
            mCon = New SqlConnection(StrConnection)
            cmd = New SqlCommand("SELECT MAX(IDOrden) FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            dato = cmd.ExecuteScalar
            ' An empty table returns 0 instead of NULL.
            If dato Is DBNull.Value Then
                dato = 0
            End If
            Return dato
        Catch ex As Exception
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try
    End Function
#End Region

End Class
