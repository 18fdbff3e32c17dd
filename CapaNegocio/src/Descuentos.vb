' Holds a client's DescMO and DescREP values, stored as text in DescuentoCliente, with the
' discount id in mId and the client id in mIdDescCli. Rows are found either by client id or by
' exact RazonSocial and copied in through MostrarDescuentos or MostrarDesCli. GuardarDescuentos
' saves them, taking new ids from a Shared counter of this class that reads the table only once.
Imports CapaAccesoDatos
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class Descuentos

    Inherits Clientes

#Region "Declaraciones"

    Private mDescMO As String
    Private mDescREP As String
    ''' <summary>
    ''' Separate from the base class's field; only RazonSocialCliente and BuscarDescuentoCliente use
    ''' it.
    ''' </summary>
    Private mRazonSocial As String
    ''' <summary>
    ''' Shared by all Descuentos instances and kept apart from Clientes.ProximoId.
    ''' </summary>
    Private Shared mProximoId As Integer = 0
    Public mIdDescCli As Integer = 0
    Public mId As Integer
    Public datasetDescuento As New DataSet

#End Region
#Region "Propiedades"
    ''' <summary>
    ''' Returns mId, the discount row's IDDescuentos, not mIdDescCli.
    ''' </summary>
    Public Overrides ReadOnly Property IdCliente() As Integer
        Get
            Return mId
        End Get
    End Property
    Public Property DescMO() As String
        Get
            Return mDescMO
        End Get
        Set(ByVal pDescMO As String)

            mDescMO = pDescMO


        End Set
    End Property
    Public Property RazonSocialCliente() As String

        Get
            Return mRazonSocial
        End Get
        Set(ByVal pRazonSocialCliente As String)

            mRazonSocial = pRazonSocialCliente


        End Set
    End Property
    Public Property DescREP() As String
        Get
            Return mDescREP
        End Get
        Set(ByVal pDescREP As String)

            mDescREP = pDescREP


        End Set
    End Property
#End Region
#Region "Constructor"

    Public Sub New()

    End Sub


#End Region

#Region "Métodos"
    ''' <summary>
    ''' Unlike the Clientes loaders, it shows the error and then rethrows it, so the caller still
    ''' sees the failure; IDDescuentos is not read, so mId stays as it was.
    ''' </summary>
    Public Overridable Sub MostrarDesCli(ByVal pDr As DataRow)
        Try
            mIdDescCli = pDr("IDCliente")
            mDescMO = pDr("DescMO")
            mDescREP = pDr("DescRep")

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub
    Public Overridable Sub MostrarDescuentos(ByVal pDr As DataRow)
        Try
            mId = pDr("IDDescuentos")
            mIdDescCli = pDr("IDCliente")
            mDescMO = pDr("DescMO")
            mDescREP = pDr("DescRep")

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Finds the discount by client id mIdDescCli; the first row wins, and with none nothing
    ''' changes.
    ''' </summary>
    Public Sub BuscarDescuento()
        Dim lDs As New DataSet
        Adapter = New SqlDataAdapter("SELECT IDDescuentos, IDCliente, DescMO, DescRep FROM DescuentoCliente WHERE IDCliente = @IDCliente", ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@IDCliente", mIdDescCli)
        Adapter.Fill(lDs, ABMClientes.StringTablaDescuentos)
        If lDs.Tables(0).Rows.Count > 0 Then
            MostrarDescuentos(lDs.Tables(0).Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Matches RazonSocialCliente exactly, not by prefix; an unset name is sent as an empty string.
    ''' </summary>
    Public Sub BuscarDescuentoCliente()
        Dim lDs As New DataSet
        Adapter = New SqlDataAdapter("SELECT DC.IDCliente, DC.DescMO, DC.DescRep FROM Clientes as C, DescuentoCliente as DC WHERE C.IDCliente=DC.IDCliente AND C.RazonSocial = @RazonSocial", ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@RazonSocial", If(mRazonSocial, ""))
        Adapter.Fill(lDs, ABMClientes.StringTablaDescuentos)
        If lDs.Tables(0).Rows.Count > 0 Then
            MostrarDesCli(lDs.Tables(0).Rows(0))
        Else
            ' Sin descuento cargado: 0 %
            mDescMO = "0"
            mDescREP = "0"
        End If
    End Sub

    ''' <summary>
    ''' The update also rewrites IDCliente from mIdDescCli. A failed insert still uses up an id:
    ''' with the counter at 6, lNuevoId becomes 7, the insert throws, mId stays 0 and the next
    ''' attempt uses 8.
    ''' </summary>
    Public Overridable Sub GuardarDescuentos()

        Dim lStrSql As String
        Dim lNuevoId As Integer = mId

        If mId = 0 Then

            ' mId takes the new id only once the insert succeeds.
            lNuevoId = ObtenerProximoId()
            lStrSql = "INSERT INTO DescuentoCliente (IDDescuentos, IDCliente, DescMO, DescRep) VALUES (" & lNuevoId & ",'" & _
                       mIdDescCli & "', '" & Replace(mDescMO, "'", "''") & "', '" & Replace(mDescREP, "'", "''") & "')"


        Else

            lStrSql = "UPDATE DescuentoCliente SET DescMO = '" & Replace(mDescMO, "'", "''") & "' , DescREP = '" & Replace(mDescREP, "'", "''") & "' , IDCliente = '" & mIdDescCli & "'  WHERE IDDescuentos = " & mId

        End If

        Try

            ProveedorDeDatos.Conexion.ExecuteNonQuery(lStrSql)
            mId = lNuevoId

        Catch ex As Exception

            Throw New ApplicationException("Fallo al insertar o modificar descuento a cliente", ex)

        End Try

    End Sub


    Private Shared Function ObtenerProximoId() As Integer

        'Obtiene el próximo Id válido el vez de un Identity para poder conservar el Id secuencial
        Dim lProximoId As Object

        ' DescuentoCliente is read only while this class's own counter is 0. A nonzero
        ' value is incremented as it is.
        If mProximoId = 0 Then

            ' An empty table gives DBNull and therefore a first id of 1.
            lProximoId = ABMClientes.ObtenerId("DescuentoCliente")
            If lProximoId Is DBNull.Value Then ' Identity devuelve DBNull si no hay filas
                mProximoId = 0
            Else
                mProximoId = CInt(lProximoId)
            End If

        End If

        mProximoId += 1

        Return mProximoId

    End Function

#End Region
End Class
