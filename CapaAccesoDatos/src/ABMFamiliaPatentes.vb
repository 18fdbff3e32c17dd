' Reads and updates which family each user belongs to, and keeps the query text for users,
' families and permission columns. Each method works on the shared connection mCon, opening it
' when it is not open rather than creating a new one, and closes or disposes it before returning.
' MostarFamiliaUsuarioLogueado stores its result in FamiliaUsuarioLogueado so other code can read
' the logged-in user's family later.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Windows.Forms
Imports CapaAccesoDatos.ProveedorDeDatos

Public Class ABMFamiliaPatentes
    Inherits Conexion

    'Para ver cada usuario con cual familia esta logueado
    Public Shared FamiliaUsuarioLogueado As String
    ''' <summary>
    ''' This is an inner join on Estado, restricted to users whose Estado is 1.
    ''' </summary>
    Public Shared StringSQLUsuariosFamilia As String = "SELECT Usuario, Descripcion, Nombre, Apellido, Cargo, Familia, Patente, Id_Usuario FROM Usuarios, Estados WHERE Usuarios.Estado=Estados.Estado and Usuarios.Estado=1"
    Public Shared StringTabla As String = "Usuarios, Estados"

    Public Shared StringSQLFamilias As String = "SELECT TipoFamilia FROM Familia, Estados WHERE Familia.Estado=Estados.Estado"
    Public Shared StringTablaFamilia As String = "Familia, Estados"


    Public Shared StringSQLPatentes As String = "SELECT AdministrarClientes, AdministrarReparaciones,AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora FROM Patente, Estados WHERE Patente.Estado=Estados.Estado"
    Public Shared StringTablaPatentes As String = "Patente, Estados"

#Region "Metodos de Usuario"
    ''' <summary>
    ''' Returns True once the connection is open, whether this call opened it or it already was.
    ''' </summary>
    Public Shared Function ConexionBase() As Boolean

        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
            ConexionBase = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Counts users with this exact login name through a parameter. It returns False for a count of
    ''' 0 and True for any other count.
    ''' </summary>
    Public Shared Function VerificarExistencia(ByVal Usuario As String) As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If
        Try
        Dim sql As New StringBuilder
        sql.Append("select COUNT(*) from USUARIOS ")
        sql.Append("WHERE Usuario = @usuario")

        Dim cmd As New SqlCommand(sql.ToString(), mCon)
        cmd.Parameters.Add("@usuario", SqlDbType.NVarChar, 50)

        cmd.Parameters("@usuario").Value = Usuario
        Dim query As Integer = cmd.ExecuteScalar()
        ' The connection is closed here and again in Finally, but it is disposed only on the True
        ' path.
        mCon.Close()
        If query = 0 Then
            Return False
        End If
        If mCon IsNot Nothing Then
            mCon.Dispose()

        End If
        Return True
        Finally
            mCon.Close()
        End Try
    End Function

    ''' <summary>
    ''' Sets Usuarios.Familia for the user with this Id_Usuario. It returns False when no row
    ''' matched, because the return value is then never set.
    ''' </summary>
    Public Shared Function AsignarFamilia(ByVal Familia As String, ByVal IdUsuario As Integer) As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If
        Try

        Dim SqlComandoEdicion As New SqlCommand
        SqlComandoEdicion.CommandType = CommandType.Text
        SqlComandoEdicion.CommandText = "UPDATE Usuarios  SET Familia=@familia WHERE Id_Usuario =@idusuario"
        ' A Nothing family is written as NULL, which clears the user's family.
        SqlComandoEdicion.Parameters.AddWithValue("@familia", If(Familia, CObj(DBNull.Value)))
        SqlComandoEdicion.Parameters.AddWithValue("@idusuario", IdUsuario)
        SqlComandoEdicion.Connection = mCon


        ' The message appears only when a row matched IdUsuario, and only then does the function
        ' return True.
        If SqlComandoEdicion.ExecuteNonQuery > 0 Then
            AsignarFamilia = True

            MessageBox.Show("Las asignacion de la Familia se ha realizado con exito.", "Informacion del Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Finally
            mCon.Close()
        End Try

    End Function
#End Region

#Region "Metodos de Familia"

    ''' <summary>
    ''' The familia argument is never read: the query result overwrites it, and because it is ByVal
    ''' the caller's variable stays unchanged.
    ''' </summary>
    Public Shared Function MostarFamiliaUsuarioLogueado(ByVal usuario As String, ByVal familia As String) As String

        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If


        Dim sql As New StringBuilder
        sql.Append("select F.TipoFamilia from Familia as F, Usuarios as U, Claves as C  ")
        ' Goes from the login name in Claves to the user, then to the family type. If several rows
        ' match, ExecuteScalar takes the first.
        sql.Append("WHERE C.Usuario =@usuario AND C.IDUsuario=U.IDUsuario AND U.IDFamilia=F.IDFamilia")

        Dim cmd As New SqlCommand(sql.ToString(), mCon)
        cmd.Parameters.Add("@usuario", SqlDbType.NVarChar, 50)

        cmd.Parameters("@usuario").Value = usuario
        ' When no row matches or the value is NULL, Convert.ToString yields an empty string, which
        ' is then stored and returned.
        familia = Convert.ToString(cmd.ExecuteScalar())
        FamiliaUsuarioLogueado = familia

        If mCon IsNot Nothing Then
            mCon.Dispose()
        End If
        Return (familia)
    End Function


#End Region


End Class
