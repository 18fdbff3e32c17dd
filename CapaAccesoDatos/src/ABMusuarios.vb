Imports System.Data.SqlClient
''' <summary>
''' Adds, edits and soft-deletes user records, checks whether a user name exists, and reads the
''' highest ID stored in the user, address, contact and phone tables, all through the shared mCon
''' connection inherited from Conexion. The insert, update, state-change and existence-check methods
''' open mCon only when it is not already open, run one parameterised command, and close it again.
''' The first three also show a confirmation box when at least one row changed. The ObtenerId
''' methods instead assign a fresh SqlConnection to that same shared field and dispose it at the
''' end, so whoever uses mCon next finds it closed.
''' </summary>
Public Class ABMusuarios
    Inherits ProveedorDeDatos.Conexion

#Region "Variables"
    Public Shared IDUsuario As Integer

    ''' <summary>
    ''' Joins Usuarios to DireccionUsuarios on IDUsuario and keeps only users whose IDEstado is '3';
    ''' IDUsuario comes last, at column index 10 after the ten name and address columns.
    ''' </summary>
    Public Shared StringSQLUsuarios As String = "SELECT U.Usuario, U.Nombre, U.Apellido, U.Email, D.Calle, D.Nro, D.Dpto, D.Piso, D.Localidad, D.Provincia, U.IDUsuario " & _
    "FROM Usuarios as U, DireccionUsuarios as D " & _
    "WHERE U.IDEstado='3' AND D.IDUsuario=U.IDUsuario"

    Public Shared StringTabla As String = "Usuarios, DireccionUsuarios, TelefonosUsuarios"

    Public Shared StringTablaUsuarios As String = "Usuarios, Cargo"

#End Region

#Region "Funciones"
    ''' <summary>
    ''' Opens the shared connection with StrConnection only when it is not already open and returns
    ''' True in both cases; a failure in Open surfaces as an exception, never as False.
    ''' </summary>
    Public Shared Function ConexionBase() As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
            Return True
        End If
        Return True
    End Function

    Public Shared Function VerificarExistencia(ByVal Usuario As String) As Boolean
        ' Verifica si ya se encuentra registrado el usuario en la tabla: USUARIOS
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If
        Dim sb = New System.Text.StringBuilder
        sb.Append("select COUNT(*) from USUARIOS ")
        sb.Append("WHERE Usuario = @usuario")
        Dim cmd = New SqlCommand(sb.ToString(), mCon)

        cmd.Parameters.Add("@usuario", SqlDbType.NVarChar, 50)

        cmd.Parameters("@usuario").Value = Usuario

        Dim nRegs As Integer
        ' Closing in Finally means mCon is closed even when the query throws, while the exception
        ' itself still reaches the caller.
        Try
            nRegs = CInt(cmd.ExecuteScalar())
        Finally
            mCon.Close()
        End Try
        ' A count of 0 returns False at once and skips the Dispose below; any higher count, for
        ' example 2 rows with the same name, disposes mCon and returns True.
        If nRegs = 0 Then Return False
        If Not (mCon Is Nothing) Then mCon.Dispose()
        Return True
    End Function


    ''' <summary>
    ''' Inserts one user with Estado fixed to '1' and Familia fixed to 'No Asignada', storing each
    ''' Nothing argument as an empty string through If(x, ""). The result is True when the insert
    ''' reports at least one row, and the confirmation box is shown only in that case.
    ''' </summary>
    Public Shared Function Guardar(ByVal Nombre As String, ByVal Apellido As String, ByVal Cargo As String, ByVal Idioma As String, ByVal Usuario As String, ByVal Clave As String, ByVal familia As String) As Boolean

        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If
        Dim cmd = New SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "INSERT INTO Usuarios (Nombre, Apellido, Cargo, Estado, Idioma, Usuario, Clave, Familia) VALUES (@Nombre, @Apellido, @Cargo, '1', @Idioma, @Usuario, @Clave, 'No Asignada')"
        cmd.Parameters.AddWithValue("@Nombre", If(Nombre, ""))
        cmd.Parameters.AddWithValue("@Apellido", If(Apellido, ""))
        cmd.Parameters.AddWithValue("@Cargo", If(Cargo, ""))
        cmd.Parameters.AddWithValue("@Idioma", If(Idioma, ""))
        cmd.Parameters.AddWithValue("@Usuario", If(Usuario, ""))
        cmd.Parameters.AddWithValue("@Clave", If(Clave, ""))
        cmd.Connection = mCon
        Guardar = cmd.ExecuteNonQuery() > 0
        If Guardar Then
            MessageBox.Show("El Usuario ha sido agregado con exito en la base de datos", "Informacion del Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        mCon.Close()
    End Function

    ''' <summary>
    ''' Overwrites the six editable columns of the row whose Id_Usuario equals IdUsuario, again
    ''' turning Nothing into empty strings; when no row matches, ExecuteNonQuery returns 0, so the
    ''' result is False and no message appears.
    ''' </summary>
    Public Shared Function Modificar(ByVal Nombre As String, ByVal Apellido As String, ByVal Cargo As String, ByVal Idioma As String, ByVal Usuario As String, ByVal Clave As String, ByVal IdUsuario As Integer) As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim cmd = New SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE Usuarios  SET Nombre = @Nombre, Apellido = @Apellido, Cargo = @Cargo, Idioma = @Idioma, Usuario = @Usuario, Clave = @Clave WHERE Id_Usuario = @IdUsuario"
        cmd.Parameters.AddWithValue("@Nombre", If(Nombre, ""))
        cmd.Parameters.AddWithValue("@Apellido", If(Apellido, ""))
        cmd.Parameters.AddWithValue("@Cargo", If(Cargo, ""))
        cmd.Parameters.AddWithValue("@Idioma", If(Idioma, ""))
        cmd.Parameters.AddWithValue("@Usuario", If(Usuario, ""))
        cmd.Parameters.AddWithValue("@Clave", If(Clave, ""))
        cmd.Parameters.AddWithValue("@IdUsuario", IdUsuario)
        cmd.Connection = mCon
        Modificar = cmd.ExecuteNonQuery() > 0
        If Modificar Then
            MessageBox.Show("Las Modificaciones al Usuario han sido realizadas con exito en la base de datos", "Informacion del Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        mCon.Close()
    End Function

    ''' <summary>
    ''' The row is not removed: the given Estado is written into it, so the record stays and only
    ''' its state changes; True means at least one row matched IdUsuario.
    ''' </summary>
    Public Shared Function Eliminar(ByVal Estado As String, ByVal IdUsuario As Integer) As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim cmd = New SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE Usuarios  SET Estado = @Estado WHERE Id_Usuario = @IdUsuario"
        cmd.Parameters.AddWithValue("@Estado", If(Estado, ""))
        cmd.Parameters.AddWithValue("@IdUsuario", IdUsuario)
        cmd.Connection = mCon
        Eliminar = cmd.ExecuteNonQuery() > 0
        If Eliminar Then
            MessageBox.Show("El Usuario seleccionado ha sido eliminado del Sistema", "Informacion del Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        mCon.Close()
    End Function

    ''' <summary>
    ''' Returns the largest IDDireccion in the table whose name is appended to the FROM clause. MAX
    ''' over an empty table yields NULL, which arrives as DBNull and is mapped to 0; for example,
    ''' IDs 4 and 9 give 9, and no rows give 0.
    ''' </summary>
    Public Shared Function ObtenerIdDireccionUsuarios(ByVal pTabla As String) As Integer
        Try
            ' This replaces the shared mCon, and the Finally block disposes it, so methods that
            ' later reuse mCon see it closed.
            mCon = New SqlConnection(StrConnection)
            Dim cmdID = New SqlCommand("SELECT MAX(IDDireccion) FROM " & pTabla, mCon)
            mCon.Open()
            Dim objectID As Object
            objectID = cmdID.ExecuteScalar()
            If objectID Is DBNull.Value Then
                objectID = 0
            End If
            ObtenerIdDireccionUsuarios = CInt(objectID)

        Catch ex As Exception
            ' The error is shown to the user and then rethrown, so the caller still gets the
            ' exception and no ID is returned.
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Same steps as ObtenerIdDireccionUsuarios over IDContacto: 0 for an empty table, otherwise
    ''' the maximum.
    ''' </summary>
    Public Shared Function ObtenerIdContactoCliente(ByVal pTabla As String) As Integer
        Try
            mCon = New SqlConnection(StrConnection)
            Dim cmdID = New SqlCommand("SELECT MAX(IDContacto) FROM " & pTabla, mCon)
            mCon.Open()
            Dim objectID As Object
            objectID = cmdID.ExecuteScalar()
            If objectID Is DBNull.Value Then
                objectID = 0
            End If
            ObtenerIdContactoCliente = CInt(objectID)

        Catch ex As Exception
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Same steps over IDUsuario: 0 for an empty table, otherwise the maximum.
    ''' </summary>
    Public Shared Function ObtenerIdUsuarios(ByVal pTabla As String) As Integer
        Try
            mCon = New SqlConnection(StrConnection)
            Dim cmdID = New SqlCommand("SELECT MAX(IDUsuario) FROM " & pTabla, mCon)
            mCon.Open()
            Dim objectID As Object
            objectID = cmdID.ExecuteScalar()
            If objectID Is DBNull.Value Then
                objectID = 0
            End If
            ObtenerIdUsuarios = CInt(objectID)

        Catch ex As Exception
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Same steps over IDTelefono: 0 for an empty table, otherwise the maximum.
    ''' </summary>
    Public Shared Function ObtenerIdTelefonos(ByVal pTabla As String) As Integer
        Try
            mCon = New SqlConnection(StrConnection)
            Dim cmdID = New SqlCommand("SELECT MAX(IDTelefono) FROM " & pTabla, mCon)
            mCon.Open()
            Dim objectID As Object
            objectID = cmdID.ExecuteScalar()
            If objectID Is DBNull.Value Then
                objectID = 0
            End If
            ObtenerIdTelefonos = CInt(objectID)

        Catch ex As Exception
            MsgBox(ex.Message & "  METODO: ObtenerId, CLASE: ADOSQLServer")
            Throw
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
#End Region
End Class
