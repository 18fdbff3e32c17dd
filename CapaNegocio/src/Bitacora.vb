' Reads and writes entries of the Bitacora log table, each holding a user, a date kept as text and
' an observation. Reads go through SqlDataAdapter or Conexion.ExecuteDataset on
' ABMBitacora.StringCargarBitacora, and MostrarDatosBitacora copies a loaded row into the fields.
' Guardar draws the next id from a counter shared by all instances and inserts a row with IDEstado
' '3'. LimpiarBitacora later deletes those rows in bulk. The queries that append " AND ..." to
' StringCargarBitacora rely on that query already ending inside a WHERE clause.
Imports System.Data
Imports System.Data.SqlClient
Imports CapaAccesoDatos
Imports CapaAccesoDatos.ProveedorDeDatos

Partial Public Class Bitacora

    '---Tabla de log---
    Private mUsuario As String
    Private mFecha As String
    Private mObservacion As String
    '----Funciones----
    Protected Shared ProximoId As Integer
    ''' <summary>
    ''' 0 means no row yet; CargarBitacora throws unless it is positive.
    ''' </summary>
    Private mId As Integer = 0
    Private oencriptar As Encriptar = New Encriptar()
    ''' <summary>
    ''' Reused by MostrarBitacora, which returns this same instance, refilled, on each call.
    ''' </summary>
    Public dataset As New DataSet
    Public Adapter As SqlDataAdapter

    ''' <summary>
    ''' Loads at once, so construction throws ApplicationException when pId is not positive or no
    ''' row has that id.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)
        mId = pId
        CargarBitacora()
    End Sub

    Public Sub New()

    End Sub

    Public Sub New(ByVal pDr As DataRow)
        MostrarDatosBitacora(pDr)
    End Sub
    Public Overridable ReadOnly Property Id() As Integer
        Get
            Return mId
        End Get

    End Property

    Public Property Usuario() As String
        Get
            Return mUsuario
        End Get
        Set(ByVal value As String)
            mUsuario = value
        End Set
    End Property

    Public Property Observacion() As String
        Get
            Return mObservacion
        End Get
        Set(ByVal value As String)
            mObservacion = value
        End Set
    End Property

    Public Property Fecha() As String
        Get
            Return mFecha
        End Get
        Set(ByVal value As String)
            mFecha = value
        End Set
    End Property

    '--Funciones

    Public Function MostrarBitacora() As DataSet
        Adapter = New SqlDataAdapter(ABMBitacora.StringCargarBitacora, Conexion.StrConnection)
        ' Clearing first stops rows from piling up, since Fill adds to a table that already holds
        ' data.
        dataset.Clear()
        Adapter.Fill(dataset, ABMBitacora.StringTabla)
        Return dataset
    End Function

    Public Function ConsultaEntreFechas(ByVal fechadesde As Date, ByVal fechahasta As Date) As System.Data.DataTable
        Dim tabla As New DataTable
        Dim todas As New DataTable
        Dim fecha As Date

        Adapter = New SqlDataAdapter(ABMBitacora.StringCargarBitacora, Conexion.StrConnection)
        Adapter.Fill(todas)
        ' The whole log is loaded and filtered in memory. Clone copies the columns without rows,
        ' so ImportRow can add the matches.
        tabla = todas.Clone()
        ' Fecha es texto dd/MM/yyyy: se compara como fecha, ambos extremos incluidos.
        For Each fila As DataRow In todas.Rows
            ' Left keeps the first 10 characters, so a time after the date is ignored. Texts that
            ' don't parse are skipped. .Date drops the time from both bounds, so a fechahasta
            ' carrying a time still covers that whole day.
            If Date.TryParseExact(Left(fila("Fecha").ToString(), 10), "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, fecha) AndAlso fecha >= fechadesde.Date AndAlso fecha <= fechahasta.Date Then
                tabla.ImportRow(fila)
            End If
        Next

        Return tabla

    End Function

    Public Function ConsultaFiltroUsuario(ByVal idusu As Integer) As System.Data.DataTable
        Dim tabla As New DataTable

        ' La Bitacora guarda el nombre del usuario, no su id.
        Adapter = New SqlDataAdapter(ABMBitacora.StringCargarBitacora & " AND Usuario IN (SELECT Usuario FROM Usuarios WHERE IDUsuario = @IDUsuario)", Conexion.StrConnection)
        ' If no user has this id, the subquery is empty and an empty table with the columns comes
        ' back.
        Adapter.SelectCommand.Parameters.AddWithValue("@IDUsuario", idusu)
        Adapter.Fill(tabla)

        Return tabla

    End Function


    Public Overridable Sub CargarBitacora()
        If (mId > 0) Then
            ' Appending AND requires StringCargarBitacora to end inside a WHERE clause; only the
            ' first row returned is used.
            Dim ds As DataSet = Conexion.ExecuteDataset(ABMBitacora.StringCargarBitacora & " AND IDBitacora = " & mId)
            If Not IsNothing(ds) AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                MostrarDatosBitacora(ds.Tables(0).Rows(0))
            Else
                Throw New ApplicationException("Fallo al cargar la Bitacora")
            End If
        Else
            Throw New ApplicationException("Se intentó cargar la Bitacora sin Id especificado")
        End If
    End Sub

    Public Overridable Sub MostrarDatosBitacora(ByVal pDr As DataRow)
        Try

            ' Assignments run in order, so a failure on a later column leaves earlier fields
            ' already overwritten.
            mId = CType(pDr.Item("IDBitacora"), Integer)
            mUsuario = CType(pDr.Item("Usuario"), String)
            ' Errors on DBNull or missing columns go to a message box and are then rethrown.
            mFecha = CType(pDr.Item("Fecha"), String)
            mObservacion = CType(pDr.Item("Observacion"), String)

        Catch ex As Exception
            MsgBox(ex.Message)
            Throw New ApplicationException("Fallo al cargar la Bitacora", ex)

        End Try


    End Sub

    Public Overridable Sub Guardar()

        ' A new id is drawn on every call, so saving the same object twice inserts two rows, such
        ' as 42 and 43.
        mId = ObtenerProximoId()


        Dim strSQL As String = "INSERT INTO Bitacora (IdBitacora, Usuario, Fecha, Observacion, IDEstado) VALUES (" & mId & ", '" & EscaparSQL(mUsuario) & "' , '" & EscaparSQL(mFecha) & "' , '" & EscaparSQL(mObservacion) & "' , '3' )"

        Try

            Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception

            Throw New ApplicationException("Fallo al insertar la Bitacora", ex)


        End Try

    End Sub


    Public Overridable Sub LimpiarBitacora()
        Try

            ' Deletes every log row with IDEstado '3', which is the value Guardar writes, not
            ' only this entry, so it needs no id (FormBitacora calls it on a new Bitacora).
            Conexion.ExecuteNonQuery("DELETE FROM Bitacora WHERE IDEstado = '3'")
        Catch ex As Exception
            Throw New ApplicationException("Fallo al limpiar la Bitacora", ex)
        End Try

    End Sub



    ''' <summary>
    ''' Reads the top id only while the shared counter is 0, then counts on in memory for all
    ''' instances. If ObtenerId returns 41, the calls give 42, 43 and 44; DBNull starts at 1.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer
        If (ProximoId = 0) Then
            Dim obj As Object = CapaAccesoDatos.ABMBitacora.ObtenerId("Bitacora")
            If obj Is DBNull.Value Then
                ProximoId = 0
            Else
                ProximoId = CType(obj, Integer)
            End If
        End If
        ProximoId += 1
        Return ProximoId
    End Function

    Private Shared Function EscaparSQL(ByVal valor As String) As String
        ' Doubles each single quote so the value stays one SQL literal: it's becomes it''s.
        Return Replace(valor, "'", "''")
    End Function

End Class
