' Stores a client address in DireccionClientes, using the address fields and the MostrarDireccion
' routine it inherits from Clientes. Its own id is in mId and the owning client in mIDreferencia.
' GuardarDireccion inserts when mId is 0 and updates otherwise, taking new ids from the shared
' Clientes.ProximoId, which it re-reads from DireccionClientes on every call.
Imports CapaAccesoDatos
Imports System.Data.SqlClient

Public Class Direccion
    Inherits Clientes

#Region "Declaraciones"

    ''' <summary>
    ''' 0 means not yet saved; GuardarDireccion assigns the new id before the insert runs.
    ''' </summary>
    Public mId As Integer = 0
    Private mclienteABM As Clientes
    ''' <summary>
    ''' The owning client id, written only on insert.
    ''' </summary>
    Public mIDreferencia As Integer

#End Region

#Region "Constructores"

    Public Sub New(ByVal pId As Integer)

        mId = pId
        CargarDireccion()

    End Sub

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Copies the row's address columns straight into this object.
    ''' </summary>
    Public Sub New(ByVal pDr As DataRow)

        MostrarDireccion(pDr)

    End Sub

#End Region

#Region "Métodos"

    Public Overridable Sub CargarDireccion()
        Dim lDs As DataSet

        If mId = -1 Then

            If mId > 0 Then

                lDs = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT Calle, IDCliente, Nro, " & _
                                                               "Dpto, Piso, Localidad, Provincia " & _
                                                               "FROM DireccionClientes WHERE IDCliente = " & _
                                                               mId)
                If Not IsNothing(lDs) AndAlso lDs.Tables.Count > 0 AndAlso lDs.Tables(0).Rows.Count > 0 Then
                    MyBase.MostrarDireccion(lDs.Tables(0).Rows(0))

                Else

                    Throw New ApplicationException("Fallo al cargar una Direccion")

                End If

            Else

                Throw New ApplicationException("Se intentó cargar una Direccion sin Id especificado")

            End If

        End If
    End Sub

    ''' <summary>
    ''' Address parts are quoted with single quotes doubled; the update keys on IDDireccion and
    ''' leaves IDCliente as it is.
    ''' </summary>
    Public Overridable Sub GuardarDireccion()

        Dim lStrSql As String

        If mId = 0 Then

            mId = ObtenerProximoIdDireccion()
            lStrSql = "INSERT INTO DireccionClientes (IDCliente, " & _
                      "IDDireccion, Calle, Nro, Dpto, Piso, Localidad, Provincia) VALUES (" & _
                      mIDreferencia & ",'" & mId & "', '" & Replace(mCalle, "'", "''") & "' , '" & Replace(mNro, "'", "''") & "' , '" & Replace(mDpto, "'", "''") & _
                      "','" & Replace(mPiso, "'", "''") & "','" & Replace(mLocalidad, "'", "''") & "','" & Replace(mProvincia, "'", "''") & "')"
        Else
            lStrSql = "UPDATE DireccionClientes SET Calle = '" & Replace(mCalle, "'", "''") & _
                      "', Nro =  '" & Replace(mNro, "'", "''") & "', Dpto =  '" & _
                       Replace(mDpto, "'", "''") & "', Piso =  '" & Replace(mPiso, "'", "''") & "', Localidad =  '" & Replace(mLocalidad, "'", "''") & "', Provincia =  '" & Replace(mProvincia, "'", "''") & _
                      "' WHERE IDDireccion = " & mId

        End If

        Try

            ProveedorDeDatos.Conexion.ExecuteNonQuery(lStrSql)

        Catch ex As Exception

            Throw New ApplicationException("Fallo al insertar o modificar la direccion del cliente", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Needs a positive mId and removes only the row with that IDDireccion.
    ''' </summary>
    Public Overridable Sub EliminarDireccion()

        If mId > 0 Then

            Try

                ProveedorDeDatos.Conexion.ExecuteNonQuery("DELETE FROM DireccionClientes WHERE IDDireccion = " & mId)

            Catch ex As Exception

                Throw New ApplicationException("Fallo al borrar la direccion del cliente", ex)

            End Try

        Else

            Throw New ApplicationException("Se intentó eliminar una direccion de cliente sin Id especificado")

        End If

    End Sub


    ''' <summary>
    ''' Reads the DireccionClientes value through ABMusuarios, so 3 gives 4 and an empty table gives
    ''' 1, and leaves the result in the shared counter.
    ''' </summary>
    Private Shared Function ObtenerProximoIdDireccion() As Integer

        'Obtiene el próximo Id válido el vez de un Identity para poder conservar el Id secuencial
        Dim lProximoId As Object
        ProximoId = 0
        If ProximoId = 0 Then

            lProximoId = ABMusuarios.ObtenerIdDireccionUsuarios("DireccionClientes")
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
