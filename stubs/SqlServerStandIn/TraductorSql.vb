' A small stand-in for Microsoft SQL Server for this project's tests and runs, not the real server.
' This file turns the T-SQL the program sends into SQLite statements: it splits a batch into
' statements, drops comments and "dbo.", turns [names] into "names" and N'...' into '...', and
' rewrites CREATE TABLE with SQL Server types into SQLite columns (see TipoSqlite).

Imports System.Text

Friend Enum TipoToken
    Espacio
    Cadena
    Palabra
    Delimitado
    Variable
    Numero
    Simbolo
End Enum

Friend Class Token
    Public Tipo As TipoToken
    ''' <summary>Text as SQLite gets it.</summary>
    Public Texto As String
    ''' <summary>Name of a word or delimited identifier, content of a string, name of a variable.</summary>
    Public Valor As String

    Public Sub New(tipo As TipoToken, texto As String, valor As String)
        Me.Tipo = tipo
        Me.Texto = texto
        Me.Valor = valor
    End Sub

    ''' <summary>True for a bare word equal to one of the keywords (any case).</summary>
    Public Function Es(ParamArray palabras() As String) As Boolean
        If Tipo <> TipoToken.Palabra Then Return False
        For Each p In palabras
            If String.Equals(Valor, p, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    ''' <summary>True for a word or delimited identifier with this name.</summary>
    Public Function EsNombre(nombre As String) As Boolean
        Return (Tipo = TipoToken.Palabra OrElse Tipo = TipoToken.Delimitado) AndAlso
            String.Equals(Valor, nombre, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Overrides Function ToString() As String
        Return Texto
    End Function
End Class

''' <summary>One statement of a batch: its tokens without blanks and its SQLite text.</summary>
Friend Class Sentencia
    Public Tokens As New List(Of Token)

    Public ReadOnly Property Primera As String
        Get
            If Tokens.Count = 0 OrElse Tokens(0).Tipo <> TipoToken.Palabra Then Return ""
            Return Tokens(0).Valor.ToUpperInvariant()
        End Get
    End Property

    Public Function Segunda() As String
        If Tokens.Count < 2 OrElse Tokens(1).Tipo <> TipoToken.Palabra Then Return ""
        Return Tokens(1).Valor.ToUpperInvariant()
    End Function

    Public Function Texto() As String
        Return Unir(Tokens)
    End Function

    Friend Shared Function Unir(tokens As IEnumerable(Of Token)) As String
        Dim sb As New StringBuilder
        Dim anterior As Token = Nothing
        For Each t In tokens
            If anterior IsNot Nothing AndAlso NecesitaEspacio(anterior, t) Then sb.Append(" "c)
            sb.Append(t.Texto)
            anterior = t
        Next
        Return sb.ToString()
    End Function

    Private Shared Function NecesitaEspacio(a As Token, b As Token) As Boolean
        If a.Texto = "." OrElse b.Texto = "." OrElse b.Texto = "," OrElse b.Texto = ")" OrElse a.Texto = "(" Then Return False
        Return True
    End Function
End Class

Friend Module TraductorSql

    Public Const NombreIntercalacion As String = "SQLSRV"

    ''' <summary>Splits a script into batches at lines that hold only GO.</summary>
    Public Function LotesDeScript(script As String) As List(Of String)
        Dim lotes As New List(Of String)
        Dim actual As New StringBuilder
        ' Only a line holding GO alone splits the script, so "GO 2" or a GO followed by a comment
        ' stays inside the batch, whereas sqlcmd takes GO with a count as a separator that runs
        ' the batch that many times.
        For Each linea In script.Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
            If linea.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                lotes.Add(actual.ToString())
                actual.Clear()
            Else
                actual.Append(linea).Append(vbLf)
            End If
        Next
        lotes.Add(actual.ToString())
        Return lotes
    End Function

    Public Function Tokenizar(sql As String) As List(Of Token)
        Dim lista As New List(Of Token)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim inicio = i
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i))
                    i += 1
                End While
                lista.Add(New Token(TipoToken.Espacio, " ", ""))
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ControlChars.Lf
                    i += 1
                End While
                lista.Add(New Token(TipoToken.Espacio, " ", ""))
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim fin = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(fin < 0, n, fin + 2)
                lista.Add(New Token(TipoToken.Espacio, " ", ""))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c)
                            i += 2
                        Else
                            i += 1
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i))
                        i += 1
                    End If
                End While
                Dim valor = sb.ToString()
                lista.Add(New Token(TipoToken.Cadena, "'" & valor.Replace("'", "''") & "'", valor))
            ElseIf c = "["c OrElse c = """"c Then
                Dim cierre = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = cierre Then
                        If i + 1 < n AndAlso sql(i + 1) = cierre Then
                            sb.Append(cierre)
                            i += 2
                        Else
                            i += 1
                            Exit While
                        End If
                    Else
                        sb.Append(sql(i))
                        i += 1
                    End If
                End While
                lista.Add(Delimitado(sb.ToString()))
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso (EsLetra(sql(i)) OrElse Char.IsDigit(sql(i)) OrElse sql(i) = "@"c)
                    i += 1
                End While
                Dim texto = sql.Substring(inicio, i - inicio)
                lista.Add(New Token(TipoToken.Variable, texto, texto))
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                i += 2
                While i < n AndAlso Uri.IsHexDigit(sql(i))
                    i += 1
                End While
                Dim hex = sql.Substring(inicio + 2, i - inicio - 2)
                If hex.Length Mod 2 = 1 Then hex = "0" & hex
                lista.Add(New Token(TipoToken.Numero, "X'" & hex & "'", hex))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (sql(i) = "+"c OrElse sql(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                Dim texto = sql.Substring(inicio, i - inicio)
                lista.Add(New Token(TipoToken.Numero, texto, texto))
            ElseIf EsLetra(c) Then
                While i < n AndAlso (EsLetra(sql(i)) OrElse Char.IsDigit(sql(i)) OrElse sql(i) = "$"c OrElse sql(i) = "@"c)
                    i += 1
                End While
                Dim texto = sql.Substring(inicio, i - inicio)
                lista.Add(New Token(TipoToken.Palabra, texto, texto))
            Else
                i += 1
                ' Only <>, <=, >= and != join into one symbol, so SQL Server's !< and !> operators
                ' and compound assignments such as += come out as two symbols.
                If i < n AndAlso ((c = "<"c AndAlso (sql(i) = ">"c OrElse sql(i) = "="c)) OrElse
                                  ((c = ">"c OrElse c = "!"c) AndAlso sql(i) = "="c)) Then i += 1
                Dim texto = sql.Substring(inicio, i - inicio)
                lista.Add(New Token(TipoToken.Simbolo, texto, texto))
            End If
        End While
        Return lista
    End Function

    Private Function EsLetra(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c
    End Function

    Private Function Delimitado(nombre As String) As Token
        Return New Token(TipoToken.Delimitado, """" & nombre.Replace("""", """""") & """", nombre)
    End Function

    ''' <summary>
    ''' Splits a batch into statements: at ';' and, as SQL Server allows, where a new statement
    ''' starts without one (INSERT, UPDATE, DELETE, CREATE, ... at the outer level). Blanks and
    ''' comments are dropped and "dbo." (also "db.dbo.") is removed.
    ''' </summary>
    Public Function Dividir(sql As String) As List(Of Sentencia)
        Dim tokens = Tokenizar(sql).Where(Function(t) t.Tipo <> TipoToken.Espacio).ToList()
        tokens = QuitarDbo(tokens)
        Dim sentencias As New List(Of Sentencia)
        Dim actual As New Sentencia
        Dim nivel = 0
        Dim setVisto = False
        For Each t In tokens
            If t.Texto = "(" Then nivel += 1
            If t.Texto = ")" Then nivel -= 1
            If t.Texto = ";" AndAlso nivel <= 0 Then
                If actual.Tokens.Count > 0 Then sentencias.Add(actual)
                actual = New Sentencia
                setVisto = False
                nivel = 0
                Continue For
            End If
            If nivel = 0 AndAlso actual.Tokens.Count > 0 AndAlso EmpiezaSentencia(t, actual, setVisto) Then
                sentencias.Add(actual)
                actual = New Sentencia
                setVisto = False
            End If
            If t.Es("SET") Then setVisto = True
            actual.Tokens.Add(t)
        Next
        If actual.Tokens.Count > 0 Then sentencias.Add(actual)
        Return sentencias
    End Function

    Private Function EmpiezaSentencia(t As Token, actual As Sentencia, setVisto As Boolean) As Boolean
        Dim anterior = actual.Tokens(actual.Tokens.Count - 1)
        If anterior.Texto = "." Then Return False
        Dim primera = actual.Primera
        ' DECLARE, IF, BEGIN, EXEC and other keywords not in these lists never start a new
        ' statement without a ';', while SQL Server parses each of them as its own statement.
        If t.Es("INSERT", "CREATE", "DROP", "ALTER", "USE", "BACKUP", "RESTORE") Then Return True
        If t.Es("UPDATE", "DELETE") Then Return Not anterior.Es("ON")
        If t.Es("SET") Then Return Not (primera = "UPDATE" AndAlso Not setVisto)
        If t.Es("SELECT") Then
            Return primera <> "INSERT" AndAlso primera <> "CREATE" AndAlso
                Not anterior.Es("UNION", "ALL", "EXCEPT", "INTERSECT")
        End If
        Return False
    End Function

    Private Function QuitarDbo(tokens As List(Of Token)) As List(Of Token)
        Dim salida As New List(Of Token)
        Dim i = 0
        While i < tokens.Count
            ' Every dbo. is dropped, together with a database name before it, so OtraBase.dbo.T
            ' names T in the current database, where SQL Server would look in the named database;
            ' other schema names stay in the text.
            If tokens(i).EsNombre("dbo") AndAlso i + 1 < tokens.Count AndAlso tokens(i + 1).Texto = "." Then
                ' "SIGT.dbo.Tabla": the database name before it goes too.
                If salida.Count >= 2 AndAlso salida(salida.Count - 1).Texto = "." AndAlso
                   (salida(salida.Count - 2).Tipo = TipoToken.Palabra OrElse salida(salida.Count - 2).Tipo = TipoToken.Delimitado) Then
                    salida.RemoveRange(salida.Count - 2, 2)
                End If
                i += 2
                Continue While
            End If
            salida.Add(tokens(i))
            i += 1
        End While
        Return salida
    End Function

    ''' <summary>
    ''' CREATE TABLE with SQL Server types to SQLite: each type becomes a declared type that keeps
    ''' SQLite's affinity and tells the stand-in the SQL Server type (TipoSqlite); text columns
    ''' compare with the SQLSRV collation; IDENTITY becomes INTEGER PRIMARY KEY AUTOINCREMENT;
    ''' CLUSTERED, WITH (...), ON [PRIMARY], TEXTIMAGE_ON and SQL Server collations are dropped.
    ''' </summary>
    Public Function TraducirCreateTable(s As Sentencia) As String
        Dim t = s.Tokens
        Dim abre = t.FindIndex(Function(x) x.Texto = "(")
        If abre < 0 Then Return s.Texto()
        Dim cierra = abre
        Dim nivel = 0
        For k = abre To t.Count - 1
            If t(k).Texto = "(" Then nivel += 1
            If t(k).Texto = ")" Then
                nivel -= 1
                If nivel = 0 Then
                    cierra = k
                    Exit For
                End If
            End If
        Next
        ' Elements of the body, split at commas of the outer level.
        Dim elementos As New List(Of List(Of Token))
        Dim actual As New List(Of Token)
        nivel = 0
        For k = abre + 1 To cierra - 1
            If t(k).Texto = "(" Then nivel += 1
            If t(k).Texto = ")" Then nivel -= 1
            If t(k).Texto = "," AndAlso nivel = 0 Then
                elementos.Add(actual)
                actual = New List(Of Token)
            Else
                actual.Add(t(k))
            End If
        Next
        If actual.Count > 0 Then elementos.Add(actual)

        Dim identidad As String = Nothing
        For Each e In elementos
            If e.Any(Function(x) x.Es("IDENTITY")) Then identidad = e(0).Valor
        Next

        Dim partes As New List(Of String)
        For Each e In elementos
            e = Limpiar(e)
            If e.Count = 0 Then Continue For
            If e(0).Es("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                Dim pk = e.FindIndex(Function(x) x.Es("PRIMARY"))
                If identidad IsNot Nothing AndAlso pk >= 0 Then
                    Dim columnas = e.Skip(pk).Where(Function(x) x.Tipo = TipoToken.Palabra OrElse x.Tipo = TipoToken.Delimitado).
                        Where(Function(x) Not x.Es("PRIMARY", "KEY", "ASC", "DESC")).ToList()
                    If columnas.Count = 1 AndAlso columnas(0).EsNombre(identidad) Then Continue For
                    ' The identity column becomes the key; another key stays unique.
                    e(pk) = New Token(TipoToken.Palabra, "UNIQUE", "UNIQUE")
                    e.RemoveAt(pk + 1)
                End If
                partes.Add(Sentencia.Unir(e))
            Else
                partes.Add(TraducirColumna(e))
            End If
        Next
        Return "CREATE TABLE " & Sentencia.Unir(t.Skip(2).Take(abre - 2)) & " (" & String.Join(", ", partes) & ")"
    End Function

    ''' <summary>Drops what only SQL Server needs from a piece of DDL.</summary>
    Private Function Limpiar(e As List(Of Token)) As List(Of Token)
        Dim salida As New List(Of Token)
        Dim k = 0
        While k < e.Count
            Dim x = e(k)
            If x.Es("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL") Then
                k += 1
            ElseIf x.Es("NOT") AndAlso k + 2 < e.Count AndAlso e(k + 1).Es("FOR") AndAlso e(k + 2).Es("REPLICATION") Then
                k += 3
            ElseIf x.Es("ON", "TEXTIMAGE_ON") AndAlso k + 1 < e.Count AndAlso e(k + 1).EsNombre("PRIMARY") Then
                k += 2
            ElseIf x.Es("COLLATE") Then
                k += 2
            ElseIf x.Es("WITH") AndAlso k + 1 < e.Count AndAlso e(k + 1).Texto = "(" Then
                k = FinDeParentesis(e, k + 1) + 1
            Else
                salida.Add(x)
                k += 1
            End If
        End While
        Return salida
    End Function

    Private Function FinDeParentesis(e As List(Of Token), abre As Integer) As Integer
        Dim nivel = 0
        For k = abre To e.Count - 1
            If e(k).Texto = "(" Then nivel += 1
            If e(k).Texto = ")" Then
                nivel -= 1
                If nivel = 0 Then Return k
            End If
        Next
        Return e.Count - 1
    End Function

    Private Function TraducirColumna(e As List(Of Token)) As String
        Dim nombre = e(0)
        Dim k = 1
        Dim tipo = ""
        Dim args As New List(Of String)
        If k < e.Count AndAlso (e(k).Tipo = TipoToken.Palabra OrElse e(k).Tipo = TipoToken.Delimitado) AndAlso
           Not e(k).Es("NULL", "NOT", "IDENTITY", "PRIMARY", "DEFAULT", "CONSTRAINT", "UNIQUE") Then
            tipo = e(k).Valor
            k += 1
            If k < e.Count AndAlso e(k).Texto = "(" Then
                Dim fin = FinDeParentesis(e, k)
                For j = k + 1 To fin - 1
                    If e(j).Texto <> "," Then args.Add(e(j).Valor)
                Next
                k = fin + 1
            End If
        End If
        Dim resto As New List(Of Token)
        Dim esIdentidad = False
        While k < e.Count
            If e(k).Es("IDENTITY") Then
                esIdentidad = True
                ' The seed and increment of IDENTITY(seed, increment) are skipped, so keys come
                ' from SQLite's AUTOINCREMENT, which starts at 1 and steps by 1, whereas SQL
                ' Server honors both values.
                If k + 1 < e.Count AndAlso e(k + 1).Texto = "(" Then k = FinDeParentesis(e, k + 1)
            Else
                resto.Add(e(k))
            End If
            k += 1
        End While
        Dim declarado As String
        If esIdentidad Then
            declarado = "INTEGER PRIMARY KEY AUTOINCREMENT"
            Dim pk = resto.FindIndex(Function(x) x.Es("PRIMARY"))
            If pk >= 0 Then resto.RemoveRange(pk, Math.Min(2, resto.Count - pk))
        Else
            declarado = TipoSqlite(tipo, args)
            If declarado.Contains("CHAR") Then declarado &= " COLLATE " & NombreIntercalacion
        End If
        Dim texto = nombre.Texto & " " & declarado
        If resto.Count > 0 Then texto &= " " & Sentencia.Unir(resto)
        Return texto
    End Function

    ''' <summary>
    ''' SQLite declared type for a SQL Server type: "SS_" and the type with its sizes, e.g.
    ''' SS_NVARCHAR_50, SS_DECIMAL_18_2, SS_VARBINARY_MAX_BLOB. The names keep SQLite's affinity
    ''' (INT, CHAR, FLOA, BLOB inside; the rest numeric) and are not names Mono.Data.Sqlite
    ''' converts by, so values come back as stored; Columnas.TipoDeDeclarado reads them back.
    ''' </summary>
    Public Function TipoSqlite(tipo As String, args As List(Of String)) As String
        Dim t = tipo.ToUpperInvariant()
        Dim tam = If(args.Count > 0, args(0).ToUpperInvariant(), "")
        Select Case t
            Case "INT", "INTEGER" : Return "SS_INT"
            Case "BIGINT", "SMALLINT", "TINYINT", "BIT", "MONEY", "SMALLMONEY" : Return "SS_" & t
            Case "DECIMAL", "NUMERIC"
                Return "SS_DECIMAL_" & If(args.Count > 0, args(0), "18") & "_" & If(args.Count > 1, args(1), "0")
            ' REAL and FLOAT share one declared type here, though SQL Server stores REAL in 4
            ' bytes and FLOAT in up to 8.
            Case "FLOAT", "REAL" : Return "SS_FLOAT"
            ' DATE, SMALLDATETIME and DATETIME2 all map to one declared type here, whereas SQL
            ' Server gives each its own range and precision.
            Case "DATETIME", "SMALLDATETIME", "DATE", "DATETIME2" : Return "SS_DATETIME"
            Case "NVARCHAR", "VARCHAR" : Return "SS_NVARCHAR_" & If(tam = "", "1", tam)
            Case "NCHAR", "CHAR" : Return "SS_NCHAR_" & If(tam = "", "1", tam)
            Case "NTEXT", "TEXT", "XML" : Return "SS_NVARCHAR_MAX"
            Case "UNIQUEIDENTIFIER" : Return "SS_NVARCHAR_36"
            Case "VARBINARY", "BINARY" : Return "SS_VARBINARY_" & If(tam = "", "1", tam) & "_BLOB"
            Case "IMAGE" : Return "SS_VARBINARY_MAX_BLOB"
            Case "" : Return ""
            Case Else : Return "SS_" & t
        End Select
    End Function

End Module
