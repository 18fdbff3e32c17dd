' Loads, saves, deletes and lists client records in SQL Server, and is the base that Contacto,
' Descuentos and Direccion build on for their fields and adapter. Single-record methods build SQL
' around mId and the other fields, then pass rows to the Mostrar routines that copy columns into
' those fields. A positive mId is required before loading or deleting, and mId = 0 marks a record
' still to be inserted. List methods share one Adapter field and a few instance DataSets, which
' they clear and refill in place, so a DataSet returned earlier changes on the next call that
' reuses it.
Imports CapaAccesoDatos
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class Clientes
#Region "Declaraciones"

    Inherits Persona
    Private mRazonSocial As String
    Private mDireccion As String
    ''' <summary>
    ''' Public; Contacto writes it directly in MostrarContactoBAS.
    ''' </summary>
    Public mTelefono As String
    Private mNumero As String
    Private mTipo As String
    Private mCorreo As String
    Private mFechaAlta As String
    Private mVendedor As String
    Private mFantasia As String
    ''' <summary>
    ''' Public; Contacto's GuardarContacto writes this value into the Sector column.
    ''' </summary>
    Public mSectorCliente As String
    ''' <summary>
    ''' One counter shared by this class and by the id functions of Contacto, Descuentos and
    ''' Direccion. Clientes, Contacto and Direccion re-read their table on every call.
    ''' </summary>
    Protected Shared ProximoId As Integer
    Private mId As Integer
    ''' <summary>
    ''' Shared by every instance, so the client id stored here is the one
    ''' MostrarContactosOrdenIngreso and MostrarTelefonosContacto query, whatever the instance's own
    ''' mId is.
    ''' </summary>
    Public Shared mIDcli As Integer
    ''' <summary>
    ''' Reused by MostrarClientes, MostrarClientesBAS, MostrarDirecciones and MostrarDirecciones2;
    ''' each clears it before refilling it.
    ''' </summary>
    Public dataset As New DataSet
    ''' <summary>
    ''' Contacts of a client, refilled by the MostrarContactos variants.
    ''' </summary>
    Public datasetc As New DataSet
    ''' <summary>
    ''' Phones of a client, refilled by the MostrarTelefonos variants.
    ''' </summary>
    Public datasett As New DataSet
    ''' <summary>
    ''' Shared by the discount list and the name searches, so a search replaces the rows of the last
    ''' listing.
    ''' </summary>
    Public datasetCliente As New DataSet
    ''' <summary>
    ''' Replaced on every query call; afterwards it still holds that call's SelectCommand and
    ''' parameters.
    ''' </summary>
    Public Adapter As SqlDataAdapter

#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Overridable so Descuentos can return its own id field instead.
    ''' </summary>
    Public Overridable ReadOnly Property IdCliente() As Integer
        Get
            Return mId
        End Get
    End Property
    Public Property RazonSocial() As String
        Get
            Return mRazonSocial
        End Get
        Set(ByVal pRazonSocial As String)
            mRazonSocial = pRazonSocial
        End Set
    End Property
    Public Property Fantasia() As String
        Get
            Return mFantasia
        End Get
        Set(ByVal pFantasia As String)
            mFantasia = pFantasia
        End Set
    End Property
    Public Property Direccion() As String
        Get
            Return mDireccion
        End Get
        Set(ByVal pDireccion As String)
            mDireccion = pDireccion
        End Set
    End Property
    Public Property SectorCliente() As String
        Get
            Return mSectorCliente
        End Get
        Set(ByVal pSectorCliente As String)
            mSectorCliente = pSectorCliente
        End Set
    End Property
    Public Property Telefono() As String
        Get
            Return mTelefono
        End Get
        Set(ByVal pTelefono As String)
            mTelefono = pTelefono
        End Set
    End Property
    Public Property Tipo() As String
        Get
            Return mTipo
        End Get
        Set(ByVal pTipo As String)
            mTipo = pTipo
        End Set
    End Property
    Public Property Numero() As String
        Get
            Return mNumero
        End Get
        Set(ByVal Numero As String)
            mNumero = Numero
        End Set
    End Property
    Public Property Emails() As String
        Get
            Return mCorreo
        End Get
        Set(ByVal pEmails As String)
            mCorreo = pEmails
        End Set
    End Property
    Public Property FechaAlta() As String
        Get
            Return mFechaAlta
        End Get
        Set(ByVal pFechaAlta As String)
            mFechaAlta = pFechaAlta
        End Set
    End Property
    Public Property Vendedor() As String
        Get
            Return mVendedor
        End Get
        Set(ByVal pVendedor As String)
            mVendedor = pVendedor
        End Set
    End Property

#End Region
#Region "Constructores"

    ''' <summary>
    ''' Loads at once, so a pId that is not positive, or one with no row, makes CargarClientes throw
    ''' and construction fails.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)

        mId = pId
        CargarClientes()

    End Sub

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Fills only the contact fields from the row; mId stays 0.
    ''' </summary>
    Public Sub New(ByVal pDr As DataRow)

        MostrarContacto(pDr)

    End Sub

#End Region

#Region "Métodos"

#Region "Clientes"
    ''' <summary>
    ''' True only when Integridad.ComprobarCliente accepts the current RazonSocial; nothing else is
    ''' checked.
    ''' </summary>
    Public Function ValidarCliente() As Boolean

        If Integridad.ComprobarCliente(Me.RazonSocial) Then
            ValidarCliente = True
        Else
            Return False
        End If

    End Function

    Public Overridable Sub CargarClientes()

        Dim lDs As DataSet

        If mId > 0 Then

            ' mId is an Integer, so the concatenated SQL holds only digits; IDEstado is read but
            ' MostrarCliente does not copy it.
            lDs = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT IDCliente, RazonSocial, IDEstado FROM Clientes WHERE IDCliente = " & mId)
            ' A missing DataSet, no tables and zero rows all end in the same "Fallo" exception.
            If Not IsNothing(lDs) AndAlso lDs.Tables.Count > 0 AndAlso lDs.Tables(0).Rows.Count > 0 Then
                MostrarCliente(lDs.Tables(0).Rows(0))
            Else
                Throw New ApplicationException("Fallo al cargar el cliente")
            End If

        Else

            Throw New ApplicationException("Se intentó cargar un cliente sin Id especificado")

        End If

    End Sub

    ''' <summary>
    ''' Columns are copied in order. A missing column, or a DBNull that cannot become the field's
    ''' type, raises an error that is shown in a message box and not rethrown, so earlier fields
    ''' keep their new values and later ones keep their old ones.
    ''' </summary>
    Public Overridable Sub MostrarCliente(ByVal pDr As DataRow)
        Try
            mId = pDr("IDCliente")
            mRazonSocial = pDr("RazonSocial")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same handling as MostrarCliente, adding the order's FechaIngreso as FechaAlta.
    ''' </summary>
    Public Overridable Sub MostrarClientexOrden(ByVal pDr As DataRow)
        Try
            mId = pDr("IDCliente")
            mRazonSocial = pDr("RazonSocial")
            mFechaAlta = pDr("FechaIngreso")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nombre goes to RazonSocial and Domicilio to Direccion; an error partway keeps the fields set
    ''' so far.
    ''' </summary>
    Public Overridable Sub MostrarClienteBAS(ByVal pDr As DataRow)
        Try
            mId = pDr("IDCliente")
            mRazonSocial = pDr("Nombre")
            mFantasia = pDr("Fantasia")
            mDireccion = pDr("Domicilio")
            mLocalidad = pDr("Localidad")
            mTelefono = pDr("Telefono")
            mCorreo = pDr("Email")
            mFechaAlta = pDr("FechaAlta")
            mVendedor = pDr("Vendedor")


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts when mId is 0 and otherwise updates RazonSocial for mId. Single quotes are doubled
    ''' before quoting, so O'Neil becomes 'O''Neil'. A new row always gets IDEstado '1'.
    ''' </summary>
    Public Overridable Sub GuardarCliente()

        Dim lStrSql As String
        Dim lEsNuevo As Boolean

        If mId = 0 Then

            ' mId is assigned before the insert runs, and goes back to 0 if the insert stores no
            ' row, so a second call inserts again.
            lEsNuevo = True
            mId = ObtenerProximoId()
            lStrSql = "INSERT INTO Clientes (IDCliente, RazonSocial, IDEstado) VALUES (" & mId & ",'" & _
                      Replace(mRazonSocial, "'", "''") & "','1')"


        Else


            lStrSql = "UPDATE Clientes SET RazonSocial = '" & Replace(mRazonSocial, "'", "''") & "' WHERE IDCliente = " & mId

        End If

        Try

            ' ExecuteNonQuery shows a failed statement's error itself and returns 0.
            If ProveedorDeDatos.Conexion.ExecuteNonQuery(lStrSql) = 0 AndAlso lEsNuevo Then mId = 0

        Catch ex As Exception

            ' The original exception travels as InnerException.
            Throw New ApplicationException("Fallo al insertar o modificar el cliente", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Needs a positive mId. The discount rows go first, through their own parameterized command
    ''' and connection, and then the client row goes through ProveedorDeDatos.
    ''' </summary>
    Public Overridable Sub EliminarCliente()

        If mId > 0 Then

            Try

                ' Its discount row goes too; left behind, the next client (same MAX + 1 id) took it.
                Using cmd As New SqlClient.SqlCommand("DELETE FROM DescuentoCliente WHERE IDCliente = @IDCliente", New SqlClient.SqlConnection(ProveedorDeDatos.Conexion.StrConnection))
                    cmd.Parameters.AddWithValue("@IDCliente", mId)
                    cmd.Connection.Open()
                    cmd.ExecuteNonQuery()
                    cmd.Connection.Close()
                End Using
                ProveedorDeDatos.Conexion.ExecuteNonQuery("DELETE FROM Clientes WHERE IDCliente = " & mId)

            Catch ex As Exception

                ' A failure in either delete ends in the same "Fallo al borrar" exception.
                Throw New ApplicationException("Fallo al borrar el cliente", ex)

            End Try

        Else

            Throw New ApplicationException("Se intentó eliminar un cliente sin Id especificado")

        End If

    End Sub

    ''' <summary>
    ''' The table is queried on every call, as Contacto and Direccion do, because they leave their
    ''' own last id in the shared counter. Example: a table value of 41 gives 42.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer

        'Obtiene el próximo Id válido el vez de un Identity para poder conservar el Id secuencial
        Dim lProximoId As Object

        ProximoId = 0
        If ProximoId = 0 Then

            lProximoId = ABMClientes.ObtenerId("Clientes")
            ' An empty table yields DBNull, so the first client gets id 1.
            If lProximoId Is DBNull.Value Then ' Identity devuelve DBNull si no hay filas
                ProximoId = 0
            Else
                ProximoId = CInt(lProximoId)
            End If

        End If

        ProximoId += 1

        Return ProximoId

    End Function

    ''' <summary>
    ''' Runs StringComboClientes into the table named by StringTabla and returns the shared dataset
    ''' object itself.
    ''' </summary>
    Public Function MostrarClientes() As DataSet
        Adapter = New SqlDataAdapter(ABMClientes.StringComboClientes, ProveedorDeDatos.Conexion.StrConnection)
        dataset.Clear()
        Adapter.Fill(dataset, ABMClientes.StringTabla)
        Return dataset
    End Function

    ''' <summary>
    ''' Same pattern for the discount listing, using datasetCliente.
    ''' </summary>
    Public Function MostrarDescuentoClientes() As DataSet
        Adapter = New SqlDataAdapter(ABMClientes.StringDescuentoClientes, ProveedorDeDatos.Conexion.StrConnection)
        datasetCliente.Clear()
        Adapter.Fill(datasetCliente, ABMClientes.StringTablaDescCli)
        Return datasetCliente
    End Function

    ''' <summary>
    ''' Prefix search on RazonSocial: the stored query's literal LIKE '%' becomes a parameter, and
    ''' "Ac" is sent as "Ac%". An unset RazonSocial is sent as "%". If the query lacks that exact
    ''' text, Replace leaves it unchanged.
    ''' </summary>
    Public Function BuscarCliente() As DataSet
        Adapter = New SqlDataAdapter(Replace(ABMClientes.StringDescuentoClientes, "LIKE '%'", "LIKE @RazonSocial"), ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@RazonSocial", mRazonSocial & "%")
        datasetCliente.Clear()
        Adapter.Fill(datasetCliente, ABMClientes.StringTablaDescCli)
        Return datasetCliente
    End Function

    ''' <summary>
    ''' Finds the client of service order Numero through OrdenServicio. Only the first match is
    ''' copied, and with no match the fields keep their previous values.
    ''' </summary>
    Public Sub BuscarClientexOrden()
        Dim lDs As New DataSet
        Adapter = New SqlDataAdapter("SELECT C.IDCliente, C.RazonSocial, OS.FechaIngreso FROM Clientes as C, OrdenServicio as OS WHERE OS.IDCliente=C.IDCliente AND OS.Numero = @Numero", ProveedorDeDatos.Conexion.StrConnection)
        ' The order number travels in Numero.
        Adapter.SelectCommand.Parameters.AddWithValue("@Numero", If(mNumero, ""))
        Adapter.Fill(lDs)
        If lDs.Tables(0).Rows.Count > 0 Then
            MostrarClientexOrden(lDs.Tables(0).Rows(0))
        End If
    End Sub

    Public Function MostrarClientesBAS() As DataSet
        Adapter = New SqlDataAdapter(ABMClientes.StringComboClientesBAS, ProveedorDeDatos.Conexion.StrConnection)
        dataset.Clear()
        Adapter.Fill(dataset, ABMClientes.StringTablaBAS)
        Return dataset
    End Function

    Public Function BuscarClienteBAS() As DataSet
        ' The name filter goes in before every " ORDER BY", so the stored query needs a WHERE
        ' clause ahead of it for the AND to parse; "Ac" matches names that start with Ac.
        Adapter = New SqlDataAdapter(Replace(ABMClientes.StringComboClientesBAS, " ORDER BY", " AND C.Nombre LIKE @Nombre ORDER BY"), ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Nombre", mRazonSocial & "%")
        datasetCliente.Clear()
        Adapter.Fill(datasetCliente, ABMClientes.StringTablaBAS)
        Return datasetCliente
    End Function

    ''' <summary>
    ''' Same as BuscarClienteBAS, but filters on Fantasia.
    ''' </summary>
    Public Function BuscarClienteBASFantasia() As DataSet
        Adapter = New SqlDataAdapter(Replace(ABMClientes.StringComboClientesBAS, " ORDER BY", " AND C.Fantasia LIKE @Fantasia ORDER BY"), ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Fantasia", mFantasia & "%")
        datasetCliente.Clear()
        Adapter.Fill(datasetCliente, ABMClientes.StringTablaBAS)
        Return datasetCliente
    End Function

#End Region

#Region "Contactos"

    ''' <summary>
    ''' Direccion's DataRow constructor relies on this; errors are handled as in MostrarCliente.
    ''' </summary>
    Public Overridable Sub MostrarDireccion(ByVal pDr As DataRow)
        Try
            mCalle = pDr("Calle")
            mNro = pDr("Nro")
            mDpto = pDr("Dpto")
            mPiso = pDr("Piso")
            mLocalidad = pDr("Localidad")
            mProvincia = pDr("Provincia")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Copies Nombre, Apellido, Sector and Email; errors are handled as in MostrarCliente.
    ''' </summary>
    Public Overridable Sub MostrarContacto(ByVal pgDr As DataRow)
        Try
            mNombre = pgDr("Nombre")
            mApellido = pgDr("Apellido")
            mSector = pgDr("Sector")
            mEmail = pgDr("Email")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Numero is also the order number that BuscarClientexOrden sends, so loading a phone row
    ''' changes that search.
    ''' </summary>
    Public Overridable Sub MostrarTelefono(ByVal pDr As DataRow)
        Try
            mTipo = pDr("Tipo")
            mNumero = pDr("Numero")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Direcciones, contactos y telefonos del cliente cargado (mId), del cliente en IdUsuario (...2)
    ' o del cliente compartido mIDcli (orden de ingreso).
    Public Function MostrarDirecciones() As DataSet
        Return LlenarDelCliente(ABMClientes.StringDireccionesCliente, mId, dataset, ABMClientes.StringTablaDirecciones)
    End Function

    Public Function MostrarContactos() As DataSet
        Return LlenarDelCliente(ABMClientes.StringContactosCliente, mId, datasetc, ABMClientes.StringTablaContactos)
    End Function

    Public Function MostrarTelefonos() As DataSet
        Return LlenarDelCliente(ABMClientes.StringTelefonosCliente, mId, datasett, ABMClientes.StringTablaTelefonos)
    End Function

    Public Function MostrarDirecciones2() As DataSet
        Return LlenarDelCliente(ABMClientes.StringDireccionesCliente, IdUsuario, dataset, ABMClientes.StringTablaDirecciones)
    End Function

    Public Function MostrarContactos2() As DataSet
        Return LlenarDelCliente(ABMClientes.StringContactosCliente, IdUsuario, datasetc, ABMClientes.StringTablaContactos)
    End Function

    Public Function MostrarTelefonos2() As DataSet
        Return LlenarDelCliente(ABMClientes.StringTelefonosCliente, IdUsuario, datasett, ABMClientes.StringTablaTelefonos)
    End Function

    Public Function MostrarContactosOrdenIngreso() As DataSet
        Return LlenarDelCliente(ABMClientes.StringContactosCliente, mIDcli, datasetc, ABMClientes.StringTablaContactos)
    End Function

    Public Function MostrarTelefonosContacto() As DataSet
        Return LlenarDelCliente(ABMClientes.StringTelefonosCliente, mIDcli, datasett, ABMClientes.StringTablaTelefonos)
    End Function

    Private Function LlenarDelCliente(ByVal pSql As String, ByVal pIdCliente As Integer, ByVal pDs As DataSet, ByVal pTabla As String) As DataSet
        Adapter = New SqlDataAdapter(pSql, ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@IDCliente", pIdCliente)
        pDs.Clear()
        Adapter.Fill(pDs, pTabla)
        Return pDs
    End Function

#End Region

#End Region


End Class
