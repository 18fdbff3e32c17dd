' Reads the highest IDNPI in the named table on a connection it opens and releases itself.
Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos

Public Class ABMNPI
    Inherits Conexion

#Region "Metodos Generales"
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Dim cmd As SqlCommand
        Dim dato As Object
        Try

            ' mCon is replaced by a new connection, so the open branch below always runs.
            mCon = New SqlConnection(StrConnection)
            cmd = New SqlCommand("SELECT MAX(IDNPI) FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            dato = cmd.ExecuteScalar
            ' With no rows MAX gives NULL and 0 is returned; with IDs 1, 2 and 8 the result is 8.
            If dato Is DBNull.Value Then
                dato = 0
            End If
            Return dato
        Catch ex As Exception
            ' Errors are passed on to the caller.
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try
    End Function
#End Region
End Class
