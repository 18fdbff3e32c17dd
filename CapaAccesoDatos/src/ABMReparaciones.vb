' Keeps the SQL that lists repairs with their order, client, equipment, state, user and NPI data,
' plus the exchange rate and ManoObra lookups. ObtenerId reads the highest IDReparacion of a table
' on its own connection.
Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos
Public Class ABMReparaciones
    Inherits Conexion

    ''' <summary>
    ''' The LEFT JOIN keeps repairs that have no NPI, leaving NPI and its date as NULL. The other
    ''' tables are inner-joined, so a repair missing any of them is dropped. States 'S' and 'U' are
    ''' excluded, and the highest order numbers come first, compared as integers.
    ''' </summary>
    Public Shared StringMostrarRepraciones As String = "SELECT RE.IDReparacion, N.NPI, N.Fecha, OS.Numero, RE.Serie, RE.Sector, E.Descripcion, EQ.Modelo, RE.Falla, RE.Tarea, OS.FechaIngreso, RE.Observaciones, RE.FechaReparacion, RE.ModeloCN, C.RazonSocial, RE.Dolar, RE.ManoObra, RE.Repuestos, RE.TotalPesos, RE.TotalDolares, U.Nombre, RE.Visto FROM Usuarios as U, OrdenServicio as OS, Estados as E, Equipos as EQ, CLientes as C, Reparaciones as RE LEFT JOIN NPI as N ON RE.IDNPI=N.IDNPI WHERE U.IDUsuario=RE.IDUsuario AND OS.IDCliente=C.IDCliente AND RE.IDOrden=OS.IDOrden AND RE.IDEstado=E.IDEstado AND RE.IDEquipo=EQ.IDEquipo AND E.Estado<>'S' AND E.Estado<>'U' ORDER BY cast(OS.Numero as integer) DESC"
    ''' <summary>
    ''' Uses the same columns and joins as the repair list, but keeps only state 'D' and sorts by
    ''' NPI as an integer.
    ''' </summary>
    Public Shared StringMostrarEgresos As String = "SELECT RE.IDReparacion, N.NPI, N.Fecha, OS.Numero, RE.Serie, RE.Sector, E.Descripcion, EQ.Modelo, RE.Falla, RE.Tarea, OS.FechaIngreso, RE.Observaciones, RE.FechaReparacion, RE.ModeloCN, C.RazonSocial, RE.Dolar, RE.ManoObra, RE.Repuestos, RE.TotalPesos, RE.TotalDolares, U.Nombre, RE.Visto FROM Usuarios as U, OrdenServicio as OS, Estados as E, Equipos as EQ, CLientes as C, Reparaciones as RE LEFT JOIN NPI as N ON RE.IDNPI=N.IDNPI WHERE U.IDUsuario=RE.IDUsuario AND OS.IDCliente=C.IDCliente AND RE.IDOrden=OS.IDOrden AND RE.IDEstado=E.IDEstado AND RE.IDEquipo=EQ.IDEquipo AND E.Estado='D' ORDER BY cast(N.NPI as integer) DESC"

    Public Shared StringTabla As String = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"
    ''' <summary>
    ''' Reads the single row with IDMoneda '1'; StringVerManoObra below does the same for ManoObra.
    ''' </summary>
    Public Shared StringCotizacionDolar As String = "SELECT Cotizacion, Fecha FROM Moneda WHERE IDMoneda='1'"
    Public Shared StringVerManoObra As String = "SELECT Dolares, Fecha FROM ManoObra WHERE IDManoObra='1'"
    Public Shared StringManoObra As String = "ManoObra"
    Public Shared StringMoneda As String = "Moneda"

#Region "Metodos Generales"
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Dim cmd As SqlCommand
        Dim dato As Object
        Try
            mCon = New SqlConnection(StrConnection)
            cmd = New SqlCommand("SELECT MAX(IDReparacion) FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            dato = cmd.ExecuteScalar
            ' NULL from an empty table becomes 0.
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
