Imports System.Data
Imports System.Data.SqlClient
Imports CapaAccesoDatos.ProveedorDeDatos
Imports CapaAccesoDatos

Partial Public Class Tareas

    '---Tabla de Tareas---
    Private mDescripcion As String
    ''' <summary>
    ''' Equipment id kept as text and written quoted by Guardar. Only CargarTarea fills it from a
    ''' row, so an object built from a DataRow leaves it Nothing.
    ''' </summary>
    Private mIDEquipo As String
    ''' <summary>
    ''' Shared by every Tareas instance, so new tasks saved from different objects in one process
    ''' still get consecutive ids from the same cached counter.
    ''' </summary>
    Protected Shared ProximoId As Integer
    ''' <summary>
    ''' 0 means the task is not saved yet. Guardar uses this to choose INSERT over UPDATE, and
    ''' Eliminar and CargarTarea refuse it.
    ''' </summary>
    Public mId As Integer = 0
    ''' <summary>
    ''' MostrarTareas and VerTareas refill and return this same instance, so earlier references see
    ''' the new rows.
    ''' </summary>
    Public dataset As New DataSet
    Public DatasetTarea As New DataSet
    Public Adapter As SqlDataAdapter

    Public Property Id() As Integer
        Get
            Return mId
        End Get
        Set(ByVal Value As Integer)
            mId = Value
        End Set
    End Property

    Public Property Descripcion() As String
        Get
            Return mDescripcion
        End Get
        Set(ByVal value As String)
            mDescripcion = value
        End Set
    End Property

    Public Property IDEquipo() As String
        Get
            Return mIDEquipo
        End Get
        Set(ByVal value As String)
            mIDEquipo = value
        End Set
    End Property


    Public Sub New(ByVal pId As Integer)
        mId = pId
        ' Loads at once: a pId of 0 or less, or an id with no row, throws ApplicationException
        ' from this constructor.
        CargarTarea()
    End Sub

    Public Sub New()

    End Sub

    Public Sub New(ByVal pDr As DataRow)
        MostrarTarea(pDr)
    End Sub
    Public Function MostrarTareas() As DataSet
        Adapter = New SqlDataAdapter(ABMTareas.StringMostrarTareas, Conexion.StrConnection)
        Dim builder As New SqlCommandBuilder(Adapter)
        ' Clearing first keeps repeated calls from piling duplicate rows into the table.
        dataset.Clear()
        Adapter.Fill(dataset, ABMTareas.StringTabla)

        Return dataset
    End Function

    Public Function VerTareas() As DataSet
        Return MostrarTareas()
    End Function
    Function ModificarTarea() As Boolean

    End Function

    Function EliminarTarea() As Boolean

    End Function

    Function NuevoTarea() As Boolean

    End Function

    Public Overridable Sub CargarTarea()
        If (mId > 0) Then
            ' The filter is appended as text after the base query. mId is an Integer, so only its
            ' digits reach the SQL.
            Dim ds As DataSet = Conexion.ExecuteDataset(ABMTareas.StringMostrarTareas & " WHERE IDTarea = " & mId)
            If Not IsNothing(ds) AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                MostrarTarea(ds.Tables(0).Rows(0))
                ' Read here because MostrarTarea skips IDEquipo. The Object is converted to String
                ' implicitly, so a DBNull throws out of CargarTarea uncaught.
                mIDEquipo = ds.Tables(0).Rows(0).Item("IDEquipo")
            Else
                Throw New ApplicationException("Fallo al cargar la Tarea")
            End If
        Else
            Throw New ApplicationException("Se intentó cargar una Tarea sin Id especificado")
        End If
    End Sub

    ''' <summary>
    ''' Sets only Id and Descripcion; IDEquipo keeps its value. Errors go to a message box and are
    ''' not rethrown.
    ''' </summary>
    Public Overridable Sub MostrarTarea(ByVal pDr As DataRow)
        Try
            mId = CType(pDr.Item("IDTarea"), Integer)
            mDescripcion = CType(pDr.Item("Descripcion"), String)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub


    ''' <summary>
    ''' mId = 0 inserts under a new id from ObtenerProximoId; any other value updates the row with
    ''' that IDTarea.
    ''' </summary>
    Public Overridable Sub Guardar()

        If (mId = 0) Then
            ' The id is assigned before the insert runs. If the insert fails, mId stays nonzero
            ' and a second Guardar on this object takes the UPDATE branch.
            mId = ObtenerProximoId()

            Dim strSQL As String = "INSERT INTO Tareas (IDTarea, IDEquipo, Descripcion) VALUES (" & mId & ", '" & EscaparSQL(mIDEquipo) & "' , '" & EscaparSQL(mDescripcion) & "')"

            Try
                Conexion.ExecuteNonQuery(strSQL)
            Catch ex As Exception
                Throw New ApplicationException("Fallo al insertar o modificar una Tarea", ex)
            End Try

        Else
            ' Both columns are overwritten, so an existing task should have IDEquipo and
            ' Descripcion loaded, e.g. by CargarTarea, before saving, or they are replaced with
            ' whatever the fields hold.
            Dim strSQL As String = "UPDATE Tareas SET IDEquipo = '" & EscaparSQL(mIDEquipo) & "', Descripcion =  '" & EscaparSQL(mDescripcion) & "' WHERE IDTarea = " & mId

            Try
                Conexion.ExecuteNonQuery(strSQL)

            Catch ex As Exception

                Throw New ApplicationException("Fallo al insertar o modificar una Tarea", ex)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Requires an id above 0, so an object never saved cannot delete anything.
    ''' </summary>
    Public Overridable Sub Eliminar()
        If (mId > 0) Then
            Try

                Conexion.ExecuteNonQuery("DELETE FROM Tareas WHERE IDTarea = " & mId)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar la Tarea", ex)
            End Try
        Else
            Throw New ApplicationException("Se intentó eliminar una Tarea sin Id especificado")
        End If

    End Sub

    ''' <summary>
    ''' Shared counter: the database is read only while ProximoId is 0. If ObtenerId returns 9, the
    ''' next tasks get 10, 11; DBNull gives 1.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer
        If (ProximoId = 0) Then
            Dim obj As Object = CapaAccesoDatos.ABMTareas.ObtenerId("Tareas")
            If obj Is DBNull.Value Then
                ProximoId = 0
            Else
                ProximoId = CType(obj, Integer)
            End If
        End If
        ' The increment runs on every call, so the cached counter moves one step per id handed
        ' out, whether or not the insert that uses it succeeds.
        ProximoId += 1
        Return ProximoId
    End Function

    ''' <summary>
    ''' Doubles single quotes for the quoted literals, e.g. it's becomes it''s.
    ''' </summary>
    Private Shared Function EscaparSQL(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

End Class
