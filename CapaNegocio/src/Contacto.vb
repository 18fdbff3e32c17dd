' Represents a client contact on top of Clientes. Rows are saved to ContactoClientes under the
' client id in mIDreferencia, and the contact's own id is kept as text in mId. Loading by id goes
' through CargarContacto into a private Direccion object, BAS contacts come from ContactosBAS, and
' new ids come from the counter shared with Clientes, re-read from the table on each call.
Imports CapaAccesoDatos
Imports System.Data.SqlClient

Public Class Contacto
    Inherits Clientes
#Region "Declaraciones"

    ''' <summary>
    ''' Text id: the numeric tests and CInt convert it, so a non-numeric value makes them throw.
    ''' </summary>
    Public mId As String
    Private mclienteABM As Clientes
    ''' <summary>
    ''' The client the contact belongs to; it is written as IDCliente on insert only.
    ''' </summary>
    Public mIDreferencia As Integer
    ''' <summary>
    ''' Receives the address that CargarContacto reads; its fields are separate from this object's
    ''' own address fields.
    ''' </summary>
    Private mDireccion As New Direccion
    Private mobservacion As String
    Public datasetContacto As New DataSet

#End Region

#Region "Propiedades"

    Public Property Observacion() As String
        Get
            Return mobservacion
        End Get
        Set(ByVal Observacion As String)
            mobservacion = Observacion
        End Set
    End Property

#End Region


#Region "Constructores"

    ''' <summary>
    ''' pId is stored as text, so 7 becomes "7", and is loaded at once; a failed load makes
    ''' construction throw.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)

        mId = pId
        CargarContacto()

    End Sub

    Public Sub New()

    End Sub

    Public Sub New(ByVal pDr As DataRow)

        MostrarContacto(pDr)

    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Reads DireccionClientes by IDCliente = mId and hands the first row to mDireccion, not to
    ''' this object. No row, or an mId not above 0, raises an exception.
    ''' </summary>
    Public Overridable Sub CargarContacto()

        Dim lDs As DataSet

        If mId > 0 Then

            lDs = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT Calle, IDCliente, Nro, " & _
                                                           "Dpto, Piso, Localidad, Provincia " & _
                                                           "FROM DireccionClientes WHERE IDCliente = " & _
                                                           mId)
            If Not IsNothing(lDs) AndAlso lDs.Tables.Count > 0 AndAlso lDs.Tables(0).Rows.Count > 0 Then
                mDireccion.MostrarDireccion(lDs.Tables(0).Rows(0))

            Else

                Throw New ApplicationException("Fallo al cargar una Direccion")

            End If

        Else

            Throw New ApplicationException("Se intentó cargar una Direccion sin Id especificado")

        End If

    End Sub
    ''' <summary>
    ''' Each DBNull becomes an empty string, so the fields are never set from null columns; mId
    ''' takes the client id as text.
    ''' </summary>
    Public Overridable Sub MostrarContactoBAS(ByVal pDr As DataRow)
        Try
            mId = pDr("IDCliente")
            If pDr("Nombre") Is DBNull.Value Then
                mNombre = ""
            Else
                mNombre = pDr("Nombre")
            End If
            If pDr("Email") Is DBNull.Value Then
                mEmail = ""
            Else
                mEmail = pDr("Email")
            End If
            If pDr("Observacion") Is DBNull.Value Then
                mobservacion = ""
            Else
                mobservacion = pDr("Observacion")
            End If
            If pDr("Telefono") Is DBNull.Value Then
                mTelefono = ""
            Else
                mTelefono = pDr("Telefono")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' mId must hold a number for CInt. Only the first ContactosBAS row is copied, and with none
    ''' the fields stay as they were.
    ''' </summary>
    Public Sub BuscarContactosBAS()
        Dim lDs As New DataSet
        Adapter = New SqlDataAdapter("SELECT IDCliente, Nombre, Email, Observacion, Telefono FROM ContactosBAS WHERE IDCliente = @IDCliente", ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@IDCliente", CInt(mId))
        Adapter.Fill(lDs, ABMClientes.StringTablaBASContractos)
        If lDs.Tables(0).Rows.Count > 0 Then
            MostrarContactoBAS(lDs.Tables(0).Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Inserts when mId is 0 and otherwise updates by IDContacto, doubling single quotes in every
    ''' text value; the saved Sector comes from SectorCliente.
    ''' </summary>
    Public Overridable Sub GuardarContacto()

        Dim lStrSql As String
        Dim lEsNuevo As Boolean

        If mId = 0 Then
            ' mId goes back to 0 if the insert below fails.
            lEsNuevo = True
            mId = ObtenerProximoIdContacto()
            lStrSql = "INSERT INTO ContactoClientes (IDCliente, " & _
                      "IDContacto, Nombre, Apellido, Email, Sector) VALUES (" & _
                       mIDreferencia & ",'" & mId & "', '" & Replace(mNombre, "'", "''") & "' , '" & Replace(mApellido, "'", "''") & "' , '" & Replace(mEmail, "'", "''") & _
                      "','" & Replace(mSectorCliente, "'", "''") & "')"
        Else
            lStrSql = "UPDATE ContactoClientes SET Nombre = '" & Replace(mNombre, "'", "''") & _
                      "', Apellido =  '" & Replace(mApellido, "'", "''") & "', Email =  '" & _
                      Replace(mEmail, "'", "''") & "', Sector =  '" & Replace(mSectorCliente, "'", "''") & _
                      "' WHERE IDContacto = " & mId

        End If

        Try

            ProveedorDeDatos.Conexion.ExecuteNonQuery(lStrSql)

        Catch ex As Exception

            If lEsNuevo Then mId = 0
            Throw New ApplicationException("Fallo al insertar o modificar el contacto del cliente", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Deletes by IDContacto; an mId not above 0 throws before any SQL runs.
    ''' </summary>
    Public Overridable Sub EliminarContacto()

        If mId > 0 Then

            Try

                ProveedorDeDatos.Conexion.ExecuteNonQuery("DELETE FROM ContactoClientes WHERE IDContacto = " & mId)

            Catch ex As Exception

                Throw New ApplicationException("Fallo al borrar el contacto del cliente", ex)

            End Try

        Else

            Throw New ApplicationException("Se intentó eliminar un contacto del cliente sin Id especificado")

        End If

    End Sub

    ''' <summary>
    ''' Overwrites the shared Clientes.ProximoId with the ContactoClientes value plus 1, so 12 gives
    ''' 13 and an empty table gives 1.
    ''' </summary>
    Private Shared Function ObtenerProximoIdContacto() As Integer

        'Obtiene el próximo Id válido el vez de un Identity para poder conservar el Id secuencial
        Dim lProximoId As Object
        ProximoId = 0
        If ProximoId = 0 Then

            lProximoId = ABMusuarios.ObtenerIdContactoCliente("ContactoClientes")
            If lProximoId Is DBNull.Value Then ' Identity devuelve DBNull si no hay filas
                Clientes.ProximoId = 0
            Else
                Clientes.ProximoId = CInt(lProximoId)
            End If

        End If

        Clientes.ProximoId += 1

        Return Clientes.ProximoId

    End Function

#End Region

End Class
