Imports CapaAccesoDatos
Imports System.Data.SqlClient

''' <summary>
''' One catalogue code row of EquiposCN, tied to its equipment through mId, which is stored as
''' IDEquipo.
''' </summary>
Public Class CNEquipo

#Region "Atributos"
    Public mId As Integer = 0
    Public mIdCN As Integer
    Private mCodigo As String

    ' Este es "el contador de objetos", permite llevar la cuenta de la clave primaria mientras se crean 
    ' objetos en memoria (es decir, antes de persistirlos).
    ' La variable se inicaliza con 0, lo cual indica, que será necesaria una consulta a la base de datos
    ' para averiguar cuál es el último ID en uso luego, gracias al poder de la POO, todas las instancias
    ' que existen en memoria estarán al tanto de cuándo un integrante de la clase ha generado un nuevo ID,
    ' ya que se incrementa el valor de un miembro estático (ver tema "miembros compartidos" en el manual).
    Protected Shared ProximoId As Integer

    ' Este espacio corresponde la definicion global (variables o datasets) que se usen en cada clase 
    Public dataset As New DataSet
    Public DatasetEquipos As New DataSet
    Public Adapter As SqlDataAdapter
#End Region

#Region "Propiedades"
    ' En esta región se deben crear las propiedades de nuestra clase

    Public Property Id() As Integer
        Get
            Id = mId
        End Get
        Set(ByVal value As Integer)
            mId = value
        End Set
    End Property

    Public Property IdCN() As Integer
        Get
            IdCN = mIdCN
        End Get
        Set(ByVal value As Integer)
            mIdCN = value
        End Set
    End Property

    Public Property Codigo() As String
        Get
            Codigo = mCodigo
        End Get
        Set(ByVal value As String)
            mCodigo = value
        End Set
    End Property

#End Region

#Region "Operaciones"
    ' Acá van los métodos que realizan operaciones.
    ' <Sub> para las acciones.
    ' <Function> para las consultas.

    ' Borrar un registro existente.
    Public Overridable Sub Eliminar()
        ' Ids of zero or below throw before any SQL runs, so an object that was never saved is not
        ' deleted.
        If mIdCN > 0 Then
            Dim SQL As String = "DELETE FROM EquiposCN WHERE IDEquipoCN = " & mIdCN

            Try
                ProveedorDeDatos.Conexion.ExecuteNonQuery(SQL)
            Catch ex As Exception
                ' The original error is kept as the inner exception.
                Throw New ApplicationException("Fallo al borrar el codigo CN del Equipo", ex)
            End Try
        Else
            Throw New ApplicationException("Se intentó eliminar un CN del equipo sin Id especificado")
        End If
    End Sub

    Public Overridable Sub Guardar()
        Dim SQL As String
        Dim esNuevo As Boolean = (mIdCN = 0)

        ' Zero marks an object not yet stored, and the new id is assigned before the INSERT is
        ' built.
        If mIdCN = 0 Then
            ' Inserción de un nuevo registro.
            mIdCN = ObtenerProximoId() ' Obtenemos el próximo Id libre para ponérselo al objeto recién creado

            ' Quotes in the code are doubled so the value stays inside its SQL string literal.
            SQL = "INSERT INTO EquiposCN (IDEquipo, IDEquipoCN, Codigo) VALUES (" & mId & "," & mIdCN & ", '" & Replace(mCodigo, "'", "''") & "')"
        Else
            ' Actualización de un registro existente.
            SQL = "UPDATE EquiposCN SET Codigo = '" & Replace(mCodigo, "'", "''") & "', IDEquipo = '" & mId & "' WHERE IDEquipoCN = " & mIdCN
        End If

        Try
            ProveedorDeDatos.Conexion.ExecuteNonQuery(SQL)
        Catch ex As Exception
            If esNuevo Then mIdCN = 0
            Throw New ApplicationException("Fallo al insertar o modificar un CN de Equipo", ex)

        End Try

    End Sub

    ''' <summary>
    ''' The counter is shared by all instances, so after the first call the database is not queried
    ''' again in this process.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer
        Dim id As Object

        ' If ObtenerId returns 7, this call yields 8 and the next one 9.
        If ProximoId = 0 Then
            ' Vamos a buscar a la BD el último ID en uso.
            '   - Si id = DBNull.Value quiere decir que la tabla está vacía, es el primer registro, 
            '     entonces lo seteamos con valor 0 así se le agrega +1 al recuperar el dato de la tabla
            '     y entonces vamos a tener un dato 1.
            id = ABMEquipos.ObtenerId("EquiposCN")
            If id Is DBNull.Value Then
                ProximoId = 0
            Else
                ProximoId = id
            End If
        End If

        ' Se incrementa el valor del miembro estático compartido.
        ProximoId = ProximoId + 1

        ' Nota: el último ID en uso, realmente está en la BD, aquí al realizar el incremento sobre el miembro 
        ' estático tenemos un valor "referecial", el próximo ID a usar por todas las instancias existentes
        ' en memoria de la clase, es un valor volátil.

        Return ProximoId
    End Function

    Public Function VerCNPorEquipo() As DataSet
        Adapter = New SqlDataAdapter("SELECT IDEquipo, IDEquipoCN, Codigo FROM EquiposCN WHERE IDEquipo = @IDEquipo", ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@IDEquipo", mId)
        DatasetEquipos.Clear()
        Adapter.Fill(DatasetEquipos, ABMRepuestos.StringEquiposCN)
        Return DatasetEquipos
    End Function

    Public Overridable Sub MostrarCN(ByVal pDr As DataRow)
        Try
            ' Values are converted implicitly. A DBNull or missing column stops here and raises an
            ' error, and no field of the object is changed.
            Dim lId As Integer = pDr.Item("IDEquipo")
            Dim lIdCN As Integer = pDr.Item("IDEquipoCN")
            Dim lCodigo As String = pDr.Item("Codigo")
            mId = lId
            mIdCN = lIdCN
            mCodigo = lCodigo

        Catch ex As Exception
            Throw New ApplicationException("Fallo al cargar el codigo CN del Equipo", ex)
        End Try

    End Sub

#End Region

End Class
