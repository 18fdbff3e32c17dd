' Handles service orders in OrdenServicio through a reserve, assign and delete cycle keyed by the
' order number. ReservarOrden inserts a row with a new IDOrden and Estado 'R'. GuardarOrden then
' sets Estado 'A' and IDCliente on the row with the same Numero, and EliminarOrden removes rows by
' Numero, so reservation must come first for the update to find a row. The listing methods fill
' the shared dataset, while the per-client query fills dataset1, so both results can be held at
' once. Read errors on loaded rows are shown in a message box rather than thrown.
Imports System.Data
Imports System.Data.SqlClient
Imports CapaAccesoDatos
Imports CapaAccesoDatos.ProveedorDeDatos


Public Class Ordenes

    '---Tabla de Ordenes---
    Private mNumeroOrden, mEmpresa, mFechaIngreso As String
    ''' <summary>
    ''' Set by the caller before BuscarOrdenxCliente or GuardarOrden; when left unset, 0 is sent.
    ''' </summary>
    Public IDCliente As Integer
    '----Funciones----
    Protected Shared ProximoId As Integer
    Private mId As Integer = 0
    Public dataset As New DataSet
    Public dataset1 As New DataSet
    Public Adapter As SqlDataAdapter
    Private _p1 As Object

    Public Sub New(ByVal p1 As Object)
        _p1 = p1
    End Sub

    Public Sub New()

    End Sub
    Public Overridable ReadOnly Property Id() As Integer
        Get
            Return mId

        End Get

    End Property

    Public Property NumeroOrden() As String
        Get
            Return mNumeroOrden

        End Get
        Set(ByVal value As String)
            mNumeroOrden = value

        End Set
    End Property

    Public Property Empresa() As String
        Get
            Return mEmpresa

        End Get
        Set(ByVal value As String)
            mEmpresa = value

        End Set
    End Property

    Public Property FechaIngreso() As String
        Get
            Return mFechaIngreso

        End Get
        Set(ByVal value As String)
            mFechaIngreso = value

        End Set
    End Property

    Public Function MostrarOrden() As DataSet
        Adapter = New SqlDataAdapter(ABMOrdenes.StringNumeroOrdenes, Conexion.StrConnection)
        ' The builder attaches itself to the adapter, so a later Adapter.Update can derive insert,
        ' update and delete commands from the select.
        Dim builder As New SqlCommandBuilder(Adapter)
        ' Shares the dataset and table name with MostrarOrdenes; rows are cleared before each
        ' fill.
        dataset.Clear()
        Adapter.Fill(dataset, ABMOrdenes.StringTabla)

        Return dataset

    End Function

    Public Function MostrarOrdenes() As DataSet
        Adapter = New SqlDataAdapter(ABMOrdenes.StringMostrarOrdenes, Conexion.StrConnection)
        Dim builder As New SqlCommandBuilder(Adapter)
        dataset.Clear()
        Adapter.Fill(dataset, ABMOrdenes.StringTabla)

        Return dataset

    End Function



    Public Sub BuscarIDOrden()
        Dim lDs As New DataSet
        Adapter = New SqlDataAdapter("SELECT IDOrden FROM OrdenServicio WHERE Numero = @Numero", Conexion.StrConnection)
        ' Nothing is sent as an empty string. With no matching row, mId keeps its previous value;
        ' with several, only the first is used.
        Adapter.SelectCommand.Parameters.AddWithValue("@Numero", If(mNumeroOrden, ""))
        Adapter.Fill(lDs, ABMOrdenes.StringTabla)
        If lDs.Tables(0).Rows.Count > 0 Then
            CargarIDOrden(lDs.Tables(0).Rows(0))
        End If
    End Sub

    Public Function BuscarOrdenxCliente() As DataSet
        ' Inserts the filter just before " ORDER BY". If the base query lacks that text, Replace
        ' changes nothing and every order is returned.
        Adapter = New SqlDataAdapter(Replace(ABMOrdenes.StringMostrarOrdenes, " ORDER BY", " WHERE IDCliente = @IDCliente ORDER BY"), Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@IDCliente", IDCliente)
        dataset1.Clear()
        Adapter.Fill(dataset1, ABMOrdenes.StringTabla)
        Return dataset1
    End Function

    Public Overridable Sub CargarOrden(ByVal pDr As DataRow)
        Try

            ' The message box swallows the error, so mNumeroOrden keeps its old value and the
            ' caller is not told.
            mNumeroOrden = CType(pDr.Item("Numero"), String)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Public Overridable Sub CargarIDOrden(ByVal pDr As DataRow)
        Try

            mId = CType(pDr.Item("IDOrden"), Integer)


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Public Overridable Sub ReservarOrden()

        mId = ObtenerProximoId()
        Dim strSQL As String = "INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado) VALUES (" & mId & ", '" & EscaparSQL(mNumeroOrden) & "' , '" & EscaparSQL(mFechaIngreso) & "', 'R')"

        Try
            Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar Numero de Orden", ex)
        End Try

    End Sub

    Public Overridable Sub GuardarOrden()

        ' Applies to every row with this Numero. When no row was reserved the UPDATE matches
        ' nothing, and nothing here checks how many rows changed.
        Dim strSQL As String = "UPDATE OrdenServicio SET Estado =  'A', IDCliente = '" & (IDCliente) & "' WHERE Numero = '" & EscaparSQL(mNumeroOrden) & "'"

        Try
            Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar Numero de Orden", ex)
        End Try

    End Sub
    Function ModificarOrden() As Boolean

    End Function

    Public Overridable Sub EliminarOrden()
        Try
            ' Deletes by Numero alone, so all rows sharing that number go, whatever their Estado.
            Conexion.ExecuteNonQuery("DELETE FROM OrdenServicio WHERE Numero = '" & EscaparSQL(mNumeroOrden) & "'")
        Catch ex As Exception
            Throw New ApplicationException("Fallo al borrar la Orden de Servicio Ingresada", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The database is read on every call. If ObtenerId returns 41, the id is 42; DBNull gives 1.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer
        Dim obj As Object = CapaAccesoDatos.ABMOrdenes.ObtenerId("OrdenServicio")
        If obj Is DBNull.Value Then
            ProximoId = 0
        Else
            ProximoId = CType(obj, Integer)
        End If
        ProximoId += 1
        Return ProximoId
    End Function

    Private Shared Function EscaparSQL(ByVal valor As String) As String
        ' Doubles each single quote so the value stays one SQL literal: it's becomes it''s.
        Return Replace(valor, "'", "''")
    End Function

End Class
