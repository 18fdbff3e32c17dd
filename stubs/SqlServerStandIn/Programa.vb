' A small stand-in for Microsoft SQL Server for this project's tests and runs, not the real server.
' Console start: SqlServerStandIn --port N --data DIR --schema FILE
' Listens on 127.0.0.1:N (0 = a free port), keeps each database in DIR/<db>.sqlite, creates SIGT
' from the T-SQL script FILE when DIR/SIGT.sqlite is missing, and runs until killed.

Module Programa

    Function Main(args As String()) As Integer
        Dim puerto = 1433
        Dim datos = "."
        Dim esquema As String = Nothing
        Dim i = 0
        While i < args.Length
            Dim valor = If(i + 1 < args.Length, args(i + 1), "")
            Select Case args(i)
                Case "--port" : puerto = Integer.Parse(valor) : i += 1
                Case "--data" : datos = valor : i += 1
                Case "--schema" : esquema = valor : i += 1
                Case Else
                    Console.Error.WriteLine("uso: SqlServerStandIn --port N --data DIR --schema FILE")
                    Return 2
            End Select
            i += 1
        End While
        Dim servidor As New TdsServer(puerto, datos, esquema)
        servidor.Start()
        Console.WriteLine("listening on 127.0.0.1:" & servidor.Port)
        Console.Out.Flush()
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function

End Module
