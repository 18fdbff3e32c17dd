Imports System.Data.SqlClient

''' <summary>
''' Holds the SQL text and table name for tasks, plus a lookup of the highest IDTarea in a given
''' table.
''' </summary>
Public Class ABMTareas
#Region "Variables"
    Inherits ProveedorDeDatos.Conexion

    Public Shared StringMostrarTareas As String = "SELECT IDEquipo, Descripcion, IDTarea FROM Tareas"
    Public Shared StringTabla As String = "Tareas"
#End Region

#Region "Funciones"


    ''' <summary>
    ''' Works like the spare parts lookup but on IDTarea: an empty table yields 0, and any error is
    ''' shown and rethrown, and the connection is still closed.
    ''' </summary>
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Try
            mCon = New SqlConnection(StrConnection)
            Dim cmdID = New SqlCommand("SELECT MAX(IDTarea) FROM " & pTabla, mCon)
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
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
#End Region


End Class
