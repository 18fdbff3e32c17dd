Imports CapaAccesoDatos

''' <summary>
''' Usuario built by id, by DataRow or empty; while mId is 0, Cargar and Eliminar throw
''' ApplicationException.
''' </summary>
Public Class Usuarios
    Inherits Persona

    Private mFamilia As String
    Protected Shared ProximoId As Integer
    Private mId As Integer = 0
    Public DatasetFamilia As New DataSet
    Public DatasetNomApell As New DataSet
    Public dataset As New DataSet
    Public Adapter As SqlClient.SqlDataAdapter

    Public Sub New(ByVal pId As Integer)
        'Carga un objeto Usuario a partir de un id que se pasa como parámetro
        mId = pId
        ' Loads right away, so an id of 0 or less, or an id with no row, makes the constructor
        ' itself throw.
        Me.Cargar()
    End Sub

    Public Sub New()
        'Constructor vacio

    End Sub

    Public Sub New(ByVal pDr As DataRow)
        'Carga un objeto Usuario a partir de un DataRow que se pasa por parámetro
        Me.Cargar(pDr)
    End Sub

    Public Property Familia() As String
        Get
            Return mFamilia
        End Get
        Set(ByVal value As String)
            mFamilia = value
        End Set
    End Property

    Public Overrides Sub Cargar()
        'Sólo carga un empleado mediante una clave (Id)
        If mId > 0 Then
            ' Only user name, password and id come from here; the base class loads the rest with
            ' the same id.
            Dim dsUsuarios As DataSet = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT Usuario, Clave, IDUsuario FROM Usuarios WHERE IDUsuario = " & mId)
            If Not IsNothing(dsUsuarios) AndAlso dsUsuarios.Tables.Count > 0 AndAlso dsUsuarios.Tables(0).Rows.Count > 0 Then
                Me.Cargar(dsUsuarios.Tables(0).Rows(0))
            Else
                Throw New ApplicationException("Fallo al cargar el empleado")
            End If
        Else
            Throw New ApplicationException("Se intentó cargar un empleado sin Id especificado")
        End If
    End Sub

    Public Function CargarFamilia() As DataSet
        Try
            Me.Adapter = New SqlClient.SqlDataAdapter("SELECT C.IDCargo, C.Descripcion FROM Usuarios as U, Cargo as C " & _
                                                  "WHERE U.IDCargo = C.IDCargo" & _
                                                  " AND U.Usuario LIKE @Usuario", ProveedorDeDatos.Conexion.StrConnection)
            ' Without a wildcard LIKE matches the whole name, unless the name itself holds % or _;
            ' Nothing is sent as an empty string. Only the first row is used.
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@Usuario", If(Me.mUsuario, ""))
            Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)

            ' Clear first so rows from an earlier call do not stay in the shared DataSet.
            DatasetFamilia.Clear()
            Adapter.Fill(DatasetFamilia, ABMusuarios.StringTablaUsuarios)

            If DatasetFamilia.Tables(ABMusuarios.StringTablaUsuarios).Rows.Count <> 0 Then
                Me.CargarFamilia(DatasetFamilia.Tables(0).Rows(0))
                Return DatasetFamilia
            End If
        Catch ex As Exception
        End Try
        ' Nothing is returned both when no row matches and when any exception is raised.
        Return Nothing
    End Function

    Public Function CargarNombreApellido() As DataSet
        Try
            Me.Adapter = New SqlClient.SqlDataAdapter("SELECT Nombre, Apellido, IDUsuario FROM Usuarios WHERE Usuario LIKE @Usuario", ProveedorDeDatos.Conexion.StrConnection)
            ' Without a wildcard LIKE matches the whole name, unless the name itself holds % or _;
            ' Nothing is sent as an empty string.
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@Usuario", If(Me.mUsuario, ""))
            Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)

            DatasetNomApell.Clear()
            Adapter.Fill(DatasetNomApell, ABMusuarios.StringTablaUsuarios)

            If DatasetNomApell.Tables(ABMusuarios.StringTablaUsuarios).Rows.Count <> 0 Then
                Me.CargarNombreApellido(DatasetNomApell.Tables(0).Rows(0))
                Return DatasetNomApell
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    Public Sub CargarFamilia(ByVal pDr As DataRow)
        'Carga la familia del Usuario partiendo de un DataRow
        'que se pasa por parámetro
        Try
            ' On error the message is shown in a box and mFamilia keeps its previous value.
            Me.mFamilia = pDr.Item("Descripcion")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Overrides Sub Cargar(ByVal pDr As DataRow)
        'Carga un objeto Usuario partiendo de un DataRow
        'que se pasa por parámetro
        Try
            ' Fields are set in order; if a column is missing or null, the ones after it keep
            ' their old values and the error is shown in a message box and raised again.
            mId = pDr.Item("IDusuario")
            mUsuario = pDr.Item("Usuario")
            Me.mClave = pDr.Item("Clave")
            MyBase.Cargar(CInt(pDr.Item("IDUsuario")))
        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub

    Public Sub CargarNombreApellido(ByVal pDr As DataRow)
        'Carga nombre y apellido del Usuario partiendo de un DataRow
        'que se pasa por parámetro
        Try
            ' Sets mIDUsuarios, not mId, so this call does not change which user Cargar or
            ' Eliminar work on.
            mIDUsuarios = pDr.Item("IDusuario")
            Me.mNombre = pDr.Item("Nombre")
            Me.mApellido = pDr.Item("apellido")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Overrides Sub Eliminar()
        'Elimina un objeto Usuario
        If mId > 0 Then
            Try
                ' DireccionUsuarios rows are deleted before the base delete; if the base delete
                ' then fails they stay deleted, and both failures raise the same
                ' ApplicationException.
                ProveedorDeDatos.Conexion.ExecuteNonQuery("DELETE FROM DireccionUsuarios WHERE IDUsuario = " & Me.mId)
                MyBase.Eliminar()
            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar la Clave", ex)
            End Try
        Else
            Throw New ApplicationException("Se intentó eliminar una Clave sin Id especificado")
        End If
    End Sub

    ''' <summary>
    ''' Shadows, so a call made through a Persona reference runs the base Listar. Each row also
    ''' triggers one base load through New Usuarios(dr).
    ''' </summary>
    Public Shadows Function Listar() As List(Of Usuarios)
        Dim lista As New List(Of Usuarios)
        Dim dtsUsuarios As DataSet = ProveedorDeDatos.Conexion.ExecuteDataset("SELECT Usuario, Clave, IDUsuario FROM Usuarios")
        For Each dr As DataRow In dtsUsuarios.Tables(0).Rows
            lista.Add(New Usuarios(dr))
        Next
        Return lista
    End Function

    Public Function VerificarExistenciaUsuario() As Boolean
        ' True only when the name exists; otherwise the Boolean default False is returned.
        If ABMusuarios.VerificarExistencia(mUsuario) Then
            Return True
        Else

        End If
    End Function
    Public Function MostrarUsuarios() As DataSet
        'Esta función es PROVISORIA. Podrían llevarse al loguin
        Me.Adapter = New SqlClient.SqlDataAdapter(ABMusuarios.StringSQLUsuarios, ProveedorDeDatos.Conexion.StrConnection)
        Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)
        ' Only this table is cleared before filling; TraerFamiliasdeUsuario fills this
        ' same DataSet under another table name.
        If dataset.Tables.Contains(ABMusuarios.StringTabla) Then
            dataset.Tables(ABMusuarios.StringTabla).Clear()
        End If
        Me.Adapter.Fill(dataset, ABMusuarios.StringTabla)
        Return dataset
    End Function

    Public Function TraerFamiliasdeUsuario() As DataSet
        Me.Adapter = New SqlClient.SqlDataAdapter(ABMFamiliaPatentes.StringSQLUsuariosFamilia, ProveedorDeDatos.Conexion.StrConnection)
        Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)
        Me.Adapter.Fill(dataset, ABMFamiliaPatentes.StringTabla)
        Return dataset
    End Function
End Class
