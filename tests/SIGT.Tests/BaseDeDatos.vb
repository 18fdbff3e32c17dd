' Shared fixture: once per test run, the SQL Server stand-in (stubs/SqlServerStandIn) is started in
' this process on a free port with a fresh data folder and the schema script that ships with the
' program, and the program's connection string is pointed at it.

Imports System.Data.SqlClient
Imports System.IO
Imports SqlServerStandIn
Imports Xunit

<CollectionDefinition("BaseDeDatos")>
Public Class ColeccionBaseDeDatos
    Implements ICollectionFixture(Of BaseDeDatos)
End Class

Public Class BaseDeDatos
    Implements IDisposable

    Public ReadOnly Servidor As TdsServer
    Public ReadOnly Carpeta As String

    Public Sub New()
        Carpeta = Path.Combine(Path.GetTempPath(), "sigt-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim esquema = Path.Combine(RaizDelRepositorio(), "009_SistemadeGestionTecnica", "src", "Base", "SIGT.sql")
        Servidor = New TdsServer(0, Carpeta, esquema)
        Servidor.Start()
        CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection =
            "Data Source=127.0.0.1," & Servidor.Port & ";Initial Catalog=SIGT;User ID=sigt;Password=sigt"
    End Sub

    ''' <summary>The folder above the test assembly that holds 009_SistemadeGestionTecnica.</summary>
    Public Shared Function RaizDelRepositorio() As String
        Dim d As New DirectoryInfo(Path.GetDirectoryName(New Uri(GetType(BaseDeDatos).Assembly.CodeBase).LocalPath))
        While d IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(d.FullName, "009_SistemadeGestionTecnica"))
            d = d.Parent
        End While
        Return d.FullName
    End Function

    ''' <summary>Runs SQL for a test's own setup; unlike Conexion.ExecuteNonQuery it throws on error.</summary>
    Public Shared Function Ejecutar(sql As String) As Integer
        Using con As New SqlConnection(CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
            con.Open()
            Return New SqlCommand(sql, con).ExecuteNonQuery()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Servidor.Stop()
        Try
            Directory.Delete(Carpeta, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
