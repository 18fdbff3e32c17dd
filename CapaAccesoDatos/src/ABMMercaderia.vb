' Reads the highest ID in a named table: the name is checked, a new connection is assigned to mCon
' and opened, the scalar result is returned with an empty table giving 0, and errors are shown and
' rethrown.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports CapaAccesoDatos.ProveedorDeDatos
Public Class ABMMercaderia
    Inherits Conexion
    Public Shared StringTabla As String = "Movimientos"

    'Metodo utilizado para Obtener el Maximo Id del la tabla
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Try

            mCon = New SqlConnection(StrConnection)

            ' The name is joined straight into the SQL, so only word characters, dots and brackets
            ' pass; "dbo.[Movimientos]" is accepted, "Movimientos;DROP" throws.
            If Not Regex.IsMatch(pTabla, "^[\w\.\[\]]+$") Then
                Throw New ArgumentException("Nombre de tabla no valido: " + pTabla)
            End If

            Dim mCmd = New SqlCommand("SELECT MAX(ID) FROM " + pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            Dim aux = mCmd.ExecuteScalar()

            ' MAX over zero rows comes back as DBNull.
            If aux Is DBNull.Value Then
                aux = 0
            End If

            Return CType(aux, Integer)
        Catch ex As Exception

            MsgBox(ex.Message + "  METODO: ObtenerId, CLASE: ADOSQLServer")

            ' Failure is passed on to the caller.
            Throw
        Finally
            ' This runs on every path, including a rejected name, because mCon was already
            ' assigned.
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function

End Class
