Option Explicit On

Imports System.Data.SqlClient

Namespace ProveedorDeDatos
Public Class Conexion
#Region "Conexion"

    ''' <summary>
    ''' Shared initializers run in textual order, so this connection is created while StrConnection
    ''' is still Nothing; the methods that reuse mCon assign ConnectionString before Open, which
    ''' gives it the real value.
    ''' </summary>
    Public Shared mCon As SqlConnection = New SqlConnection(StrConnection)

#End Region

    ''' <summary>
    ''' Takes the SIGT entry from the application configuration when it exists; ?. yields Nothing
    ''' for a missing entry, and If then falls back to the built-in string.
    ''' </summary>
    Public Shared StrConnection As String = If(System.Configuration.ConfigurationManager.ConnectionStrings("SIGT")?.ConnectionString, "Data Source=sqlserver.example\SQLEXPRESS;" & _
     "User ID=Admin;" & _
     "Pwd=<password>")

    ' The OLE DB connection strings, with their users and passwords, are read from the program's
    ' settings (App.config: SIGTOleDb and BAS).
    Public Shared StrConnection2 As String = System.Configuration.ConfigurationManager.ConnectionStrings("SIGTOleDb")?.ConnectionString

    ''' <summary>
    ''' Like StrConnection2, this is Nothing when the BAS entry is missing, since it has no
    ''' fallback.
    ''' </summary>
    Public Shared ConexionBAS As String = System.Configuration.ConfigurationManager.ConnectionStrings("BAS")?.ConnectionString

#Region "Función ExecuteNonQuery"
    Public Shared Function ExecuteNonQuery(ByVal pCommandText As String) As Integer

        Try
            mCon = New SqlConnection(StrConnection)
            Dim cmd = New SqlCommand(pCommandText, mCon)
            mCon.Open()

            ExecuteNonQuery = cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message & "  METODO: ExecuteNonQuery, CLASE: ADOSQLServer")
            ' Every exception is shown in a message box and turned into 0, so callers cannot tell
            ' a failed command from one that changed no rows.
            ExecuteNonQuery = 0
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
#End Region

#Region "Función ExecuteDataset"
    Public Shared Function ExecuteDataset(ByVal pCommandText As String) As DataSet
        Dim ds = New DataSet

        Try
            mCon = New SqlConnection(StrConnection)
            Dim da = New SqlDataAdapter(pCommandText, mCon)
            mCon.Open()

            da.Fill(ds)
            ExecuteDataset = ds
        Catch ex As SqlException
            Dim s As String = ""
            For Each e As SqlError In ex.Errors
                ' Each server error is appended on its own line, so a batch that raises several
                ' errors lists all of them.
                s &= e.Message & vbCrLf
            Next
            MsgBox("Ocurrió un error en el acceso a la base de datos" & _
                   vbCrLf & "MENSAJE: " & ex.Message & _
                   vbCrLf & "ERRORES DEL SERVIDOR SQL: " & s)
            ' Both catch branches return Nothing rather than an empty DataSet, so callers must
            ' check for Nothing before reading Tables.
            ExecuteDataset = Nothing

        Catch ex As Exception
            MsgBox(ex.Message & "  METODO: ExecuteDataset, CLASE: ADOSQLServer")
            ExecuteDataset = Nothing
        Finally
            mCon.Close()
            mCon.Dispose()
        End Try

    End Function
#End Region

#Region "Funciones SELECT"
#Region "Busqueda_ClientesProyectos"
    ''' <summary>
    ''' Counts the AE_Descripcion rows whose AE equals the given value and returns True for any
    ''' count above 0; mCon is closed in both cases but disposed only on the True path.
    ''' </summary>
    Public Shared Function ComprobarAE(ByVal AE As String) As Boolean
        If mCon.State <> ConnectionState.Open Then
            mCon.ConnectionString = StrConnection
            mCon.Open()
        End If
        Dim sb = New System.Text.StringBuilder
        sb.Append("select COUNT(*) from AE_Descripcion ")
        sb.Append("WHERE AE = @Numero")
        Dim cmd = New SqlCommand(sb.ToString(), mCon)

        cmd.Parameters.Add("@Numero", SqlDbType.NVarChar, 50)

        cmd.Parameters("@Numero").Value = AE

        Dim nRegs As Integer = CInt(cmd.ExecuteScalar())
        mCon.Close()
        If nRegs = 0 Then Return False
        If Not (mCon Is Nothing) Then mCon.Dispose()
        Return True
    End Function

#End Region

#End Region
End Class
End Namespace
