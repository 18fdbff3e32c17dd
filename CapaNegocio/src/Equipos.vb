' Maps one row of the Equipos table (IDEquipo, Modelo, Descripcion) onto an object and writes it
' back. Creating it with an id calls CargarEquipo, which fetches the row and passes it to
' MostrarEquipo, while creating it from a DataRow goes to MostrarEquipo directly. Guardar inserts
' when mId is 0, drawing the new key from the shared ProximoId counter, and otherwise updates;
' Eliminar deletes by mId. MostrarEquipos and BuscarEquipo fill the instance's dataset from the
' query in ABMEquipos.StringComboEquipos.
Imports CapaAccesoDatos
Imports System.Data.SqlClient

Partial Public Class Equipos

#Region "Atributos"
    ' En esta parte cargar las variables (ej: Dim nombre As String)
    Public mId As Integer = 0 ' Coincidentes con los campos de las tablas en el script de la BD.
    Private mEquipo As String ' Siempre que se utilice una variable no cargada, por ejemplo mDetalle,
    Private mTipo As String
    Private mDescripcion As String
    'puede crear error.
    Protected Shared ProximoId As Integer

    ''' <summary>
    ''' Used by both MostrarEquipos and BuscarEquipo: each clears and refills this same object, so a
    ''' DataSet returned earlier shows the newer results.
    ''' </summary>
    Public dataset As New DataSet
    Public datasetID As New DataSet
    Public datasetEQ As New DataSet
    Public datasetEquipos As New DataSet 'para listar todos los equipos
    Public Adapter As SqlDataAdapter
#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Has no setter; mId is set by the constructors, MostrarEquipo and the insert in Guardar.
    ''' </summary>
    Overridable ReadOnly Property Id() As Integer
        Get
            Id = mId
        End Get
    End Property

    Public Property Equipo() As String
        Get
            Equipo = mEquipo
        End Get
        Set(ByVal value As String)
            mEquipo = value
        End Set
    End Property

    Public Property Tipo() As String
        Get
            Tipo = mTipo
        End Get
        Set(ByVal value As String)
            mTipo = value
        End Set
    End Property

    Public Property Descripcion() As String
        Get
            Descripcion = mDescripcion
        End Get
        Set(ByVal value As String)
            mDescripcion = value
        End Set
    End Property

#End Region

#Region "Operaciones"

    ''' <summary>
    ''' Loads at once: a pId of 0 or less, or an id with no row, raises ApplicationException from
    ''' CargarEquipo.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)
        mId = pId
        CargarEquipo()
    End Sub
    Public Sub New()
    End Sub

    Public Sub New(ByVal pDr As DataRow)
        MostrarEquipo(pDr)
    End Sub

    Public Function MostrarEquipos() As DataSet
        Adapter = New SqlClient.SqlDataAdapter(ABMEquipos.StringComboEquipos, ProveedorDeDatos.Conexion.StrConnection)
        Dim builder As New SqlClient.SqlCommandBuilder(Adapter)

        dataset.Clear()
        Adapter.Fill(dataset, ABMEquipos.StringTabla)

        ' An empty result gives Nothing rather than the empty DataSet, so callers must check for
        ' Nothing.
        If dataset.Tables(ABMEquipos.StringTabla).Rows.Count <> 0 Then
            Return dataset
        Else
            Return Nothing
        End If

    End Function

    Public Function BuscarEquipo() As DataSet
        ' The Modelo filter is spliced in before every case-sensitive " ORDER BY" of the base
        ' query, and the AND needs that query to already have a WHERE clause; if the text is
        ' absent, no filter is added and every row comes back.
        Adapter = New SqlClient.SqlDataAdapter(Replace(ABMEquipos.StringComboEquipos, " ORDER BY", " AND Modelo = @Modelo ORDER BY"), ProveedorDeDatos.Conexion.StrConnection)
        ' A Nothing model is sent as an empty string, and unlike MostrarEquipos an empty result
        ' still returns the DataSet.
        Adapter.SelectCommand.Parameters.AddWithValue("@Modelo", If(mEquipo, ""))
        dataset.Clear()
        Adapter.Fill(dataset, ABMEquipos.StringTabla)
        Return dataset
    End Function

    Public Function ValidarEquipo() As Boolean
        If Integridad.ComprobarEquipo(mEquipo) = True Then
            Return True
        Else
            Return False

        End If
    End Function

    Public Function AgregarEquipos(ByVal apellido As String, ByVal nombres As String, ByVal clave As String, ByVal nick As String, ByVal idioma As Integer, ByVal dv As String) As Integer
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Sub EliminarEquipos(ByVal id As Integer)
        Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub ModificarEquipos(ByVal id As Integer, ByVal apellido As String, ByVal nombres As String, ByVal nick As String, ByVal idioma As Integer, ByVal dv As String)
        Try
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Tipo is not read here. A DBNull or missing column throws an exception,
    ''' and no field of the object is changed.
    ''' </summary>
    Public Overridable Sub CargarEquipo()
        ' The id is an Integer, so concatenating it into the SQL needs no quoting; only the first
        ' returned row is used.
        If mId > 0 Then
            Dim ds As DataSet = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT Modelo, Descripcion, IDEquipo FROM Equipos WHERE IDEquipo = " & mId)
            If Not IsNothing(ds) AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                MostrarEquipo(ds.Tables(0).Rows(0))
            Else
                Throw New ApplicationException("Fallo al cargar el Equipo")
            End If
        Else
            Throw New ApplicationException("Se intentó cargar un equipo sin Id especificado")
        End If
    End Sub

    Public Overridable Sub MostrarEquipo(ByVal pDr As DataRow)
        Try

            Dim lId As Integer = pDr.Item("IDEquipo")
            Dim lEquipo As String = pDr.Item("Modelo")
            Dim lDescripcion As String = pDr.Item("Descripcion")
            mId = lId
            mEquipo = lEquipo
            mDescripcion = lDescripcion

        Catch ex As Exception
            Throw New ApplicationException("Fallo al cargar el Equipo", ex)
        End Try
    End Sub

    Public Overridable Sub MostrarEquipoCompatible(ByVal pDr As DataRow)
        Try
            ' Only Modelo is read and only mEquipo changes; a DBNull Modelo fails the String
            ' conversion and is wrapped.
            mEquipo = pDr.Item("Modelo")
        Catch ex As Exception
            Throw New ApplicationException("Fallo al cargar el modelo del Equipo", ex)
        End Try
    End Sub

    Public Overridable Sub Guardar()
        Dim SQL As String

        ' mId 0 marks a new record. The new id is stored before the insert runs and kept if it
        ' fails, so a later Guardar call takes the UPDATE branch.
        If mId = 0 Then
            mId = ObtenerProximoId()
            ' Single quotes in text values are doubled to keep the literals intact, and IDEstado
            ' is written as '1' on every insert; the update leaves it untouched.
            SQL = "INSERT INTO Equipos (IDEquipo, Modelo, Descripcion, IDEstado) VALUES (" & mId & ", " & "'" & Replace(mEquipo, "'", "''") & "' , '" & Replace(mDescripcion, "'", "''") & "' , '1' )"

        Else
            SQL = "UPDATE Equipos SET Modelo = '" & Replace(mEquipo, "'", "''") & "', Descripcion =  '" & _
            Replace(mDescripcion, "'", "''") & "' WHERE IDEquipo = " & mId
        End If
        Try
            ProveedorDeDatos.Conexion.ExecuteNonQuery(SQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar el Equipo", ex)
        End Try

    End Sub

    Public Overridable Sub Eliminar()
        If mId > 0 Then
            Dim SQL As String = "DELETE FROM Equipos WHERE IDEquipo = " & mId

            Try
                ProveedorDeDatos.Conexion.ExecuteNonQuery(SQL)
            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar el Equipo", ex)
            End Try
        Else
            Throw New ApplicationException("Se intentó eliminar un equipo sin Id especificado")
        End If
    End Sub
    Private Shared Function ObtenerProximoId() As Integer
        Dim id As Object

        ' Example: on the first call ABMEquipos.ObtenerId returns 41, so ProximoId becomes 42;
        ' later calls return 43, 44 and so on without querying again, from one counter shared by
        ' all instances.
        If ProximoId = 0 Then
            id = ABMEquipos.ObtenerId("Equipos")

            ' An empty table yields DBNull, so the counter starts at 0 and the first id is 1.
            If id Is DBNull.Value Then
                ProximoId = 0
            Else
                ProximoId = id
            End If
        End If
        ProximoId = ProximoId + 1
        Return ProximoId
    End Function
#End Region

End Class
