Imports CapaAccesoDatos

Partial Public Class Telefono
    Implements IColeccionable

    Private mNro As String
    ''' <summary>
    ''' Owner in TelefonoUsuarios; written only on insert, because the UPDATE in Guardar does not
    ''' touch IDUsuario.
    ''' </summary>
    Private mUsuarioId As Integer
    Private mTipo As String

    ''' <summary>
    ''' Shared cache for TelefonoUsuarios ids, separate from the Persona counter and from
    ''' ObtenerProximoIdTelefono.
    ''' </summary>
    Private Shared ProximoId As Integer

#Region "Constructores"

    ''' <summary>
    ''' Loads immediately, so this throws when pId is not positive or no row matches.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)
        mId = pId
        Cargar()
    End Sub

    ''' <summary>
    ''' Zero makes the next Guardar or GuardarTelefonoCliente insert a new row.
    ''' </summary>
    Public Sub New()

        mId = 0

    End Sub
    Public Sub New(ByVal pDr As DataRow)
        'Llama a: Cargar(DR)
        Cargar(pDr)
    End Sub

#End Region

#Region "Propiedades"

    Public Property Id() As Integer
        Get
            Return mId

        End Get
        Set(ByVal Value As Integer)

        End Set
    End Property


    Public Property Nro() As String
        Get
            Return mNro
        End Get
        Set(ByVal Value As String)
            mNro = Value
        End Set
    End Property

    Public Property Tipo() As String
        Get
            Return mTipo
        End Get
        Set(ByVal Value As String)
            mTipo = Value
        End Set
    End Property

#Region "Asociación con Personas y Clientes"

    ''' <summary>
    ''' Friend so that Persona can set the owner from AgregarTelefono and GuardarTelefonos.
    ''' </summary>
    Friend Property UsuarioId() As Integer
        Get
            Return mUsuarioId

        End Get
        Set(ByVal Value As Integer)
            mUsuarioId = Value
        End Set
    End Property


#End Region

#End Region

#Region "Métodos Generales"

    ''' <summary>
    ''' Inserts into TelefonoUsuarios with a fresh id while mId is 0, and otherwise updates Nro and
    ''' Tipo by IDTelefono.
    ''' </summary>
    Public Overridable Sub Guardar()

        Dim sql As String

        If mId = 0 Then
            mId = ObtenerProximoId()

            sql = "INSERT INTO TelefonoUsuarios (IDTelefono, Nro, Tipo, IDUsuario) VALUES (" & _
                    mId & ", '" & _
                    EscaparTexto(mNro) & "' , '" & _
                    EscaparTexto(mTipo) & "','" & _
                    mUsuarioId & "')"

        Else
            sql = "UPDATE TelefonoUsuarios SET " & _
                "Nro = '" & EscaparTexto(mNro) & "', " & _
                " Tipo = '" & EscaparTexto(mTipo) & "' " & _
                " WHERE IDTelefono = " & mId
        End If

        Try
            ProveedorDeDatos.Conexion.ExecuteNonQuery(sql)

        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar el teléfono", ex)
        End Try

    End Sub

    Private Shared Function EscaparTexto(ByVal pValor As String) As String
        Return Replace(pValor, "'", "''")
    End Function

    Public Overridable Sub Cargar()

        Dim lDs As DataSet

        If mId > 0 Then

            ' Reads one phone by id; zero rows makes this method throw.
            lDs = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT IDTelefono, Tipo, Nro, IDUsuario FROM TelefonoUsuarios WHERE IDTelefono = " & mId)
            If Not IsNothing(lDs) AndAlso lDs.Tables.Count > 0 AndAlso lDs.Tables(0).Rows.Count > 0 Then
                Cargar(lDs.Tables(0).Rows(0))
            Else
                Throw New ApplicationException("Fallo al cargar el teléfono")
            End If

        Else

            Throw New ApplicationException("Se intentó cargar un teléfono sin Id especificado")

        End If

    End Sub

    ''' <summary>
    ''' Needs the IDUsuario, IDTelefono, Tipo and Nro columns; a DBNull in Tipo or Nro fails the
    ''' string conversion and is wrapped.
    ''' </summary>
    Public Overridable Sub Cargar(ByVal pDr As DataRow)

        Try
            mUsuarioId = pDr.Item("IDUsuario")
            mId = pDr.Item("IDTelefono")
            mTipo = pDr.Item("Tipo")
            mNro = pDr.Item("Nro")


        Catch ex As Exception
            Throw New ApplicationException("Fallo al cargar el teléfono", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes only this phone's TelefonoUsuarios row and leaves mId unchanged.
    ''' </summary>
    Public Overridable Sub Eliminar()
        If mId > 0 Then

            Try

                ProveedorDeDatos.Conexion.ExecuteNonQuery( _
                    "DELETE FROM TelefonoUsuarios " & _
                    "WHERE IDTelefono = " & mId)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar el teléfono", ex)
            End Try
        Else

            Throw New ApplicationException("Se intentó eliminar un teléfono sin Id especificado")

        End If

    End Sub



#End Region
    ''' <summary>
    ''' Writes to TelefonoClientes instead of TelefonoUsuarios, with mIDreferencia as the owner. It
    ''' takes its ids from ObtenerProximoIdTelefono, which queries on every call.
    ''' </summary>
    Public Overridable Sub GuardarTelefonoCliente()

        Dim sql As String

        If mId = 0 Then
            mId = ObtenerProximoIdTelefono()

            sql = "INSERT INTO TelefonoClientes (IDCliente, IDTelefono, Tipo, Numero) VALUES (" & _
                    mIDreferencia & ",'" & _
                    mId & "', '" & _
                    EscaparTexto(mTipo) & "' , '" & _
                    EscaparTexto(mNro) & "')"

        Else
            sql = "UPDATE TelefonoClientes SET " & _
                "Tipo = '" & EscaparTexto(mTipo) & "', " & _
                "Numero =  '" & EscaparTexto(mNro) & "' " & _
                "WHERE IDTelefono = " & mId
        End If

        Try
            ProveedorDeDatos.Conexion.ExecuteNonQuery(sql)

        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar el telefono del cliente", ex)
        End Try

    End Sub


    ''' <summary>
    ''' Shared by the user and client paths; 0 means not stored, and any positive value routes saves
    ''' to UPDATE.
    ''' </summary>
    Public mId As Integer
    ''' <summary>
    ''' Owner id written only by the TelefonoClientes insert.
    ''' </summary>
    Public mIDreferencia As Integer
    ''' <summary>
    ''' Deletes this phone's TelefonoClientes row by IDTelefono and requires a positive mId.
    ''' </summary>
    Public Overridable Sub EliminarTelefonoCliente()

        If mId > 0 Then

            Try

                ProveedorDeDatos.Conexion.ExecuteNonQuery( _
                    "DELETE FROM TelefonoClientes " & _
                    "WHERE IDTelefono = " & mId)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar el Telefono del cliente", ex)
            End Try

        Else

            Throw New ApplicationException("Se intentó eliminar un Telefono de cliente sin Id especificado")

        End If

    End Sub

    Private Shared Function ObtenerProximoIdTelefono() As Integer

        Dim ProximoIdObjeto As Object
        ' This local hides the shared ProximoId, so each call reads TelefonoClientes again, and
        ' the result never feeds the TelefonoUsuarios counter.
        Dim ProximoId As Integer = 0
        If ProximoId = 0 Then

            ProximoIdObjeto = ABMusuarios.ObtenerIdTelefonos("TelefonoClientes")

            If ProximoIdObjeto Is DBNull.Value Then

                ProximoId = 0

            Else

                ProximoId = ProximoIdObjeto

            End If

        End If

        ProximoId += 1

        Return ProximoId

    End Function
    ''' <summary>
    ''' Removes all of a user's phones in one statement; Persona.Eliminar calls it before deleting
    ''' the address and user rows.
    ''' </summary>
    Public Shared Sub EliminarPorPersona(ByVal pPersonaId As Integer)

        Try

            ProveedorDeDatos.Conexion.ExecuteNonQuery( _
                "DELETE FROM TelefonoUsuarios " & _
                "WHERE IDUsuario = " & pPersonaId)

        Catch ex As Exception
            Throw New ApplicationException("Fallo al borrar los teléfonos", ex)
        End Try

    End Sub

    ''' <summary>
    ''' The join with Usuarios leaves out phones whose user row is gone. Each row goes through New
    ''' Telefono(dr), which needs no further query.
    ''' </summary>
    Public Overridable Function Listar(ByVal pUsuarioId As Integer) As List(Of Telefono)
        Dim lista As New List(Of Telefono)
        Dim dr As DataRow
        Dim ds As DataSet

        ds = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT T.IDTelefono, T.Tipo, T.Nro, T.IDUsuario FROM Usuarios as U, TelefonoUsuarios as T WHERE U.IDUsuario=T.IDUsuario" &
                                                    " AND U.IDUsuario=" & pUsuarioId)

        For Each dr In ds.Tables(0).Rows
            lista.Add(New Telefono(dr))
        Next

        Return lista

    End Function

    ''' <summary>
    ''' Queries TelefonoUsuarios only while the shared counter is 0, then increments in memory.
    ''' Example: a result of 7 yields 8, then 9, then 10.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer

        Dim ProximoIdObjeto As Object

        If ProximoId = 0 Then

            ProximoIdObjeto = ABMusuarios.ObtenerIdTelefonos("TelefonoUsuarios")

            If ProximoIdObjeto Is DBNull.Value Then

                ProximoId = 0

            Else

                ProximoId = ProximoIdObjeto

            End If

        End If

        ProximoId += 1

        Return ProximoId

    End Function
#Region "IColeccionable"

    Private mEstado As IColeccionable.EstadosColeccion
    ''' <summary>
    ''' Position of this phone in its owning Persona's mTelefonos, set by AgregarTelefono,
    ''' CargarTelefonos and ReacomodarIndices.
    ''' </summary>
    Private mIndice As Integer


    ''' <summary>
    ''' Persona reads this to decide whether GuardarTelefonos inserts or updates, deletes, drops, or
    ''' leaves the phone alone.
    ''' </summary>
    Public Property EstadoColeccion() As IColeccionable.EstadosColeccion Implements IColeccionable.EstadoColeccion
        Get
            Return mEstado
        End Get
        Set(ByVal value As IColeccionable.EstadosColeccion)
            mEstado = value
        End Set
    End Property

    Public Property IndiceColeccion() As Integer Implements IColeccionable.IndiceColeccion
        Get
            Return mIndice
        End Get
        Set(ByVal value As Integer)
            mIndice = value
        End Set
    End Property
#End Region

End Class
