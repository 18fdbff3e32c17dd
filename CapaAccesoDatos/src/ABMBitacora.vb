' Holds the query and table name for Bitacora rows, and reads the highest IDBitacora of a table.
' ObtenerId opens a fresh connection, reads MAX, and closes it on every exit.
Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos

Public Class ABMBitacora
    Inherits Conexion

    ''' <summary>
    ''' Only rows with IDEstado '3' are listed.
    ''' </summary>
    Public Shared StringCargarBitacora As String = "SELECT  Usuario, Fecha, IDEstado, Observacion, IDBitacora FROM Bitacora WHERE IDEstado='3'"

    Public Shared StringTabla As String = "Bitacora"
#Region "Metodos Generales"
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Dim cmd As SqlCommand
        Dim dato As Object
        Try

            mCon = New SqlConnection(StrConnection)
            cmd = New SqlCommand("SELECT MAX(IDBitacora) FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            dato = cmd.ExecuteScalar

            ' MAX over an empty table yields NULL, so 0 is returned; with IDs 4, 7 and 9 the
            ' result is 9.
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
