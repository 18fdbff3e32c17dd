' Keeps the SQL text and table names used to read clients, their addresses, contacts, phones and
' discounts, plus a second client list joined to sellers. The queries are only stored here;
' callers run them and supply the @IDCliente parameter. ObtenerId reads the highest id of a table
' on a connection it opens and closes itself.
Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos
Public Class ABMClientes
    Inherits Conexion


    'Se utiliza para Cargar las direcciones de los clientes
    Public Shared StringDireccionClientes As String = "SELECT Calle, IDCliente, Nro, Dpto, Piso, Localidad, Provincia FROM DireccionClientes"
    'Se utiliza para cargar el combo de los Clientes
    Public Shared StringComboClientes As String = "SELECT RazonSocial, IDCliente, IDEstado FROM Clientes WHERE IDEstado='1' ORDER BY RazonSocial ASC"
    ''' <summary>
    ''' The inner join on V.Codigo=C.IDVendedor means a client whose IDVendedor has no matching
    ''' seller does not appear.
    ''' </summary>
    Public Shared StringComboClientesBAS As String = "SELECT C.Nombre, C.Fantasia, C.IDCliente, C.Domicilio, C.Localidad, C.Telefono, C.Email, C.FEchaAlta, V.Nombre as Vendedor FROM ClientesBAS as C, Vendedor as V WHERE V.Codigo=C.IDVendedor ORDER BY C.Nombre ASC"
    'Se utiliza para Cargar Los descuentos de los clientes
    Public Shared StringDescuentoClientes As String = "SELECT C.RazonSocial, C.IDCliente, C.IDEstado, DC.DescMO, DC.DescRep  FROM Clientes as C LEFT JOIN DescuentoCliente as DC ON C.IDCliente=DC.IDCliente WHERE C.RazonSocial LIKE '%' GROUP BY  C.RazonSocial, C.IDCliente, C.IDEstado, DC.DescMO, DC.DescRep ORDER BY C.RazonSocial ASC"

    'Direcciones, contactos y telefonos de un cliente (@IDCliente)
    Public Shared StringDireccionesCliente As String = "SELECT IDCliente, IDDireccion, Calle, Nro, Dpto, Piso, Localidad, Provincia FROM DireccionClientes WHERE IDCliente = @IDCliente"
    Public Shared StringContactosCliente As String = "SELECT IDContacto, Nombre, IDCliente, Apellido, Sector, Email FROM ContactoClientes WHERE IDCliente = @IDCliente"
    Public Shared StringTelefonosCliente As String = "SELECT IDCliente, IDTelefono, Tipo, Numero FROM TelefonoClientes WHERE IDCliente = @IDCliente"

    Public Shared StringTabla As String = "Clientes"
    Public Shared StringTablaBAS As String = "ClientesBAS, Vendedor"
    Public Shared StringTablaBASContractos As String = "ContactosBAS"
    ''' <summary>
    ''' Holds two comma-separated table names rather than one, matching the tables of the discount
    ''' query.
    ''' </summary>
    Public Shared StringTablaDescCli As String = "Clientes, DescuentoCliente"
    Public Shared StringTablaDescuentos As String = "DescuentoCliente"
    Public Shared StringTablaDirecciones As String = "DireccionClientes"
    Public Shared StringTablaContactos As String = "ContactoClientes"
    Public Shared StringTablaTelefonos As String = "TelefonoClientes"

#Region "Metodos Generales"
    Public Shared Function ObtenerId(ByVal pTabla As String) As Integer
        Dim cmd As SqlCommand
        Dim dato As Object
        Try

            ' A new connection replaces whatever mCon held, so the open check below always finds
            ' it closed and opens it.
            mCon = New SqlConnection(StrConnection)
            ' pTabla goes straight into the FROM clause; its id column is IDDescuentos for
            ' DescuentoCliente and IDCliente otherwise.
            cmd = New SqlCommand("SELECT MAX(" & If(pTabla = "DescuentoCliente", "IDDescuentos", "IDCliente") & ") FROM " & pTabla, mCon)
            If mCon.State <> ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            dato = cmd.ExecuteScalar
            ' An empty table gives NULL from MAX, which is returned as 0; otherwise the Object is
            ' converted to Integer on return.
            If dato Is DBNull.Value Then
                dato = 0
            End If
            Return dato
        Catch ex As Exception
            ' The error is shown to the user and then rethrown, while Finally still closes and
            ' disposes the connection.
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try
    End Function
#End Region


End Class
