' A small stand-in for Microsoft SQL Server for this project's tests and runs, not the real server.
' It listens on 127.0.0.1 only and answers Mono's System.Data.SqlClient over TDS 7.4: PRELOGIN
' (no encryption), LOGIN7 (any user), SQL batches, RPC calls of sp_executesql with typed
' parameters, and ATTENTION. The data lives in SQLite files (BaseDeDatos.vb).

Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class TdsServer
    Private ReadOnly puertoPedido As Integer
    Private ReadOnly carpetaDatos As String
    Private ReadOnly rutaScript As String
    Private escucha As TcpListener
    Private ReadOnly bases As New Dictionary(Of String, BaseSqlite)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly clientes As New List(Of TcpClient)
    Private detenido As Boolean

    ''' <param name="port">TCP port on 127.0.0.1; 0 picks a free one (see Port after Start).</param>
    ''' <param name="dataDir">Folder of the database files, &lt;db&gt;.sqlite.</param>
    ''' <param name="schemaScript">Path of the T-SQL script that creates SIGT when SIGT.sqlite is missing (Nothing: none).</param>
    Public Sub New(port As Integer, dataDir As String, schemaScript As String)
        puertoPedido = port
        carpetaDatos = dataDir
        rutaScript = schemaScript
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            If escucha Is Nothing Then Return puertoPedido
            Return CType(escucha.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Opens (or creates) SIGT, then listens; each client is served on a background thread.</summary>
    Public Sub Start()
        Directory.CreateDirectory(carpetaDatos)
        Base("SIGT")
        escucha = New TcpListener(IPAddress.Loopback, puertoPedido)
        escucha.Start()
        Dim hilo As New Thread(AddressOf Aceptar) With {.IsBackground = True, .Name = "TdsServer"}
        hilo.Start()
    End Sub

    Public Sub [Stop]()
        detenido = True
        If escucha IsNot Nothing Then escucha.Stop()
        SyncLock clientes
            For Each c In clientes
                c.Close()
            Next
            clientes.Clear()
        End SyncLock
        SyncLock bases
            For Each b In bases.Values
                SyncLock b.Candado
                    b.Cerrar()
                End SyncLock
            Next
            bases.Clear()
        End SyncLock
    End Sub

    Private Sub Aceptar()
        While Not detenido
            Dim cliente As TcpClient
            Try
                cliente = escucha.AcceptTcpClient()
            Catch ex As Exception
                Exit While
            End Try
            cliente.NoDelay = True
            SyncLock clientes
                clientes.Add(cliente)
            End SyncLock
            Dim hilo As New Thread(Sub() Atender(cliente)) With {.IsBackground = True, .Name = "TdsCliente"}
            hilo.Start()
        End While
    End Sub

    ''' <summary>The database by name, opened (and created) on first use; SIGT is created from the script.</summary>
    Friend Function Base(nombre As String) As BaseSqlite
        SyncLock bases
            Dim b As BaseSqlite = Nothing
            If Not bases.TryGetValue(nombre, b) Then
                If nombre.Equals("SIGT", StringComparison.OrdinalIgnoreCase) Then nombre = "SIGT"
                Dim script As String = Nothing
                If nombre = "SIGT" AndAlso Not String.IsNullOrEmpty(rutaScript) Then script = File.ReadAllText(rutaScript)
                b = New BaseSqlite(nombre, Path.Combine(carpetaDatos, nombre & ".sqlite"), script)
                bases(nombre) = b
            End If
            Return b
        End SyncLock
    End Function

    Private Sub Atender(cliente As TcpClient)
        Dim canal As New CanalTds(cliente.GetStream())
        Dim baseActual = "SIGT"
        Try
            Do
                Dim tipo As Byte
                Dim mensaje = canal.LeerMensaje(tipo)
                If mensaje Is Nothing Then Exit Do
                Dim r As New Respuesta
                Try
                    Select Case tipo
                        Case PaquetePrelogin
                            Prelogin(r)
                        Case PaqueteLogin7
                            Dim tamano As Integer
                            baseActual = Login(mensaje, r, tamano)
                            canal.Enviar(r.ToArray())
                            canal.TamanoPaquete = tamano
                            Continue Do
                        Case PaqueteLote
                            Dim l As New Lector(mensaje)
                            l.SaltarEncabezados()
                            EjecutarLote(l.Ucs2(l.Quedan \ 2), Nothing, baseActual, r, False)
                        Case PaqueteRpc
                            Rpc(mensaje, baseActual, r)
                        Case PaqueteAtencion
                            r.Done(&HFD, DoneAtencion, 0, 0)
                        Case Else
                            r.ErrorSql(50000, "SqlServerStandIn: paquete TDS de tipo " & tipo & " no soportado.")
                            r.Done(&HFD, DoneError, 0, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    ' A fault of the stand-in itself still reaches the client as an error.
                    r = New Respuesta
                    r.ErrorSql(50000, "SqlServerStandIn: " & ex.Message)
                    r.Done(&HFD, DoneError, 0, 0)
                End Try
                canal.Enviar(r.ToArray())
            Loop
        Catch ex As Exception
            ' The client closed the connection or the server stopped.
        Finally
            cliente.Close()
            SyncLock clientes
                clientes.Remove(cliente)
            End SyncLock
        End Try
    End Sub

    ''' <summary>PRELOGIN reply: VERSION, ENCRYPTION = 2 (not supported), INSTOPT 0, MARS 0.</summary>
    Private Shared Sub Prelogin(r As Respuesta)
        Dim opciones = {New Byte() {11, 0, &HC, &H38, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens = {0, 1, 2, 4}
        Dim desplazamiento = opciones.Length * 5 + 1
        For i = 0 To opciones.Length - 1
            r.Byte1(tokens(i))
            r.Byte1(desplazamiento >> 8) : r.Byte1(desplazamiento)
            r.Byte1(opciones(i).Length >> 8) : r.Byte1(opciones(i).Length)
            desplazamiento += opciones(i).Length
        Next
        r.Byte1(&HFF)
        For Each o In opciones
            r.Bytes(o)
        Next
    End Sub

    ''' <summary>LOGIN7: any user; the database from the login (SIGT when empty).</summary>
    Private Function Login(mensaje As Byte(), r As Respuesta, ByRef tamano As Integer) As String
        Dim l As New Lector(mensaje)
        l.Pos = 8
        tamano = l.Int4()
        If tamano < 512 OrElse tamano > 32767 Then tamano = 4096
        l.Pos = 68
        Dim inicio = l.UShort2()
        Dim largo = l.UShort2()
        Dim nombre = "SIGT"
        If largo > 0 Then
            l.Pos = inicio
            nombre = l.Ucs2(largo)
        End If
        Base(nombre)
        r.CambioEntorno(1, nombre, "master")
        r.CambioEntorno(4, tamano.ToString(), "4096")
        r.CambioIntercalacion()
        r.LoginAck()
        r.Done(&HFD, DoneFinal, 0, 0)
        Return nombre
    End Function

    ''' <summary>
    ''' Runs each statement of a batch, one result set or row count each. In a procedure
    ''' (sp_executesql) the statements end with DONEINPROC, else with DONE. Stops at the first error.
    ''' Returns False after an error.
    ''' </summary>
    Private Function EjecutarLote(sql As String, parametros As Dictionary(Of String, Object), baseActual As String,
                                  r As Respuesta, enProc As Boolean) As Boolean
        Dim sentencias = TraductorSql.Dividir(sql)
        Dim token = If(enProc, &HFF, &HFD)
        Dim b = Base(baseActual)
        SyncLock b.Candado
            For i = 0 To sentencias.Count - 1
                Dim ultimo = i = sentencias.Count - 1
                Dim res As Resultado
                Try
                    res = EjecutarSentencia(sentencias(i), parametros, b)
                Catch ex As ErrorSql
                    r.ErrorSql(ex.Numero, ex.Message)
                    r.Done(token, DoneError Or If(enProc, DoneMas, DoneFinal), 0, 0)
                    Return False
                End Try
                Dim estado = If(ultimo AndAlso Not enProc, DoneFinal, DoneMas)
                Dim cuenta As Long = 0
                If res.Columnas IsNot Nothing Then
                    r.Metadatos(res.Columnas)
                    For Each f In res.Filas
                        r.Fila(res.Columnas, f)
                    Next
                    estado = estado Or DoneCuenta
                    cuenta = res.Filas.Count
                ElseIf res.Afectadas >= 0 Then
                    estado = estado Or DoneCuenta
                    cuenta = res.Afectadas
                End If
                r.Done(token, estado, res.Comando, cuenta)
            Next
        End SyncLock
        If sentencias.Count = 0 AndAlso Not enProc Then r.Done(&HFD, DoneFinal, 0, 0)
        Return True
    End Function

    ''' <summary>BACKUP/RESTORE DATABASE name TO|FROM DISK = 'file' or @parameter; the rest goes to the database.</summary>
    Private Function EjecutarSentencia(s As Sentencia, parametros As Dictionary(Of String, Object), b As BaseSqlite) As Resultado
        Dim primera = s.Primera
        If primera <> "BACKUP" AndAlso primera <> "RESTORE" Then Return b.Ejecutar(s, parametros)
        Dim igual = s.Tokens.FindIndex(Function(t) t.Texto = "=")
        If s.Segunda() <> "DATABASE" OrElse s.Tokens.Count < 3 OrElse igual < 0 OrElse igual + 1 >= s.Tokens.Count Then
            Throw New ErrorSql(50000, "SqlServerStandIn: solo BACKUP DATABASE x TO DISK = ... y RESTORE DATABASE x FROM DISK = ...")
        End If
        Dim valor = s.Tokens(igual + 1)
        Dim ruta As String
        If valor.Tipo = TipoToken.Variable Then
            Dim v As Object = Nothing
            If parametros Is Nothing OrElse Not parametros.TryGetValue(valor.Texto, v) Then
                Throw New ErrorSql(137, "Must declare the scalar variable """ & valor.Texto & """.")
            End If
            ruta = Convert.ToString(v)
        Else
            ruta = valor.Valor
        End If
        Dim destino = Base(s.Tokens(2).Valor)
        SyncLock destino.Candado
            If primera = "BACKUP" Then
                destino.CopiarA(ruta)
            Else
                destino.RestaurarDesde(ruta)
            End If
        End SyncLock
        Return New Resultado
    End Function

    ''' <summary>
    ''' RPC requests: sp_executesql (by name or proc id 10) with the statement, the parameter
    ''' declarations and the named values; each request ends with RETURNSTATUS and DONEPROC.
    ''' </summary>
    Private Sub Rpc(mensaje As Byte(), baseActual As String, r As Respuesta)
        Dim l As New Lector(mensaje)
        l.SaltarEncabezados()
        While l.Quedan > 0
            Dim largoNombre = l.UShort2()
            Dim proc As String
            If largoNombre = &HFFFF Then
                Dim id = l.UShort2()
                proc = If(id = 10, "sp_executesql", "#" & id)
            Else
                proc = l.Ucs2(largoNombre)
            End If
            l.UShort2()
            Dim nombres As New List(Of String)
            Dim valores As New List(Of Object)
            While l.Quedan > 0 AndAlso l.Mirar() <> &H80 AndAlso l.Mirar() <> &HFF AndAlso l.Mirar() <> &HFE
                nombres.Add(l.BVarchar())
                l.Byte1()
                valores.Add(l.ValorTipado())
            End While
            If l.Quedan > 0 Then l.Byte1()
            Dim sigue = If(l.Quedan > 0, DoneMas, DoneFinal)
            Dim ok As Boolean
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse valores.Count = 0 Then
                r.ErrorSql(2812, "Could not find stored procedure '" & proc & "'.")
                ok = False
            Else
                Dim parametros As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i = 1 To valores.Count - 1
                    If i = 1 AndAlso (nombres(i) = "" OrElse nombres(i).Equals("@params", StringComparison.OrdinalIgnoreCase)) Then Continue For
                    parametros(nombres(i)) = valores(i)
                Next
                ok = EjecutarLote(Convert.ToString(valores(0)), parametros, baseActual, r, True)
            End If
            r.EstadoRetorno(If(ok, 0, 1))
            r.Done(&HFE, sigue Or If(ok, DoneFinal, DoneError), 0, 0)
        End While
    End Sub
End Class
