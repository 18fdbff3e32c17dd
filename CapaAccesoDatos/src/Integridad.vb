Imports System.Text
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class Integridad
    Inherits CapaAccesoDatos.ProveedorDeDatos.Conexion


    Dim mConexion As Boolean

    Public Property Conexion As Boolean
        Get
            Return mConexion
        End Get
        Set(value As Boolean)
            mConexion = value
        End Set
    End Property

    ''' <summary>
    ''' Shared totals for the Usuarios table. CalcularUsuariosDV fills UsuariosDVH, and
    ''' GuardarUsuarioDV and CompararUsuarioDV read it afterwards. Because the field is Shared, the
    ''' value lasts across instances and calls, so those two methods see 0 unless CalcularUsuariosDV
    ''' ran first.
    ''' </summary>
    Shared UsuariosDVV As Integer = 0
    Shared UsuariosDVH As Integer = 0
    ''' <summary>
    ''' UsuariosSDVH receives the row count found by CompararUsuarioDV. The shown methods never
    ''' assign UsuariosDVV or UsuariosSDVV.
    ''' </summary>
    Shared UsuariosSDVV As Integer = 0
    Shared UsuariosSDVH As Integer = 0

    ''' <summary>
    ''' Reports whether any EQUIPOS row has a Modelo equal to equipo. It opens the shared mCon with
    ''' StrConnection only if it is not already open.
    ''' </summary>
    Public Shared Function ComprobarEquipo(ByVal equipo As String) As Boolean

        If Not mCon.State = ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If


        Dim sql As New StringBuilder
        sql.Append("select COUNT(*) from EQUIPOS ")
        sql.Append("WHERE Modelo = @equipo")

        Dim cmd As New SqlCommand(sql.ToString, mCon)
        ' The value is bound as an NVarChar(50) parameter rather than joined into the SQL text, so
        ' the model text is never parsed as SQL.
        cmd.Parameters.Add("@equipo", SqlDbType.NVarChar, 50)

        cmd.Parameters("@equipo").Value = equipo

        Dim count As Integer
        Try
            count = cmd.ExecuteScalar()
        Finally
            ' The Finally block closes the connection even when the query throws, so the exception
            ' reaches the caller with the connection already closed.
            mCon.Close()
        End Try

        ' A count of 0 gives False. Any match, for example two rows with that model giving a count
        ' of 2, disposes the connection as well and gives True.
        If count = 0 Then
            Return False
        Else
            If Not mCon Is Nothing Then
                mCon.Dispose()
            End If

            Return True
        End If

    End Function

    ''' <summary>
    ''' Does the same check as ComprobarEquipo against REPUESTOS.NroParte.
    ''' </summary>
    Public Shared Function ComprobarRepuesto(ByVal repuesto As String) As Boolean

        If Not mCon.State = ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim sql As New StringBuilder
        sql.Append("select COUNT(*) from REPUESTOS ")
        sql.Append("WHERE NroParte = @repuesto")

        Dim cmd As New SqlCommand(sql.ToString, mCon)
        cmd.Parameters.Add("@repuesto", SqlDbType.NVarChar, 50)

        cmd.Parameters("@repuesto").Value = repuesto

        Dim count As Integer
        Try
            count = cmd.ExecuteScalar()
        Finally
            mCon.Close()
        End Try

        If count = 0 Then
            Return False
        Else
            If Not mCon Is Nothing Then
                mCon.Dispose()
            End If

            Return True
        End If

    End Function

    ''' <summary>
    ''' Does the same check against CLIENTES.RazonSocial. The name must equal the stored value under
    ''' the column's collation.
    ''' </summary>
    Public Shared Function ComprobarCliente(ByVal cliente As String) As Boolean

        If Not mCon.State = ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim sql As New StringBuilder
        sql.Append("select COUNT(*) from CLIENTES ")
        sql.Append("WHERE RazonSocial = @cliente")

        Dim cmd As New SqlCommand(sql.ToString, mCon)
        cmd.Parameters.Add("@cliente", SqlDbType.NVarChar, 50)

        cmd.Parameters("@cliente").Value = cliente

        Dim count As Integer
        Try
            count = cmd.ExecuteScalar()
        Finally
            mCon.Close()
        End Try

        If count = 0 Then
            Return False
        Else
            If Not mCon Is Nothing Then
                mCon.Dispose()
            End If

            Return True
        End If

    End Function

    
    ''' <summary>
    ''' Any exception from setting the connection string or opening the connection becomes False. On
    ''' success the connection is left open for later calls.
    ''' </summary>
    Public Function ComprobarConexion() As Boolean
        Try


            If Not mCon.State = ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If
            Return True

        Catch
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Returns True when at least one USUARIOS row matches both the user name and the clave. Errors
    ''' close the connection and are rethrown with Throw, which keeps the original stack trace.
    ''' </summary>
    Public Function ComprobarUsuario(ByVal usuario As String, ByVal clave As String) As Boolean
        Try


            If Not mCon.State = ConnectionState.Open Then
                mCon.ConnectionString = StrConnection
                mCon.Open()
            End If


            Dim sql As New StringBuilder
            sql.Append("select COUNT(*) from USUARIOS ")
            sql.Append("WHERE Usuario = @usuario AND Clave = @Clave")


            Dim cmd As New SqlCommand(sql.ToString, mCon)
            cmd.Parameters.Add("@usuario", SqlDbType.NVarChar, 50)
            ' The clave is bound as NVarChar(40) and compared as given with the stored Clave
            ' column.
            cmd.Parameters.Add("@Clave", SqlDbType.NVarChar, 40)

            cmd.Parameters("@usuario").Value = usuario
            cmd.Parameters("@Clave").Value = clave

            Dim count As Integer = cmd.ExecuteScalar()

            mCon.Close()

            If count = 0 Then
                Return False
            Else
                If Not mCon Is Nothing Then
                    mCon.Dispose()
                End If

                Return True
            End If
        Catch ex As Exception
            mCon.Close()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Sums the DVH column of Usuarios into the shared UsuariosDVH and shows the total in a message
    ''' box. It then closes and disposes the connection and returns True. If the table is empty, SUM
    ''' yields NULL, which cannot convert to Integer, so the call throws.
    ''' </summary>
    Public Shared Function CalcularUsuariosDV() As Boolean

        If Not mCon.State = ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim sql As New StringBuilder
        sql.Append("SELECT SUM(DVH) FROM Usuarios")

        Dim cmd As New SqlCommand(sql.ToString, mCon)
        ' For example, three users with DVH values 10, 20 and 30 store 60.
        UsuariosDVH = cmd.ExecuteScalar()
        MsgBox(" Suma DVH de la tabla Usuarios= " & UsuariosDVH)
        mCon.Close()

        If Not mCon Is Nothing Then
            mCon.Dispose()
        End If

        Return True
    End Function


    Public Shared Function CalcularClientesDV() As Boolean

    End Function

    Public Shared Function CalcularRepuestosDV() As Boolean

    End Function

    Public Shared Function CalcularEquiposRepDV() As Boolean

    End Function

    Public Shared Function CalcularEquiposRetDV() As Boolean

    End Function

    ''' <summary>
    ''' Writes the current UsuariosDVH into SDVH of the DigitosVerificadores row whose Tablas is
    ''' 'Usuarios'. The affected-row count in cant is not checked, so True is returned even if no
    ''' row matched.
    ''' </summary>
    Public Shared Function GuardarUsuarioDV() As Boolean

        If Not mCon.State = ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim sql As New StringBuilder
        sql.Append("UPDATE DigitosVerificadores SET SDVH=@UsuariosDVH WHERE Tablas='Usuarios'")

        Dim cmd As SqlCommand
        cmd = New SqlCommand(sql.ToString, mCon)

        cmd.Parameters.Add("@UsuariosDVH", SqlDbType.Int, 10)
        cmd.Parameters("@UsuariosDVH").Value = UsuariosDVH
        Dim cant As Integer = cmd.ExecuteNonQuery()

        mCon.Close()
        If Not mCon Is Nothing Then
            mCon.Dispose()
        End If

        Return True
    End Function

    ''' <summary>
    ''' Counts DigitosVerificadores rows for Usuarios whose stored SDVH equals the current
    ''' UsuariosDVH. For example, a stored 60 and a computed 60 give 1 and True, while a computed 65
    ''' gives 0 and False.
    ''' </summary>
    Public Shared Function CompararUsuarioDV() As Boolean
        If Not mCon.State = ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If

        Dim sql As New StringBuilder
        sql.Append("select COUNT(*) from DigitosVerificadores ")
        sql.Append("WHERE Tablas='Usuarios' AND SDVH = @UsuariosDVH")


        Dim cmd As New SqlCommand(sql.ToString, mCon)
        cmd.Parameters.Add("@UsuariosDVH", SqlDbType.Int, 10)

        cmd.Parameters("@UsuariosDVH").Value = UsuariosDVH

        UsuariosSDVH = cmd.ExecuteScalar()

        mCon.Close()

        If UsuariosSDVH = 0 Then
            ' Assigning to the function name sets its return value, which the final Return
            ' statement passes back.
            CompararUsuarioDV = False
        Else
            CompararUsuarioDV = True
        End If

        If Not mCon Is Nothing Then
            mCon.Dispose()
        End If

        Return CompararUsuarioDV
    End Function

End Class
