' A small stand-in for Microsoft SQL Server for this project's tests and runs, not the real server.
' This file keeps each database in one SQLite file (<dataDir>/<db>.sqlite) through Mono.Data.Sqlite:
' one shared connection per database, guarded by a lock; the SIGT file is created from the schema
' script when it does not exist; BACKUP copies the file and RESTORE puts a copy back.

Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Text compare as SQL Server's default collation does: case-insensitive, and blanks at the end
''' do not count ('TODOS' = 'TODOS     ').
''' </summary>
<SqliteFunction(Name:="SQLSRV", FuncType:=FunctionType.Collation)>
Public Class IntercalacionSqlServer
    Inherits SqliteFunction

    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Dim a = If(param1, "").TrimEnd(" "c)
        Dim b = If(param2, "").TrimEnd(" "c)
        Dim r = CultureInfo.InvariantCulture.CompareInfo.Compare(a, b, CompareOptions.IgnoreCase)
        If r = 0 Then r = String.Compare(a, b, StringComparison.OrdinalIgnoreCase)
        Return r
    End Function
End Class

''' <summary>What one statement gave: a result set (Columnas/Filas) or a row count.</summary>
Friend Class Resultado
    Public Columnas As List(Of Columna)
    Public Filas As List(Of Object())
    ''' <summary>Rows changed by INSERT/UPDATE/DELETE; -1 = no count (DONE without DONE_COUNT).</summary>
    Public Afectadas As Long = -1
    Public Comando As Integer
End Class

''' <summary>An error SQL Server would report: it reaches the client as an ERROR token.</summary>
Public Class ErrorSql
    Inherits Exception
    Public ReadOnly Numero As Integer

    Public Sub New(numero As Integer, mensaje As String)
        MyBase.New(mensaje)
        Me.Numero = numero
    End Sub
End Class

Friend Class BaseSqlite
    Public ReadOnly Nombre As String
    Public ReadOnly Ruta As String
    Public ReadOnly Candado As New Object
    Private conexion As SqliteConnection

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(IntercalacionSqlServer))
    End Sub

    Public Sub New(nombre As String, ruta As String, script As String)
        Me.Nombre = nombre
        Me.Ruta = ruta
        Dim nueva = Not File.Exists(ruta)
        Abrir()
        If nueva AndAlso script IsNot Nothing Then
            Try
                CrearDesdeScript(script)
            Catch
                Cerrar()
                File.Delete(ruta)
                Throw
            End Try
        End If
    End Sub

    Private Sub Abrir()
        conexion = New SqliteConnection("Data Source=" & Ruta & ";Version=3")
        conexion.Open()
    End Sub

    Public Sub Cerrar()
        If conexion IsNot Nothing Then
            conexion.Close()
            conexion.Dispose()
            conexion = Nothing
        End If
    End Sub

    Private Sub CrearDesdeScript(script As String)
        EjecutarSqlite("BEGIN")
        For Each lote In TraductorSql.LotesDeScript(script)
            For Each s In TraductorSql.Dividir(lote)
                Try
                    Ejecutar(s, Nothing)
                Catch ex As ErrorSql
                    Throw New ErrorSql(ex.Numero, "Script de esquema: " & ex.Message & " en: " & s.Texto())
                End Try
            Next
        Next
        EjecutarSqlite("COMMIT")
    End Sub

    Private Sub EjecutarSqlite(sql As String)
        Using cmd As New SqliteCommand(sql, conexion)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs one statement (the caller holds Candado). SET, USE, CREATE DATABASE, ALTER TABLE ...
    ''' CONSTRAINT are accepted and ignored; BACKUP/RESTORE are left to the server (they name a
    ''' database); the rest goes to SQLite.
    ''' </summary>
    Public Function Ejecutar(s As Sentencia, parametros As Dictionary(Of String, Object)) As Resultado
        Dim primera = s.Primera
        Select Case primera
            Case "SET", "USE", "PRINT"
                Return New Resultado
            Case "CREATE"
                If s.Segunda() = "DATABASE" Then Return New Resultado
                If s.Segunda() = "TABLE" Then Return Consultar(TraductorSql.TraducirCreateTable(s), s, parametros)
            Case "ALTER"
                If s.Tokens.Any(Function(t) t.Es("CONSTRAINT")) Then Return New Resultado
        End Select
        Return Consultar(s.Texto(), s, parametros)
    End Function

    Private Function Consultar(sql As String, s As Sentencia, parametros As Dictionary(Of String, Object)) As Resultado
        Dim r As New Resultado
        Try
            Using cmd As New SqliteCommand(sql, conexion)
                Dim puestos As New HashSet(Of String)(StringComparer.Ordinal)
                For Each t In s.Tokens
                    If t.Tipo <> TipoToken.Variable OrElse t.Texto.StartsWith("@@") OrElse Not puestos.Add(t.Texto) Then Continue For
                    Dim valor As Object = Nothing
                    If parametros Is Nothing OrElse Not parametros.TryGetValue(t.Texto, valor) Then
                        Throw New ErrorSql(137, "Must declare the scalar variable """ & t.Texto & """.")
                    End If
                    cmd.Parameters.Add(New SqliteParameter(t.Texto, valor))
                Next
                Dim lector = cmd.ExecuteReader()
                Try
                    If lector.FieldCount > 0 Then
                        Dim nombres As New List(Of String)
                        Dim declarados As New List(Of String)
                        For i = 0 To lector.FieldCount - 1
                            declarados.Add(lector.GetDataTypeName(i))
                            nombres.Add(NombreDeColumna(lector.GetName(i), declarados(i)))
                        Next
                        r.Filas = New List(Of Object())
                        While lector.Read()
                            Dim fila(lector.FieldCount - 1) As Object
                            For i = 0 To lector.FieldCount - 1
                                fila(i) = lector.GetValue(i)
                            Next
                            r.Filas.Add(fila)
                        End While
                        r.Columnas = Columnas.Ajustar(nombres, declarados, r.Filas)
                        r.Comando = CmdSelect
                    End If
                Finally
                    lector.Close()
                End Try
                Select Case s.Primera
                    Case "INSERT" : r.Comando = CmdInsert
                    Case "UPDATE" : r.Comando = CmdUpdate
                    Case "DELETE" : r.Comando = CmdDelete
                End Select
                If r.Columnas Is Nothing AndAlso r.Comando <> 0 Then r.Afectadas = lector.RecordsAffected
            End Using
        Catch ex As SqliteException
            Throw New ErrorSql(50000, MensajeSqlite(ex))
        End Try
        Return r
    End Function

    ''' <summary>SQL Server gives an expression with no alias no name (COUNT(*) comes back unnamed).</summary>
    Private Shared Function NombreDeColumna(nombre As String, declarado As String) As String
        If Not String.IsNullOrEmpty(declarado) Then Return nombre
        If nombre Is Nothing OrElse nombre = "" Then Return ""
        If Not (Char.IsLetter(nombre(0)) OrElse nombre(0) = "_"c) Then Return ""
        For Each c In nombre
            If Not (Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse c = "@"c) Then Return ""
        Next
        Return nombre
    End Function

    Private Shared Function MensajeSqlite(ex As SqliteException) As String
        Dim lineas = ex.Message.Replace(vbCr, "").Split(ControlChars.Lf).Where(Function(l) l.Trim() <> "").ToArray()
        If lineas.Length = 0 Then Return "SQLite error"
        Return lineas(lineas.Length - 1).Trim()
    End Function

    ''' <summary>BACKUP DATABASE: a copy of the file (the caller holds Candado).</summary>
    Public Sub CopiarA(destino As String)
        Dim carpeta = Path.GetDirectoryName(Path.GetFullPath(destino))
        If Not Directory.Exists(carpeta) Then
            Throw New ErrorSql(3201, "Cannot open backup device '" & destino & "'. Operating system error 3(The system cannot find the path specified.).")
        End If
        File.Copy(Ruta, destino, True)
    End Sub

    ''' <summary>RESTORE DATABASE ... WITH REPLACE: the file is replaced by the copy (the caller holds Candado).</summary>
    Public Sub RestaurarDesde(origen As String)
        If Not File.Exists(origen) Then
            Throw New ErrorSql(3201, "Cannot open backup device '" & origen & "'. Operating system error 2(The system cannot find the file specified.).")
        End If
        Cerrar()
        Try
            File.Copy(origen, Ruta, True)
        Finally
            Abrir()
        End Try
    End Sub
End Class
