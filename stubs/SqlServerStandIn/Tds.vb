' A small stand-in for Microsoft SQL Server for this project's tests and runs, not the real server.
' This file holds the TDS packets and tokens it reads and writes ([MS-TDS]): packet headers,
' the reply tokens (ENVCHANGE, LOGINACK, COLMETADATA, ROW, DONE, ERROR, RETURNSTATUS) and the
' typed values of RPC parameters.

Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Friend Module TiposTds
    Public Const PaqueteLote As Byte = 1
    Public Const PaqueteRpc As Byte = 3
    Public Const PaqueteRespuesta As Byte = 4
    Public Const PaqueteAtencion As Byte = 6
    Public Const PaqueteTransaccion As Byte = 14
    Public Const PaqueteLogin7 As Byte = 16
    Public Const PaquetePrelogin As Byte = 18

    Public Const DoneFinal As UShort = 0
    Public Const DoneMas As UShort = 1
    Public Const DoneError As UShort = 2
    Public Const DoneCuenta As UShort = &H10
    Public Const DoneAtencion As UShort = &H20

    Public Const CmdSelect As UShort = &HC1
    Public Const CmdInsert As UShort = &HC3
    Public Const CmdDelete As UShort = &HC4
    Public Const CmdUpdate As UShort = &HC5

    ''' <summary>SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52 (code page 1252).</summary>
    Public ReadOnly IntercalacionTds As Byte() = {&H9, &H4, &HD0, &H0, &H34}
End Module

''' <summary>Reads whole client messages and writes replies split into packets.</summary>
Friend Class CanalTds
    Private ReadOnly flujo As Stream
    Public TamanoPaquete As Integer = 4096
    Private numeroPaquete As Byte = 1

    Public Sub New(flujo As Stream)
        Me.flujo = flujo
    End Sub

    ''' <summary>Reads one message (all packets up to end-of-message); Nothing when the client left.</summary>
    Public Function LeerMensaje(ByRef tipo As Byte) As Byte()
        Dim datos As New MemoryStream
        Dim cabecera(7) As Byte
        Do
            If Not LeerExacto(cabecera, 8) Then Return Nothing
            tipo = cabecera(0)
            Dim largo = (CInt(cabecera(2)) << 8) Or cabecera(3)
            Dim cuerpo(largo - 9) As Byte
            If largo > 8 AndAlso Not LeerExacto(cuerpo, largo - 8) Then Return Nothing
            datos.Write(cuerpo, 0, largo - 8)
            If (cabecera(1) And 1) = 1 Then Exit Do
        Loop
        Return datos.ToArray()
    End Function

    Private Function LeerExacto(buf As Byte(), n As Integer) As Boolean
        Dim leidos = 0
        While leidos < n
            Dim r = flujo.Read(buf, leidos, n - leidos)
            If r <= 0 Then Return False
            leidos += r
        End While
        Return True
    End Function

    Public Sub Enviar(datos As Byte())
        Dim carga = TamanoPaquete - 8
        Dim pos = 0
        Do
            Dim n = Math.Min(carga, datos.Length - pos)
            Dim ultimo = pos + n >= datos.Length
            Dim paquete(n + 7) As Byte
            paquete(0) = PaqueteRespuesta
            paquete(1) = If(ultimo, CByte(1), CByte(0))
            paquete(2) = CByte((n + 8) >> 8)
            paquete(3) = CByte((n + 8) And &HFF)
            paquete(4) = 0
            ' Every reply header carries the same fixed SPID bytes, while SQL Server sends each
            ' session's own SPID.
            paquete(5) = &H34
            paquete(6) = numeroPaquete
            numeroPaquete = CByte((numeroPaquete + 1) And &HFF)
            Buffer.BlockCopy(datos, pos, paquete, 8, n)
            flujo.Write(paquete, 0, paquete.Length)
            pos += n
            If ultimo Then Exit Do
        Loop
        flujo.Flush()
    End Sub
End Class

''' <summary>Builds a reply: a stream of tokens, little-endian.</summary>
Friend Class Respuesta
    Public ReadOnly Datos As New MemoryStream
    Private ReadOnly w As New BinaryWriter(Datos, Encoding.Unicode)

    Public Function ToArray() As Byte()
        w.Flush()
        Return Datos.ToArray()
    End Function

    Public Sub Byte1(b As Integer)
        w.Write(CByte(b And &HFF))
    End Sub

    Public Sub UShort2(v As Integer)
        w.Write(CUShort(v And &HFFFF))
    End Sub

    Public Sub Int4(v As Integer)
        w.Write(v)
    End Sub

    Public Sub Bytes(b As Byte())
        w.Write(b)
    End Sub

    Public Shared Function Ucs2(s As String) As Byte()
        Return Encoding.Unicode.GetBytes(If(s, ""))
    End Function

    ''' <summary>B_VARCHAR: length in characters (1 byte) and UCS-2.</summary>
    Public Sub BVarchar(s As String)
        s = If(s, "")
        If s.Length > 255 Then s = s.Substring(0, 255)
        Byte1(s.Length)
        Bytes(Ucs2(s))
    End Sub

    ''' <summary>A token with a 2-byte length before its body.</summary>
    Private Sub ConLargo(token As Integer, cuerpo As Respuesta)
        Dim b = cuerpo.ToArray()
        Byte1(token)
        UShort2(b.Length)
        Bytes(b)
    End Sub

    Public Sub CambioEntorno(tipo As Integer, nuevo As String, viejo As String)
        Dim c As New Respuesta
        c.Byte1(tipo)
        c.BVarchar(nuevo)
        c.BVarchar(viejo)
        ConLargo(&HE3, c)
    End Sub

    Public Sub CambioIntercalacion()
        Dim c As New Respuesta
        c.Byte1(7)
        c.Byte1(IntercalacionTds.Length)
        c.Bytes(IntercalacionTds)
        c.Byte1(0)
        ConLargo(&HE3, c)
    End Sub

    Public Sub LoginAck()
        Dim c As New Respuesta
        c.Byte1(1)
        c.Bytes(New Byte() {&H74, 0, 0, 4})
        ' The program name in the login acknowledgement is this stub's own, not the one SQL Server
        ' reports.
        c.BVarchar("SqlServerStandIn")
        c.Bytes(New Byte() {11, 0, &H8, &H34})
        ConLargo(&HAD, c)
    End Sub

    Public Sub Done(token As Integer, estado As Integer, comando As Integer, filas As Long)
        Byte1(token)
        UShort2(estado)
        UShort2(comando)
        w.Write(filas)
    End Sub

    Public Sub ErrorSql(numero As Integer, mensaje As String)
        Dim c As New Respuesta
        c.Int4(numero)
        c.Byte1(1)
        c.Byte1(16)
        c.UShort2(mensaje.Length)
        c.Bytes(Ucs2(mensaje))
        c.BVarchar("SqlServerStandIn")
        c.BVarchar("")
        c.Int4(1)
        ConLargo(&HAA, c)
    End Sub

    Public Sub EstadoRetorno(valor As Integer)
        Byte1(&H79)
        Int4(valor)
    End Sub

    Public Sub Metadatos(cols As List(Of Columna))
        Byte1(&H81)
        UShort2(cols.Count)
        For Each c In cols
            Int4(0)
            ' Every column is flagged nullable, while SQL Server clears that flag for NOT NULL
            ' columns.
            UShort2(1)
            Select Case c.Clase
                Case ClaseTds.Entero
                    Byte1(&H26) : Byte1(c.Tamano)
                Case ClaseTds.Bit
                    Byte1(&H68) : Byte1(1)
                Case ClaseTds.Numerico
                    ' The decimal length is always 17 bytes here. SQL Server picks 5, 9, 13 or 17
                    ' bytes from the precision, both in metadata and in each row.
                    Byte1(&H6A) : Byte1(17) : Byte1(c.Precision) : Byte1(c.Escala)
                Case ClaseTds.Flotante
                    Byte1(&H6D) : Byte1(8)
                Case ClaseTds.FechaHora
                    Byte1(&H6F) : Byte1(8)
                Case ClaseTds.Texto
                    ' Every text column, including varchar and char, is sent as nvarchar in UCS-2,
                    ' and binary(n) as varbinary. SQL Server keeps each column's own type.
                    Byte1(&HE7)
                    UShort2(If(c.Plp, &HFFFF, c.Largo * 2))
                    Bytes(IntercalacionTds)
                Case ClaseTds.Binario
                    Byte1(&HA5)
                    UShort2(If(c.Plp, &HFFFF, c.Largo))
            End Select
            BVarchar(c.Nombre)
        Next
    End Sub

    Public Sub Fila(cols As List(Of Columna), valores As Object())
        Byte1(&HD1)
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            Dim v = valores(i)
            Dim nulo = v Is Nothing OrElse v Is DBNull.Value
            Select Case c.Clase
                Case ClaseTds.Entero
                    If nulo Then
                        Byte1(0)
                    Else
                        Byte1(c.Tamano)
                        Dim l = CLng(v)
                        Select Case c.Tamano
                            Case 1 : Byte1(CInt(l))
                            Case 2 : w.Write(CShort(l))
                            Case 4 : w.Write(CInt(l))
                            Case Else : w.Write(l)
                        End Select
                    End If
                Case ClaseTds.Bit
                    If nulo Then
                        Byte1(0)
                    Else
                        Byte1(1) : Byte1(If(CBool(v), 1, 0))
                    End If
                Case ClaseTds.Numerico
                    If nulo Then
                        Byte1(0)
                    Else
                        Dim d = CDec(v)
                        Dim entero = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Escala)))
                        Dim bits = Decimal.GetBits(entero)
                        Byte1(17)
                        Byte1(If(d < 0, 0, 1))
                        Int4(bits(0)) : Int4(bits(1)) : Int4(bits(2)) : Int4(0)
                    End If
                Case ClaseTds.Flotante
                    If nulo Then
                        Byte1(0)
                    Else
                        Byte1(8) : w.Write(CDbl(v))
                    End If
                Case ClaseTds.FechaHora
                    If nulo Then
                        Byte1(0)
                    Else
                        Dim f = CDate(v)
                        Dim dias = CInt((f.Date - New DateTime(1900, 1, 1)).TotalDays)
                        Dim tics = CLng(Math.Round(f.TimeOfDay.TotalMilliseconds * 0.3))
                        If tics >= 300L * 86400 Then
                            dias += 1
                            tics = 0
                        End If
                        Byte1(8) : Int4(dias) : w.Write(CUInt(tics))
                    End If
                Case ClaseTds.Texto, ClaseTds.Binario
                    Dim b As Byte() = Nothing
                    If Not nulo Then b = If(TypeOf v Is Byte(), CType(v, Byte()), Ucs2(CStr(v)))
                    If c.Plp Then
                        If b Is Nothing Then
                            w.Write(ULong.MaxValue)
                        Else
                            w.Write(CULng(b.Length))
                            If b.Length > 0 Then
                                Int4(b.Length)
                                Bytes(b)
                            End If
                            Int4(0)
                        End If
                    ElseIf b Is Nothing Then
                        UShort2(&HFFFF)
                    Else
                        UShort2(b.Length)
                        Bytes(b)
                    End If
            End Select
        Next
    End Sub
End Class

''' <summary>Reads a client message: little-endian numbers, UCS-2 text and typed values.</summary>
Friend Class Lector
    Private ReadOnly b As Byte()
    Public Pos As Integer

    Public Sub New(datos As Byte(), Optional inicio As Integer = 0)
        b = datos
        Pos = inicio
    End Sub

    Public ReadOnly Property Quedan As Integer
        Get
            Return b.Length - Pos
        End Get
    End Property

    Public Function Mirar() As Byte
        Return b(Pos)
    End Function

    Public Function Byte1() As Byte
        Pos += 1
        Return b(Pos - 1)
    End Function

    Public Function UShort2() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function

    Public Function Int4() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function

    Public Function UInt4() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(b, Pos - 4)
    End Function

    Public Function Int8() As Long
        Pos += 8
        Return BitConverter.ToInt64(b, Pos - 8)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Ucs2(caracteres As Integer) As String
        Dim s = Encoding.Unicode.GetString(b, Pos, caracteres * 2)
        Pos += caracteres * 2
        Return s
    End Function

    Public Function BVarchar() As String
        Return Ucs2(Byte1())
    End Function

    ''' <summary>Skips ALL_HEADERS (its first 4 bytes give its whole length).</summary>
    Public Sub SaltarEncabezados()
        If Quedan >= 4 Then
            Dim largo = BitConverter.ToInt32(b, Pos)
            If largo >= 4 AndAlso largo <= Quedan Then Pos += largo
        End If
    End Sub

    ''' <summary>PLP chunks up to the terminator; Nothing for PLP NULL.</summary>
    Private Function Plp() As Byte()
        Dim total = CULng(Int8())
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = Int4()
            If n = 0 Then Exit Do
            ms.Write(b, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>
    ''' One RPC parameter's TYPE_INFO and value ([MS-TDS] 2.2.5): as Long, Double, String, Byte(),
    ''' Decimal or DateTime-as-text for SQLite; DBNull for NULL.
    ''' </summary>
    Public Function ValorTipado() As Object
        Dim tipo = Byte1()
        Select Case tipo
            Case &H1F : Return DBNull.Value                                    ' NULL
            Case &H30 : Return CLng(Byte1())                                   ' TINYINT
            Case &H32 : Return CLng(Byte1())                                   ' BIT
            Case &H34 : Pos += 2 : Return CLng(BitConverter.ToInt16(b, Pos - 2)) ' SMALLINT
            Case &H38 : Return CLng(Int4())                                    ' INT
            Case &H7F : Return Int8()                                          ' BIGINT
            Case &H3B : Pos += 4 : Return CDbl(BitConverter.ToSingle(b, Pos - 4)) ' REAL
            Case &H3E : Pos += 8 : Return BitConverter.ToDouble(b, Pos - 8)    ' FLOAT
            Case &H3C : Return Dinero(8)                                       ' MONEY
            Case &H7A : Return Dinero(4)                                       ' SMALLMONEY
            Case &H3D : Return FechaHora(8)                                    ' DATETIME
            Case &H3A : Return FechaHora(4)                                    ' SMALLDATETIME
            Case &H26, &H68, &H6D, &H6E, &H6F                                  ' INTN BITN FLTN MONEYN DATETIMN
                Byte1()
                Dim largo = Byte1()
                If largo = 0 Then Return DBNull.Value
                Select Case tipo
                    Case &H26
                        Select Case largo
                            Case 1 : Return CLng(Byte1())
                            Case 2 : Pos += 2 : Return CLng(BitConverter.ToInt16(b, Pos - 2))
                            Case 4 : Return CLng(Int4())
                            Case Else : Return Int8()
                        End Select
                    Case &H68 : Return CLng(If(Byte1() <> 0, 1, 0))
                    Case &H6D
                        If largo = 4 Then Pos += 4 : Return CDbl(BitConverter.ToSingle(b, Pos - 4))
                        Pos += 8 : Return BitConverter.ToDouble(b, Pos - 8)
                    Case &H6E : Return Dinero(largo)
                    Case Else : Return FechaHora(largo)
                End Select
            Case &H6A, &H6C, &H37, &H3F                                        ' DECIMALN NUMERICN
                Byte1()
                Byte1()
                Dim escala = Byte1()
                Dim largo = Byte1()
                If largo = 0 Then Return DBNull.Value
                Dim positivo = Byte1() = 1
                Dim partes(3) As Integer
                For k = 0 To (largo - 1) \ 4 - 1
                    partes(k) = Int4()
                Next
                Dim d As New Decimal(partes(0), partes(1), partes(2), Not positivo, escala)
                ' Decimal and numeric parameters reach SQLite as Double here, as money does
                ' through Dinero. Digits beyond a Double's precision are lost, unlike in SQL
                ' Server.
                Return CDbl(d)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD                            ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim maximo = UShort2()
                Dim texto = tipo = &HE7 OrElse tipo = &HEF OrElse tipo = &HA7 OrElse tipo = &HAF
                If texto Then Bytes(5)
                Dim datos As Byte()
                If maximo = &HFFFF Then
                    datos = Plp()
                Else
                    Dim largo = UShort2()
                    datos = If(largo = &HFFFF, Nothing, Bytes(largo))
                End If
                If datos Is Nothing Then Return DBNull.Value
                Return DeBytes(tipo, datos)
            Case &H63, &H23, &H22                                              ' NTEXT TEXT IMAGE
                Int4()
                If tipo <> &H22 Then Bytes(5)
                Dim largo = Int4()
                If largo = -1 Then Return DBNull.Value
                Return DeBytes(tipo, Bytes(largo))
            Case Else
                ' Parameter types not listed above, such as uniqueidentifier, date, time or
                ' datetime2, raise NotSupportedException here, while SQL Server accepts them.
                Throw New NotSupportedException(String.Format("Tipo de parámetro TDS 0x{0:X2} no soportado.", tipo))
        End Select
    End Function

    Private Shared Function DeBytes(tipo As Byte, datos As Byte()) As Object
        Select Case tipo
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(datos)
            ' Single-byte text is always decoded with code page 1252 here. The collation bytes
            ' sent with the parameter are skipped, while SQL Server uses the collation's own code
            ' page.
            Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(datos)
            Case Else : Return datos
        End Select
    End Function

    Private Function Dinero(largo As Integer) As Object
        Dim valor As Long
        If largo = 4 Then
            valor = Int4()
        Else
            Dim alto = CLng(Int4())
            Dim bajo = CLng(UInt4())
            valor = (alto << 32) Or bajo
        End If
        Return CDbl(valor / 10000D)
    End Function

    Private Function FechaHora(largo As Integer) As Object
        Dim f As DateTime
        If largo = 4 Then
            Dim dias = UShort2()
            Dim minutos = UShort2()
            f = New DateTime(1900, 1, 1).AddDays(dias).AddMinutes(minutos)
        Else
            Dim dias = Int4()
            Dim tics = UInt4()
            f = New DateTime(1900, 1, 1).AddDays(dias).AddMilliseconds(Math.Round(tics / 0.3))
        End If
        Return Columnas.TextoDeFecha(f)
    End Function
End Class
