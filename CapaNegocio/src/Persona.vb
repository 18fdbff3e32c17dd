Imports CapaAccesoDatos

Partial Public Class Persona
    ''' <summary>
    ''' Filled from the IDUsuario column in Cargar(DataRow); the IdUsuario property converts this
    ''' string to and from Integer on every access.
    ''' </summary>
    Public mIDUsuarios As String
    Public mNombre As String
    Public mApellido As String
    Public mSector As String
    Public mEmail As String
    Public mCalle As String
    Public mNro As String
    Public mDpto As String
    Public mPiso As String
    Public mLocalidad As String
    Public mProvincia As String
    Public mUsuario As String
    Public mClave As String

    ''' <summary>
    ''' Shared by every Persona, so after the first lookup the ids come from this in-memory counter,
    ''' not from the database.
    ''' </summary>
    Private Shared ProximoId As Integer
    ''' <summary>
    ''' Zero marks a user not yet stored: Guardar inserts while it is 0 and updates once it holds an
    ''' id.
    ''' </summary>
    Private mId As Integer = 0

    ''' <summary>
    ''' Holds every phone, including those marked Borrado or Quitado, until GuardarTelefonos runs;
    ''' each phone's IndiceColeccion must equal its position here.
    ''' </summary>
    Protected mTelefonos As New List(Of Telefono)

#Region "Constructores"

    ''' <summary>
    ''' Loads at once, so this throws when pId is not positive or no joined user and address row
    ''' exists.
    ''' </summary>
    Public Sub New(pId As Integer)
        mId = pId
        Cargar()
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Also runs CargarTelefonos, so building from a row still runs one phone query.
    ''' </summary>
    Public Sub New(ByVal pDr As DataRow)
        Cargar(pDr)
    End Sub

#End Region

#Region "Propiedades"


    Public Overridable ReadOnly Property Id() As Integer
        Get
            Return mId
        End Get
    End Property

    ''' <summary>
    ''' The backing field is a String, so a value that is not numeric makes the getter throw.
    ''' </summary>
    Public Property IdUsuario() As Integer
        Get
            Return mIDUsuarios
        End Get
        Set(ByVal Value As Integer)
            mIDUsuarios = Value
        End Set
    End Property


    Public Property Nombre() As String
        Get
            Return mNombre
        End Get
        Set(ByVal Value As String)
            mNombre = Value
        End Set
    End Property


    Public Property Apellido() As String
        Get
            Return mApellido
        End Get
        Set(ByVal Value As String)
            mApellido = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return mEmail
        End Get
        Set(ByVal Value As String)
            mEmail = Value
        End Set
    End Property

    Public Property Calle() As String
        Get
            Return mCalle
        End Get
        Set(ByVal Value As String)
            mCalle = Value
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

    Public Property Dpto() As String
        Get
            Return mDpto
        End Get
        Set(ByVal Value As String)
            mDpto = Value
        End Set
    End Property


    Public Property Piso() As String
        Get
            Return mPiso
        End Get
        Set(ByVal Value As String)
            mPiso = Value
        End Set
    End Property

    Public Property Localidad() As String
        Get
            Return mLocalidad
        End Get
        Set(ByVal Value As String)
            mLocalidad = Value
        End Set
    End Property

    Public Property Provincia() As String
        Get
            Return mProvincia
        End Get
        Set(ByVal Value As String)
            mProvincia = Value
        End Set
    End Property
    Public Property Usuario() As String
        Get
            Return mUsuario
        End Get
        Set(ByVal Value As String)
            mUsuario = Value
        End Set
    End Property
    Public Property Clave() As String
        Get
            Return mClave
        End Get
        Set(ByVal Value As String)
            mClave = Value
        End Set
    End Property
    ''' <summary>
    ''' Returns a new filtered list on each call, so adding to or removing from it leaves mTelefonos
    ''' unchanged; use AgregarTelefono and EliminarTelefono instead.
    ''' </summary>
    Public ReadOnly Property Telefonos() As List(Of Telefono)
        Get
            Return FiltrarTelefonosNoVisibles()
        End Get
    End Property

#End Region

#Region "Métodos Generales"
    ''' <summary>
    ''' Builds a user statement and an address statement, then runs both and saves the phones; any
    ''' failure comes back wrapped in an ApplicationException.
    ''' </summary>
    Public Overridable Sub Guardar()
        Dim sql As String
        Dim sql2 As String
        Dim IdDireccion As Integer = 0

        If mId = 0 Then
            ' mId is assigned before any statement runs, so after a failed insert the next Guardar
            ' takes the UPDATE branch.
            mId = ObtenerProximoId()

            sql = "INSERT INTO Usuarios (IDUsuario, Nombre, Apellido, Email, Usuario, Clave) VALUES (" & _
            mId & ", '" & _
            EscaparTexto(mNombre) & "' , '" & _
            EscaparTexto(mApellido) & "' , '" & _
            EscaparTexto(mEmail) & "','" & _
            EscaparTexto(mUsuario) & "','" & _
            EscaparTexto(mClave) & "')"

            ' Queried separately from the user id, because address ids come from their own table.
            IdDireccion = ObtenerProximoIdDirecciones()
            sql2 = "INSERT INTO DireccionUsuarios (IDDireccion, IDUsuario, Calle, Nro, Dpto, Piso, Localidad, Provincia) VALUES (" & _
            IdDireccion & ", '" & _
            mId & "', '" & _
            EscaparTexto(mCalle) & "' , '" & _
            EscaparTexto(mNro) & "' , '" & _
            EscaparTexto(mDpto) & "', '" & _
            EscaparTexto(mPiso) & "', '" & _
            EscaparTexto(mLocalidad) & "', '" & _
            EscaparTexto(mProvincia) & "')"


        Else
            sql = "UPDATE Usuarios SET " & _
            "Nombre = '" & EscaparTexto(mNombre) & "', " & _
            "Apellido =  '" & EscaparTexto(mApellido) & "', " & _
            "Usuario =  '" & EscaparTexto(mUsuario) & "', " & _
            "Clave =  '" & EscaparTexto(mClave) & "', " & _
            "Email =  '" & EscaparTexto(mEmail) & "' " & _
            "WHERE IDUsuario = " & mId

            ' Matches on IDUsuario, not IDDireccion, so every address row of the user gets these
            ' values.
            sql2 = "UPDATE DireccionUsuarios SET " & _
            "Calle = '" & EscaparTexto(mCalle) & "', " & _
            "Nro =  '" & EscaparTexto(mNro) & "', " & _
            "Dpto =  '" & EscaparTexto(mDpto) & "', " & _
            "Piso =  '" & EscaparTexto(mPiso) & "', " & _
            "Localidad =  '" & EscaparTexto(mLocalidad) & "', " & _
            "Provincia =  '" & EscaparTexto(mProvincia) & "' " & _
            "WHERE IDUsuario = " & mId

        End If
        Try

            ProveedorDeDatos.Conexion.ExecuteNonQuery(sql)
            ProveedorDeDatos.Conexion.ExecuteNonQuery(sql2)
            ' Runs after both statements, so in the insert case GuardarTelefonos already sees the
            ' new mId when it fills UsuarioId.
            GuardarTelefonos()

        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar el Usuario", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text stays inside its SQL literal: a'b becomes a''b.
    ''' </summary>
    Private Shared Function EscaparTexto(ByVal pValor As String) As String
        Return Replace(pValor, "'", "''")
    End Function

    ''' <summary>
    ''' Needs all thirteen columns in the row. A DBNull in any string column cannot be converted to
    ''' String, so the load fails with the wrapped exception.
    ''' </summary>
    Public Overridable Sub Cargar(ByVal pDr As DataRow)

        Try
            mId = pDr.Item("IDUsuario")
            mIDUsuarios = pDr.Item("IDUsuario")
            mNombre = pDr.Item("Nombre")
            mApellido = pDr.Item("Apellido")
            mEmail = pDr.Item("Email")
            mCalle = pDr.Item("Calle")
            mNro = pDr.Item("Nro")
            mDpto = pDr.Item("Dpto")
            mPiso = pDr.Item("Piso")
            mLocalidad = pDr.Item("Localidad")
            ' DataRow column lookup ignores case, so the lowercase name still finds the Provincia
            ' column.
            mProvincia = pDr.Item("provincia")
            mUsuario = pDr.Item("Usuario")
            mClave = pDr.Item("Clave")

            ' Replaces any phones already in memory with those stored for the just-loaded mId.
            CargarTelefonos()

        Catch ex As Exception
            Throw New ApplicationException("Fallo al cargar el Usuario", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The query is an inner join, so a user without a DireccionUsuarios row counts as not found
    ''' and the method throws.
    ''' </summary>
    Public Overridable Sub Cargar()

        Dim lDs As DataSet

        If mId > 0 Then

            lDs = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT U.IDUsuario, U.Nombre, U.Apellido, U.Email, U.Usuario, U.Clave, DU.Calle, DU.Nro, DU.Dpto, DU.Piso, DU.Localidad, DU.Provincia FROM Usuarios as U, DireccionUsuarios as DU WHERE U.IDUsuario=DU.IDUsuario AND U.IDUsuario = " & mId)
            If Not IsNothing(lDs) AndAlso lDs.Tables.Count > 0 AndAlso lDs.Tables(0).Rows.Count > 0 Then
                MyClass.Cargar(lDs.Tables(0).Rows(0))
            Else
                Throw New ApplicationException("Fallo al cargar el Usuario")
            End If

        Else

            Throw New ApplicationException("Se intentó cargar un Usuario sin Id especificado")

        End If

    End Sub

    ''' <summary>
    ''' Unlike Cargar(), this does not check pId and does not throw when nothing matches; mId takes
    ''' pId while the other fields keep their earlier values.
    ''' </summary>
    Public Overridable Sub Cargar(ByVal pId As Integer)

        Dim lDs As DataSet

        mId = pId
        ' MyClass: Usuarios overrides Cargar(DataRow) and calls back here.
        lDs = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT U.IDUsuario, U.Nombre, U.Apellido, U.Email, U.Usuario, U.Clave, DU.Calle, DU.Nro, DU.Dpto, DU.Piso, DU.Localidad, DU.Provincia FROM Usuarios as U, DireccionUsuarios as DU WHERE U.IDUsuario=DU.IDUsuario AND U.IDUsuario = " & pId)
        If Not IsNothing(lDs) AndAlso lDs.Tables.Count > 0 AndAlso lDs.Tables(0).Rows.Count > 0 Then
            MyClass.Cargar(lDs.Tables(0).Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' Deletes phones, then address, then user, so rows that point at IDUsuario are gone before the
    ''' Usuarios row.
    ''' </summary>
    Public Overridable Sub Eliminar()

        If mId > 0 Then

            Try
                Telefono.EliminarPorPersona(mId)

                ProveedorDeDatos.Conexion.ExecuteNonQuery( _
                    "DELETE FROM DireccionUsuarios " & _
                    "WHERE IDUsuario = " & mId)

                ProveedorDeDatos.Conexion.ExecuteNonQuery( _
                    "DELETE FROM Usuarios " & _
                    "WHERE IDUsuario = " & mId)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar el Usuario", ex)
            End Try
        Else

            Throw New ApplicationException("Se intentó eliminar un Usuario sin Id especificado")

        End If

    End Sub


    ''' <summary>
    ''' Reads no instance state. Each joined row becomes a Persona whose constructor runs its own
    ''' phone query, so n users mean n extra queries.
    ''' </summary>
    Public Overridable Function Listar() As List(Of Persona)
        Dim lista As New List(Of Persona)
        Dim dr As DataRow
        Dim ds As DataSet

        ds = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT U.IDUsuario, U.Nombre, U.Apellido, U.Email, U.Usuario, U.Clave, DU.Calle, DU.Nro, DU.Dpto, DU.Piso, DU.Localidad, DU.Provincia FROM Usuarios as U, DireccionUsuarios as DU WHERE U.IDUsuario=DU.IDUsuario")

        For Each dr In ds.Tables(0).Rows
            lista.Add(New Persona(dr))
        Next

        Return lista

    End Function

    ''' <summary>
    ''' Queries only while the shared counter is 0. Example: the lookup returns 41, so this call
    ''' gives 42 and the next gives 43 with no query. A DBNull result starts the ids at 1.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer

        Dim ProximoIdObjeto As Object

        If ProximoId = 0 Then

            ProximoIdObjeto = ABMusuarios.ObtenerIdUsuarios("Usuarios")

            If ProximoIdObjeto Is DBNull.Value Then

                ProximoId = 0

            Else

                ProximoId = ProximoIdObjeto

            End If

        End If

        ProximoId += 1

        Return ProximoId

    End Function
    Private Shared Function ObtenerProximoIdDirecciones() As Integer

        Dim ProximoIdObjeto As Object

        ' This local hides the shared field, so every call queries the table again.
        Dim ProximoId As Integer = 0

        If ProximoId = 0 Then

            ProximoIdObjeto = ABMusuarios.ObtenerIdDireccionUsuarios("DireccionUsuarios")

            If ProximoIdObjeto Is DBNull.Value Then

                ProximoId = 0

            Else

                ProximoId = ProximoIdObjeto

            End If

        End If

        ProximoId += 1

        Return ProximoId

    End Function
#End Region



#Region "Telefono"


    ''' <summary>
    ''' Relies on the phone's IndiceColeccion still matching its position in mTelefonos.
    ''' </summary>
    Public Sub EliminarTelefono(ByVal pTelefono As Telefono)

        EliminarTelefono(pTelefono.IndiceColeccion)

    End Sub
    ''' <summary>
    ''' Only marks the phone, and nothing is removed now, so the other indices stay valid. An
    ''' unsaved Agregado phone becomes Quitado and is simply dropped on save. A stored phone becomes
    ''' Borrado and is deleted from the database on save.
    ''' </summary>
    Public Sub EliminarTelefono(ByVal pIndice As Integer)

        If mTelefonos(pIndice).EstadoColeccion = IColeccionable.EstadosColeccion.Agregado Then
            mTelefonos(pIndice).EstadoColeccion = IColeccionable.EstadosColeccion.Quitado
        Else
            mTelefonos(pIndice).EstadoColeccion = IColeccionable.EstadosColeccion.Borrado
        End If

    End Sub


    ''' <summary>
    ''' Replaces the entry at its IndiceColeccion. An Agregado phone keeps that state so it is still
    ''' inserted rather than updated.
    ''' </summary>
    Public Sub ModificarTelefono(ByVal pTelefono As Telefono)

        mTelefonos(pTelefono.IndiceColeccion) = pTelefono
        If Not pTelefono.EstadoColeccion = IColeccionable.EstadosColeccion.Agregado Then
            pTelefono.EstadoColeccion = IColeccionable.EstadosColeccion.Modificado
        End If

    End Sub
    Public Sub AgregarTelefono(ByVal pTelefono As Telefono)

        mTelefonos.Add(pTelefono)
        ' Reads the position back right after Add so the stored index matches the list.
        Dim Index As Integer = mTelefonos.IndexOf(pTelefono)
        mTelefonos(Index).IndiceColeccion = Index
        mTelefonos(Index).EstadoColeccion = IColeccionable.EstadosColeccion.Agregado
        ' Is 0 for a Persona not yet saved; GuardarTelefonos fills it in before saving the phone.
        mTelefonos(Index).UsuarioId = mId

    End Sub

    ''' <summary>
    ''' Applies the pending state of each phone: saves Agregado and Modificado phones, deletes
    ''' Borrado ones, and drops Quitado ones from the list.
    ''' </summary>
    Private Sub GuardarTelefonos()

        Dim bloqueo As New Object()
        Dim bBorrado As Boolean = False
        Dim iBorrados As Integer
        Dim x As Integer
        SyncLock bloqueo

            iBorrados = 0
            ' Loops over the original count while removing items, so x - iBorrados points at the
            ' current element. Example: three phones with the second Borrado; x=1 removes index 1,
            ' then x=2 reads index 1, the former third phone.
            For x = 0 To mTelefonos.Count - 1
                Select Case mTelefonos(x - iBorrados).EstadoColeccion
                    Case IColeccionable.EstadosColeccion.Agregado, _
                         IColeccionable.EstadosColeccion.Modificado

                        If mTelefonos(x - iBorrados).UsuarioId = 0 Then
                            mTelefonos(x - iBorrados).UsuarioId = mId
                        End If

                        mTelefonos(x - iBorrados).Guardar()
                        ' Reset after a save so the next GuardarTelefonos does not write the phone
                        ' again.
                        mTelefonos(x - iBorrados).EstadoColeccion = IColeccionable.EstadosColeccion.SinCambio

                    Case IColeccionable.EstadosColeccion.Borrado
                        mTelefonos(x - iBorrados).Eliminar()
                        mTelefonos.RemoveAt(x - iBorrados)
                        iBorrados += 1
                        bBorrado = True

                    ' Never stored, so it is only taken out of the list.
                    Case IColeccionable.EstadosColeccion.Quitado
                        mTelefonos.RemoveAt(x - iBorrados)
                        iBorrados += 1
                        bBorrado = True
                End Select
            Next

        End SyncLock

        If bBorrado Then
            ' Removals shift later phones down, so their IndiceColeccion values must be
            ' renumbered.
            ReacomodarIndices()
        End If


    End Sub

    Private Sub ReacomodarIndices()

        For Each x As Telefono In mTelefonos
            x.IndiceColeccion = mTelefonos.IndexOf(x)
        Next

    End Sub

    Private Sub CargarTelefonos()

        ' Rebuilds the list from the database, dropping any changes not yet saved.
        mTelefonos = New Telefono().Listar(mId)

        For Each x As Telefono In mTelefonos
            x.IndiceColeccion = mTelefonos.IndexOf(x)
        Next

    End Sub

    ''' <summary>
    ''' Hides Borrado and Quitado phones. The positions in the returned list can therefore differ
    ''' from IndiceColeccion, which still indexes the full mTelefonos.
    ''' </summary>
    Private Function FiltrarTelefonosNoVisibles() As List(Of Telefono)

        Dim lista As New List(Of Telefono)

        For Each oTelefono As Telefono In mTelefonos

            If oTelefono.EstadoColeccion = IColeccionable.EstadosColeccion.Agregado Or _
            oTelefono.EstadoColeccion = IColeccionable.EstadosColeccion.Modificado Or _
            oTelefono.EstadoColeccion = IColeccionable.EstadosColeccion.SinCambio Then
                lista.Add(oTelefono)
            End If

        Next

        Return lista

    End Function

    ''' <summary>
    ''' Indexes the full list, hidden phones included, so pass IndiceColeccion rather than a
    ''' position in Telefonos.
    ''' </summary>
    Public Function ObtenerTelefonoPorIndice(ByVal pIndice As Integer) As Telefono
        Return mTelefonos(pIndice)
    End Function

#End Region

End Class
