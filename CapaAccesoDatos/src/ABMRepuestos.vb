Imports System.Data.SqlClient

''' <summary>
''' Holds the SQL text and table names used for spare parts, plus a lookup of the highest IDRepuesto
''' in a given table.
''' </summary>
Public Class ABMRepuestos
    Inherits ProveedorDeDatos.Conexion

    ''' <summary>
    ''' Joins each active part (IDEstado '1') with its PrecioRepuesto rows, so a part with several
    ''' prices appears once per price.
    ''' </summary>
    Public Shared StringMostrarRepuestos As String = "SELECT  R.NroParte, R.Descripcion, R.Stock, R.Compra, R.IDRepuesto, PR.Venta , PR.Fecha, PR.Costo " & _
    "FROM Repuestos as R, PrecioRepuesto as PR " & _
    "WHERE IDEstado='1' AND R.IDRepuesto=PR.IDRepuesto "

    Public Shared StringTabla As String = "Repuestos, PrecioRepuestos, EquRep"

    Public Shared StringTablaComp As String = "Equipos, EquRep"

    Public Shared StringEquipos As String = "Equipos"

    Public Shared StringEquiposCN As String = "Equipos, EquiposCN"

    Public Shared StringTablaReptilizados As String = "RepuestosUtilizados"


    ''' <summary>
    ''' Returns 0 for an empty table, so a caller adding the first row gets 1. pTabla is placed into
    ''' the SQL text as is and must have an IDRepuesto column.
    ''' </summary>
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Try
            mCon = New SqlConnection(StrConnection)
            Dim cmdID = New SqlCommand("SELECT MAX(IDRepuesto) FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            Dim objectID As Object
            objectID = cmdID.ExecuteScalar()
            If objectID Is DBNull.Value Then
                objectID = 0
            End If
            ObtenerId = CInt(objectID)

        Catch ex As Exception
            ' The error is shown to the user and then rethrown, and Finally still closes the
            ' connection.
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
End Class
