' A small stand-in for Microsoft SQL Server for this project's tests and runs, not the real server.
' This file picks the TDS type of each result column: from the declared type the schema gave the
' SQLite column (see TraductorSql.TipoSqlite), or, for expressions and for values that do not fit
' their declared type, from the values themselves.

Imports System.Globalization

Friend Enum ClaseTds
    Entero
    Bit
    Numerico
    Flotante
    FechaHora
    Texto
    Binario
End Enum

Friend Class Columna
    Public Nombre As String
    Public Clase As ClaseTds
    ''' <summary>Bytes of an integer (1, 2, 4, 8).</summary>
    Public Tamano As Integer = 4
    ''' <summary>Characters (text) or bytes (binary); -1 = max.</summary>
    Public Largo As Integer = -1
    Public Precision As Byte = 18
    Public Escala As Byte = 0
    ''' <summary>nchar(n): values are padded with blanks to n, as SQL Server does.</summary>
    Public Relleno As Integer = 0
    ''' <summary>Set by Ajustar: max types and long values go as PLP.</summary>
    Public Plp As Boolean
End Class

Friend Module Columnas

    ''' <summary>The column for a declared type, or Nothing when it says nothing (expressions).</summary>
    Public Function TipoDeDeclarado(declarado As String) As Columna
        If String.IsNullOrEmpty(declarado) Then Return Nothing
        Dim d = declarado.ToUpperInvariant()
        If d.StartsWith("SS_") Then d = d.Substring(3)
        Dim partes = d.Split(New Char() {"_"c, "("c, ")"c, ","c, " "c}, StringSplitOptions.RemoveEmptyEntries)
        If partes.Length = 0 Then Return Nothing
        Dim c As New Columna
        Dim numero = Function(i As Integer, omision As Integer) As Integer
                         Dim v As Integer
                         If partes.Length > i AndAlso Integer.TryParse(partes(i), v) Then Return v
                         Return omision
                     End Function
        Select Case partes(0)
            Case "INT", "INTEGER" : c.Clase = ClaseTds.Entero : c.Tamano = 4
            Case "BIGINT" : c.Clase = ClaseTds.Entero : c.Tamano = 8
            Case "SMALLINT" : c.Clase = ClaseTds.Entero : c.Tamano = 2
            Case "TINYINT" : c.Clase = ClaseTds.Entero : c.Tamano = 1
            Case "BIT" : c.Clase = ClaseTds.Bit
            Case "DECIMAL", "NUMERIC"
                c.Clase = ClaseTds.Numerico
                c.Precision = CByte(Math.Min(38, Math.Max(1, numero(1, 18))))
                c.Escala = CByte(Math.Min(c.Precision, numero(2, 0)))
            ' MONEY and SMALLMONEY both become decimal(19,4) here, while SQL Server returns them
            ' as money types of 8 and 4 bytes.
            Case "MONEY", "SMALLMONEY" : c.Clase = ClaseTds.Numerico : c.Precision = 19 : c.Escala = 4
            ' REAL is sent as an 8-byte float like FLOAT, while SQL Server sends a real column as
            ' a 4-byte float.
            Case "FLOAT", "REAL", "DOUBLE" : c.Clase = ClaseTds.Flotante
            ' DATE, DATETIME2 and SMALLDATETIME all go out as 8-byte datetime, while SQL Server
            ' returns each with its own type and precision.
            Case "DATETIME", "SMALLDATETIME", "DATE", "DATETIME2" : c.Clase = ClaseTds.FechaHora
            Case "NVARCHAR", "VARCHAR", "NTEXT", "TEXT"
                c.Clase = ClaseTds.Texto
                ' A VARCHAR or NVARCHAR without a length becomes max here, while SQL Server takes
                ' a length of 1 for such a declaration.
                c.Largo = If(partes(0).EndsWith("TEXT"), -1, numero(1, -1))
            Case "NCHAR", "CHAR"
                c.Clase = ClaseTds.Texto
                c.Largo = numero(1, 1)
                c.Relleno = c.Largo
            Case "VARBINARY", "BINARY", "IMAGE"
                c.Clase = ClaseTds.Binario
                ' BINARY(n) values are not padded with zero bytes up to n here, unlike SQL Server.
                c.Largo = If(partes(0) = "IMAGE", -1, numero(1, -1))
            Case Else
                Return Nothing
        End Select
        Return c
    End Function

    ''' <summary>A column for values with no declared type: integers int, reals float, else nvarchar.</summary>
    Public Function TipoDeValores(filas As List(Of Object()), i As Integer) As Columna
        Dim c As New Columna With {.Clase = ClaseTds.Texto, .Largo = -1}
        Dim enteros = 0, reales = 0, otros = 0, binarios = 0
        Dim grande = False
        For Each f In filas
            Dim v = f(i)
            If TypeOf v Is Long Then
                enteros += 1
                Dim l = CLng(v)
                If l < Integer.MinValue OrElse l > Integer.MaxValue Then grande = True
            ElseIf TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                enteros += 1
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then
                reales += 1
            ElseIf TypeOf v Is Byte() Then
                binarios += 1
            ElseIf v IsNot DBNull.Value AndAlso v IsNot Nothing Then
                otros += 1
            End If
        Next
        If otros = 0 AndAlso binarios = 0 AndAlso reales = 0 AndAlso enteros > 0 Then
            c.Clase = ClaseTds.Entero
            c.Tamano = If(grande, 8, 4)
        ElseIf otros = 0 AndAlso binarios = 0 AndAlso reales > 0 Then
            c.Clase = ClaseTds.Flotante
        ElseIf otros = 0 AndAlso enteros = 0 AndAlso reales = 0 AndAlso binarios > 0 Then
            c.Clase = ClaseTds.Binario
        End If
        Return c
    End Function

    ''' <summary>
    ''' Converts a stored value to the column's class; Nothing when it does not fit (then the
    ''' column falls back to TipoDeValores). DBNull stays DBNull.
    ''' </summary>
    Public Function Convertir(c As Columna, v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        Select Case c.Clase
            Case ClaseTds.Entero
                Dim l As Long
                If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                    l = Convert.ToInt64(v)
                ElseIf TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                    Dim d = Convert.ToDouble(v)
                    If d <> Math.Floor(d) OrElse Math.Abs(d) > 9.2E+18 Then Return Nothing
                    l = CLng(d)
                ElseIf TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s = "" Then
                        l = 0
                    ElseIf Not Long.TryParse(s, NumberStyles.Integer, inv, l) Then
                        Return Nothing
                    End If
                Else
                    Return Nothing
                End If
                Dim max = If(c.Tamano = 8, Long.MaxValue, If(c.Tamano = 4, Integer.MaxValue, If(c.Tamano = 2, Short.MaxValue, 255L)))
                Dim min = If(c.Tamano = 8, Long.MinValue, If(c.Tamano = 4, Integer.MinValue, If(c.Tamano = 2, Short.MinValue, 0L)))
                If l < min OrElse l > max Then Return Nothing
                Return l
            Case ClaseTds.Bit
                If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer Then Return Convert.ToDouble(v) <> 0
                If TypeOf v Is Boolean Then Return v
                Dim s = CStr(v).Trim()
                If s = "1" OrElse s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                If s = "0" OrElse s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                Return Nothing
            Case ClaseTds.Numerico
                Dim d As Decimal
                Try
                    If TypeOf v Is String Then
                        If Not Decimal.TryParse(CStr(v).Trim(), NumberStyles.Float, inv, d) Then Return Nothing
                    ElseIf TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Integer Then
                        d = Convert.ToDecimal(v)
                    Else
                        Return Nothing
                    End If
                    d = Math.Round(d, c.Escala, MidpointRounding.AwayFromZero)
                    Dim limite = CDec(Math.Pow(10, Math.Min(28, c.Precision - c.Escala)))
                    If Math.Abs(d) >= limite Then Return Nothing
                Catch ex As OverflowException
                    Return Nothing
                End Try
                Return d
            Case ClaseTds.Flotante
                If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Integer OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
                Dim d As Double
                If TypeOf v Is String AndAlso Double.TryParse(CStr(v).Trim(), NumberStyles.Float, inv, d) Then Return d
                Return Nothing
            Case ClaseTds.FechaHora
                If TypeOf v Is DateTime Then Return v
                Dim f As DateTime
                If TypeOf v Is String AndAlso DateTime.TryParseExact(CStr(v).Trim(), FormatosFecha, inv, DateTimeStyles.None, f) Then Return f
                Return Nothing
            Case ClaseTds.Texto
                Dim s As String
                If TypeOf v Is String Then
                    s = CStr(v)
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString("R", inv)
                ElseIf TypeOf v Is Byte() Then
                    Return Nothing
                Else
                    s = Convert.ToString(v, inv)
                End If
                If c.Relleno > 0 AndAlso s.Length < c.Relleno Then s = s.PadRight(c.Relleno)
                Return s
            Case ClaseTds.Binario
                If TypeOf v Is Byte() Then Return v
                Return Nothing
        End Select
        Return Nothing
    End Function

    Public ReadOnly FormatosFecha As String() = {
        "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.fff", "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss"}

    ''' <summary>How a DateTime parameter is stored: text SQLite sorts and compares well.</summary>
    Public Function TextoDeFecha(f As DateTime) As String
        Return f.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Settles the columns of a result set: converts every value, falls back to the values' own
    ''' type where they do not fit the declared one, and sets text/binary lengths and PLP.
    ''' </summary>
    Public Function Ajustar(nombres As List(Of String), declarados As List(Of String), filas As List(Of Object())) As List(Of Columna)
        Dim cols As New List(Of Columna)
        For i = 0 To nombres.Count - 1
            Dim c = TipoDeDeclarado(declarados(i))
            Dim convertidos(filas.Count - 1) As Object
            Dim ok = c IsNot Nothing
            If ok Then
                For r = 0 To filas.Count - 1
                    convertidos(r) = Convertir(c, filas(r)(i))
                    If convertidos(r) Is Nothing Then
                        ok = False
                        Exit For
                    End If
                Next
            End If
            ' SQL Server always reports a column's declared type. Here a column whose stored
            ' values do not all convert is reported with the type inferred from the values, and
            ' values that still do not fit go as text.
            If Not ok Then
                c = TipoDeValores(filas, i)
                For r = 0 To filas.Count - 1
                    convertidos(r) = Convertir(c, filas(r)(i))
                    If convertidos(r) Is Nothing Then convertidos(r) = Convert.ToString(filas(r)(i), CultureInfo.InvariantCulture)
                Next
            End If
            c.Nombre = nombres(i)
            ' Lengths: what fits is sent as nvarchar(n)/varbinary(n), the rest as PLP (max).
            If c.Clase = ClaseTds.Texto OrElse c.Clase = ClaseTds.Binario Then
                Dim mayor = 0
                For r = 0 To filas.Count - 1
                    Dim v = convertidos(r)
                    If TypeOf v Is String Then mayor = Math.Max(mayor, CStr(v).Length)
                    If TypeOf v Is Byte() Then mayor = Math.Max(mayor, CType(v, Byte()).Length)
                Next
                Dim tope = If(c.Clase = ClaseTds.Texto, 4000, 8000)
                If c.Largo < 0 OrElse c.Largo > tope Then
                    c.Plp = True
                ElseIf mayor > c.Largo Then
                    c.Largo = tope
                    c.Plp = mayor > tope
                End If
            End If
            For r = 0 To filas.Count - 1
                filas(r)(i) = convertidos(r)
            Next
            cols.Add(c)
        Next
        Return cols
    End Function

End Module
