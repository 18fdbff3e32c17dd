Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos

Public Class ABMEquipos
    Inherits Conexion

    ''' <summary>
    ''' Only equipment with IDEstado '1' is listed, sorted by model.
    ''' </summary>
    Public Shared StringComboEquipos As String = "SELECT Modelo, Descripcion, IDEquipo FROM Equipos WHERE IDEstado='1' ORDER BY Modelo ASC"

    Public Shared StringTabla As String = "Equipos"

#Region "Metodos Generales"
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Dim cmd As SqlCommand
        Dim dato As Object
        Try

            mCon = New SqlConnection(StrConnection)
            ' pTabla goes straight into the FROM clause; its id column is IDEquipoCN for EquiposCN
            ' and IDEquipo for Equipos.
            cmd = New SqlCommand("SELECT MAX(" & If(pTabla = "EquiposCN", "IDEquipoCN", "IDEquipo") & ") FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            dato = cmd.ExecuteScalar
            ' An empty table gives NULL from MAX, which is read as 0.
            If dato Is DBNull.Value Then
                dato = 0
            End If
            Return dato
        Catch ex As Exception
            ' A failure is passed on to the caller.
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try
    End Function
#End Region

End Class
